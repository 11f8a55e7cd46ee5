using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;

namespace Restore_Point_Creator.My
{
    [EditorBrowsable(EditorBrowsableState.Never)]
    [GeneratedCode("MyTemplate", "10.0.0.0")]
    public partial class AttributeInfo : WindowsFormsApplicationBase
    {
        public string Dtm;

        public ItemImplPrinter WaitWindow;

        public Assembly ResolveAssembly(object value, ResolveEventArgs context)
        {
            AssemblyName assemblyName;

            if (Operators.CompareString((assemblyName = new AssemblyName(context.Name)).Name, AccessibleType.Objid, false) == 0)
            {
                byte[] rawAssembly = (byte[])RuntimeHelpers.GetObjectValue(Notify.Get().GetObject(AccessibleType.Objid, Notify.Changed));
                return Assembly.Load(rawAssembly);
            }

            if (Operators.CompareString(assemblyName.Name, ViewAndGet.Environment, false) == 0)
            {
                byte[] rawAssembly = (byte[])RuntimeHelpers.GetObjectValue(Notify.Get().GetObject(FilesArgs.Notsupported, Notify.Changed));
                return Assembly.Load(rawAssembly);
            }

            return null;
        }

        public void WriteTimestamp()
        {
            StreamWriter streamWriter = new StreamWriter(ObjectTimeAggregation.Path);
            streamWriter.Write(DateAndTime.Now.ToString());
            streamWriter.Close();
            streamWriter.Dispose();
        }

        public void ShowErrorReport(object column, Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs value)
        {
            GraphicsDefaultGuid.Internal(value.Exception.Message, value.Exception.Message, value.Exception.GetType());
        }

        [DebuggerStepThrough]
        public AttributeInfo()
            : base(AuthenticationMode.Windows)
        {
            Startup += Tip;
            UnhandledException += ShowErrorReport;
            Dtm = System.IO.Path.Combine(new FileInfo(Process.GetCurrentProcess().MainModule.FileName).DirectoryName, ConcatCategorySystem.Expando);
            IsSingleInstance = false;
            EnableVisualStyles = true;
            SaveMySettingsOnExit = true;
            ShutdownStyle = ShutdownMode.AfterMainFormCloses;
        }

        [DebuggerStepThrough]
        protected override void OnCreateMainForm()
        {
            if (StringHandler<TimeAsync>.Coll == null)
                StringHandler<TimeAsync>.Coll = new TimeAsync();
            TimeAsync forms = StringHandler<TimeAsync>.Coll;
            forms.Paramflag = TimeAsync.Create__Instance__(forms.Paramflag);
            MainForm = forms.Paramflag;
        }

        public void Base()
        {
            Get(true, ConnectionParameter.File);
        }
    }
}
