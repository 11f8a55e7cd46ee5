/*
 * Holds a set of public static string fields, each in its own static class, whose values come from
 * SystemReferenceParameters.Add called with a fixed integer. Every field is set by a static field
 * initializer, so each class makes its call once per application domain, when that class's type
 * initializer runs, at or before the first read of its field. The classes share no state with one
 * another here, and any link between them lies in what SystemReferenceParameters.Add does with its
 * argument. The arguments rise through the file, and no two are the same.
 */
namespace Restore_Point_Creator
{
    using System;
    using System.Windows.Forms;
    using System.Diagnostics;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic;
    using System.Media;
    using System.Drawing;
    using Microsoft.Win32.TaskScheduler;
    using System.Management;


    /// <summary>
    /// None of these classes declares a static constructor, so the runtime may run the field
    /// initializer earlier than the first access, and no code should depend on the exact moment
    /// SystemReferenceParameters.Add is called.
    /// </summary>
    public static class AccessibleType
    {
        /// <summary>
        /// The field is neither readonly nor const, so any code in the program can overwrite it,
        /// and every later reader on any thread then sees the new string.
        /// </summary>
        public static string Objid = SystemReferenceParameters.Add(1600);
    }
    public static class ViewAndGet
    {
        public static string Environment = SystemReferenceParameters.Add(1610);
    }
    public static class ObjectTimeAggregation
    {
        public static string Path = SystemReferenceParameters.Add(1620);
    }
    public static class AsyncProperty
    {
        /// <summary>
        /// If SystemReferenceParameters.Add throws here, the first access to AsyncProperty.Process
        /// fails with a TypeInitializationException, and every later access to the class fails the
        /// same way for the rest of the application domain.
        /// </summary>
        public static string Process = SystemReferenceParameters.Add(1626);
    }
    public static class EndWindowAuto
    {
        public static string ExtraVisible = SystemReferenceParameters.Add(1632);
    }
    public static class AttributeError
    {
        public static string NameOwner = SystemReferenceParameters.Add(1638);
    }
    public static class ActionData
    {
        /// <summary>
        /// The value is computed once and kept, so reading ActionData.Week a second time returns
        /// the stored string rather than calling SystemReferenceParameters.Add again.
        /// </summary>
        public static string Week = SystemReferenceParameters.Add(1650);
    }
    public static class Data
    {
        public static string Done = SystemReferenceParameters.Add(1656);
    }
    public static class SmuggledEndingTest
    {
        public static string Expect = SystemReferenceParameters.Add(1662);
    }
    public static class ObjectSetReader
    {
        public static string MsocbvcrEvent = SystemReferenceParameters.Add(1670);
    }
    public static class SafeCsp
    {
        public static string ValueError = SystemReferenceParameters.Add(1674);
    }
    public static class StoreElement
    {
        public static string Buffer = SystemReferenceParameters.Add(1680);
    }
}
namespace Restore_Point_Creator.My
{
    /// <summary>
    /// Classes from here on sit in the Restore_Point_Creator.My namespace, so callers outside it
    /// need that namespace in scope to reach fields such as EncoderAddress.Faggregatable. The
    /// namespace switches back and forth through the file without changing how the fields are set.
    /// </summary>
    public static class EncoderAddress
    {
        public static string Faggregatable = SystemReferenceParameters.Add(1702);
    }
}
namespace Restore_Point_Creator
{
    public static class NullableHandler
    {
        public static string Varflag = SystemReferenceParameters.Add(1730);
    }
    public static class InformationRegex
    {
        public static string Int = SystemReferenceParameters.Add(1748);
    }
    public static class EventNativePhysical
    {
        public static string ValueMatch = SystemReferenceParameters.Add(1802);
    }
    public static class StripHitGrid
    {
        public static string Bypasslist = SystemReferenceParameters.Add(1804);
    }
    public static class CollectionMethods
    {
        public static string Accelerations = SystemReferenceParameters.Add(1818);
    }
    public static class AssemblyModeData
    {
        /// <summary>
        /// The field is static and not marked ThreadStatic, so one string is shared by all threads,
        /// unlike the per-thread Prefix table in WndMessage.
        /// </summary>
        public static string Static = SystemReferenceParameters.Add(2276);
    }
    public static class EntryData
    {
        public static string EntryFallback = SystemReferenceParameters.Add(2282);
    }
    public static class WorkerFieldCompleted
    {
        public static string AttrProvider = SystemReferenceParameters.Add(2324);
    }
    public static class RuntimeImplicitly
    {
        public static string TypeVal = SystemReferenceParameters.Add(2326);
    }
    public static class Authenticode
    {
        public static string Required = SystemReferenceParameters.Add(2328);
    }
    public static class SplitState
    {
        public static string Trimming = SystemReferenceParameters.Add(2336);
    }
    public static class DataApplicationCert
    {
        public static string Range = SystemReferenceParameters.Add(2496);
    }
}
namespace Restore_Point_Creator.My
{
    public static class PropertyBindings
    {
        public static string SizeCbem = SystemReferenceParameters.Add(2518);
    }
    public static class Init
    {
        public static string More = SystemReferenceParameters.Add(2520);
    }
    public static class ViewIndexEditable
    {
        public static string Index = SystemReferenceParameters.Add(2550);
    }
}
namespace Restore_Point_Creator
{
    public static class CurrentPoint
    {
        /// <summary>
        /// Nothing here checks the returned string, so if SystemReferenceParameters.Add returns
        /// null, the field stays null and every reader must handle that.
        /// </summary>
        public static string ExistingDef = SystemReferenceParameters.Add(2554);
    }
    public static class RenderTypeTool
    {
        public static string ValueOverflow = SystemReferenceParameters.Add(2616);
    }
    public static class HeaderAttribute
    {
        public static string Multiline = SystemReferenceParameters.Add(2632);
    }
    public static class KeyRegex
    {
        public static string MsocbvcrManager = SystemReferenceParameters.Add(2654);
    }
    public static class OidSsl
    {
        public static string Header = SystemReferenceParameters.Add(2686);
    }
    public static class ControlMessageView
    {
        public static string Dialog = SystemReferenceParameters.Add(2696);
    }
    public static class PropertyUnlockType
    {
        public static string Provider = SystemReferenceParameters.Add(2720);
    }
}
namespace Restore_Point_Creator.My
{
    public static class BrushButton
    {
        public static string DescrList = SystemReferenceParameters.Add(2726);
    }
    public static class RuntimeInfo
    {
        public static string Mode = SystemReferenceParameters.Add(2736);
    }
}
namespace Restore_Point_Creator
{
    public static class Name
    {
        public static string DataMerge = SystemReferenceParameters.Add(2744);
    }
    public static class Instantiation
    {
        public static string Array = SystemReferenceParameters.Add(2748);
    }
    public static class CalendarUri
    {
        public static string Strip = SystemReferenceParameters.Add(2756);
    }
    public static class AccessibleEntrySync
    {
        public static string Font = SystemReferenceParameters.Add(2760);
    }
    public static class PropertyGroupListener
    {
        public static string Check = SystemReferenceParameters.Add(2770);
    }
    /// <summary>
    /// Initializing one class does not trigger any other, so touching ControlOperator.Width calls
    /// SystemReferenceParameters.Add only with 2792 and not for the classes around it.
    /// </summary>
    public static class ControlOperator
    {
        public static string Width = SystemReferenceParameters.Add(2792);
    }
    public static class EditorInformation
    {
        public static string SizeCommercial = SystemReferenceParameters.Add(2862);
    }
    public static class AttributeGraphics
    {
        public static string NamePaged = SystemReferenceParameters.Add(2868);
    }
    public static class BoxFile
    {
        public static string Magenta = SystemReferenceParameters.Add(2924);
    }
    public static class EventReference
    {
        public static string ValueJot = SystemReferenceParameters.Add(2932);
    }
    public static class ContextCache
    {
        public static string Editor = SystemReferenceParameters.Add(2934);
    }
    public static class BandDecoder
    {
        /// <summary>
        /// The fields receive their strings in the order in which code first touches each class,
        /// which need not match the order of declaration in this file.
        /// </summary>
        public static string Stop = SystemReferenceParameters.Add(3030);
    }
    public static class CombinedPermissionArgs
    {
        public static string Num = SystemReferenceParameters.Add(3038);
    }
    public static class ProfessionalPen
    {
        public static string Background = SystemReferenceParameters.Add(3078);
    }
    public static class ExceptionBaseType
    {
        public static string LengthFont = SystemReferenceParameters.Add(3082);
    }
    public static class ReadTracking
    {
        public static string TipPaged = SystemReferenceParameters.Add(3086);
    }
}
namespace Restore_Point_Creator.My
{
    public static class HandleSet
    {
        public static string Debug = SystemReferenceParameters.Add(3090);
    }
    public static class ObjectReference
    {
        public static string Date = SystemReferenceParameters.Add(3210);
    }
    public static class TreeMibDate
    {
        public static string AutoColumn = SystemReferenceParameters.Add(3216);
    }
    public static class GridReader
    {
        public static string Reserved = SystemReferenceParameters.Add(3220);
    }
}
namespace Restore_Point_Creator
{
    public static class ToolEntry
    {
        public static string NoneUsage = SystemReferenceParameters.Add(3226);
    }
}
namespace Restore_Point_Creator.My
{
    public static class EnumerableHandler
    {
        public static string StripEvt = SystemReferenceParameters.Add(3232);
    }
    /// <summary>
    /// This class is named Interlocked inside Restore_Point_Creator.My. Code in that namespace that
    /// also imports System.Threading gets this class for the simple name Interlocked, because types
    /// of the enclosing namespace are found before imported ones.
    /// </summary>
    public static class Interlocked
    {
        public static string AddressOpen = SystemReferenceParameters.Add(3236);
    }
}
namespace Restore_Point_Creator
{
    public static class ProxyGrid
    {
        public static string Ranges = SystemReferenceParameters.Add(3268);
    }
}
namespace Restore_Point_Creator.My
{
    public static class ViewMessage
    {
        public static string Floating = SystemReferenceParameters.Add(3388);
    }
    public static class HatchBuffer
    {
        public static string Description = SystemReferenceParameters.Add(3468);
    }
    public static class EvidenceEntrySystem
    {
        public static string ColorHelper = SystemReferenceParameters.Add(3472);
    }
    public static class ElementHandlesInfo
    {
        /// <summary>
        /// Reading ElementHandlesInfo.Sub is what triggers the call with 3488, because nothing else
        /// in this file refers to these fields.
        /// </summary>
        public static string Sub = SystemReferenceParameters.Add(3488);
    }
}
