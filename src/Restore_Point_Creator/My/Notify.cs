using System.CodeDom.Compiler;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Resources;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Restore_Point_Creator.My
{
    [StandardModule]
    [HideModuleName]
    [GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [DebuggerNonUserCode]
    public sealed class Notify
    {
        public static ResourceManager Scroll;

        public static CultureInfo Changed;

        public static ResourceManager Get()
        {
            if (object.ReferenceEquals(Scroll, null))
                Scroll = new ResourceManager(IdentityInternal.ProvInfo, typeof(Notify).Assembly);
            return Scroll;
        }

        public static Bitmap _default
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(CellHandlerDouble.Class, Changed)); }
        }

        public static Bitmap chronometer
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(ResultEventTab.Callback, Changed)); }
        }

        public static Bitmap clear
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(DocumentPoint.Stream, Changed)); }
        }

        public static Bitmap color_wheel
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(EntryBindPadding.Default, Changed)); }
        }

        public static Bitmap delete
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(Cms.Extensions, Changed)); }
        }

        public static Bitmap explore
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(WindowWeb.Misty, Changed)); }
        }

        public static Bitmap font
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(PermissionFinderResult.Box, Changed)); }
        }

        public static Bitmap imageNext
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(CompEvent.Bottom, Changed)); }
        }

        public static byte[] Microsoft_Win32_TaskScheduler
        {
            get { return (byte[])RuntimeHelpers.GetObjectValue(Get().GetObject(FilesArgs.Notsupported, Changed)); }
        }

        public static Bitmap movies
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(ValAttribute.ProcessHash, Changed)); }
        }

        public static Bitmap refresh
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(HorizontalDecoderCategory.EndChecked, Changed)); }
        }

        public static Bitmap removeBig
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(Clear.Mui, Changed)); }
        }

        public static Bitmap removeSmall
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(DelegateCollection.Split, Changed)); }
        }

        public static Bitmap save
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(AccessibleContext.Started, Changed)); }
        }

        public static Bitmap settings
        {
            get { return (Bitmap)RuntimeHelpers.GetObjectValue(Get().GetObject(Provider.Detect, Changed)); }
        }

        public static byte[] SmoothProgressBar
        {
            get { return (byte[])RuntimeHelpers.GetObjectValue(Get().GetObject(AccessibleType.Objid, Changed)); }
        }

        public static Icon SystemRestoreExplorer_32512
        {
            get { return (Icon)RuntimeHelpers.GetObjectValue(Get().GetObject(EditorInformation.Size, Changed)); }
        }
    }
}
