/*
 * Defines a set of named string values, each in its own static class as one public static string
 * field filled by a call to SectionNode.Set with a distinct integer, followed by two interop
 * structs and two enums. The classes alternate between the Restore_Point_Creator and
 * Restore_Point_Creator.My namespaces, and the using directive for My lets root-namespace code
 * name the My classes without qualifying them. No initializer reads another of these fields, and
 * each class initializes on its own, so there is no required order of access and no setup call.
 * The integer arguments rise strictly from 1946 at the top to 4380 at StreamProxy.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Restore_Point_Creator.My;

namespace Restore_Point_Creator.My
{
    public static class XmlArgsEntry
    {
        /// <summary>
        /// Runs SectionNode.Set(1946) once, when XmlArgsEntry is first initialized; the field is
        /// not readonly, so any later assignment changes what every reader sees from then on.
        /// </summary>
        public static string AssemblyPerm = SectionNode.Set(1946);
    }
}// Restore_Point_Creator.My.XmlArgsEntry (class)

namespace Restore_Point_Creator
{
    /// <summary>
    /// FamilySearch and every class after it down to StreamProxy share one shape: a static class
    /// with a single public static string set from SectionNode.Set with its own integer, so reading
    /// a field needs no prior call.
    /// </summary>
    public static class FamilySearch
    {
        /// <summary>
        /// With no static constructor in the class, the runtime may run this initializer at any
        /// point up to the first read of Address, not necessarily at program start.
        /// </summary>
        public static string Address = SectionNode.Set(1956);
    }
    public static class ConverterElementMui
    {
        public static string Member = SectionNode.Set(1964);
    }
    public static class SbcsCmsg
    {
        /// <summary>
        /// If SectionNode.Set throws here, reading Registry raises TypeInitializationException, and
        /// SbcsCmsg stays unusable for the rest of the application domain, even if the cause goes
        /// away.
        /// </summary>
        public static string Registry = SectionNode.Set(1972);
    }
    public static class FlagsEventGet
    {
        public static string Taken = SectionNode.Set(1986);
    }
    public static class EventOff
    {
        public static string Dummy = SectionNode.Set(1994);
    }
    public static class RetrieveProcessArgs
    {
        public static string Import = SectionNode.Set(2006);
    }
    public static class AttributesFormats
    {
        public static string Deleteallitems = SectionNode.Set(2012);
    }
    public static class WriteAssembly
    {
        public static string DescrValues = SectionNode.Set(2028);
    }
    public static class EnumeratorEntryData
    {
        public static string Entry = SectionNode.Set(2038);
    }
    public static class LockStoreEvent
    {
        /// <summary>
        /// Other code reaches this value by class and member name, so renaming LockStoreEvent or
        /// InvalidFull means updating every reference; the literal 2046 is the only input this line
        /// passes to SectionNode.Set.
        /// </summary>
        public static string InvalidFull = SectionNode.Set(2046);
    }
    public static class FrameworkCancellation
    {
        public static string Left = SectionNode.Set(2060);
    }
    public static class HelloSplitState
    {
        public static string Trimming = SectionNode.Set(2072);
    }
    public static class RecipientImage
    {
        public static string Subcategory = SectionNode.Set(2092);
    }
    public static class OperationNews
    {
        /// <summary>
        /// The gaps between neighbouring arguments vary, from 2 here (2092 to 2094) to 164 further
        /// down (4154 to 4318), so the next argument cannot be worked out from the previous one by
        /// a fixed step.
        /// </summary>
        public static string ChangedSizenesw = SectionNode.Set(2094);
    }
    public static class SortName
    {
        public static string Transition = SectionNode.Set(2098);
    }
    public static class NumericSingleSettings
    {
        public static string Columns = SectionNode.Set(2108);
    }
    public static class EventScreen
    {
        public static string StateOver = SectionNode.Set(2124);
    }
    public static class StaticManager
    {
        public static string Pane = SectionNode.Set(2152);
    }
    public static class SigStateInternal
    {
        public static string Typeof = SectionNode.Set(2162);
    }
    public static class CancelInfo
    {
        public static string Task = SectionNode.Set(2182);
    }
    public static class ApplicationCert
    {
        /// <summary>
        /// The runtime runs a type initializer at most once per application domain, even if several
        /// threads read Range at the same moment; the others wait until SectionNode.Set(2236) has
        /// returned.
        /// </summary>
        public static string Range = SectionNode.Set(2236);
    }
    public static class CategoryCmsg
    {
        public static string Log = SectionNode.Set(2244);
    }
    public static class ConverterCache
    {
        public static string Dec = SectionNode.Set(2270);
    }
    public static class CreationScroll
    {
        public static string Resources = SectionNode.Set(2300);
    }
    public static class OperationUpgradeObject
    {
        public static string For = SectionNode.Set(2306);
    }
    public static class SlotManifest
    {
        public static string Ext = SectionNode.Set(2312);
    }
    public static class SafeFlagsHandler
    {
        public static string DataNccalcsize = SectionNode.Set(2330);
    }
    public static class MultipleRectangleView
    {
        public static string Annotations = SectionNode.Set(2356);
    }
    public static class StringFile
    {
        public static string PublicValue = SectionNode.Set(2358);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    /// <summary>
    /// Classes in this My block are reached from the root namespace through the using directive at
    /// the top, while code in other namespaces must write Restore_Point_Creator.My or add its own
    /// using.
    /// </summary>
    public static class PropertyNameCollection
    {
        public static string Cbt = SectionNode.Set(2370);
    }
    public static class InfoScope
    {
        public static string Section = SectionNode.Set(2376);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    /// <summary>
    /// The argument series carries on across namespace blocks as one sequence: 2380 here follows
    /// 2376 in the My block just above.
    /// </summary>
    public static class LogLine
    {
        public static string Strip = SectionNode.Set(2380);
    }
    public static class CounterUtil
    {
        public static string Counter = SectionNode.Set(2390);
    }
    public static class MethodContract
    {
        public static string Belong = SectionNode.Set(2392);
    }
    public static class TypePropertyGroup
    {
        public static string SupportedCheck = SectionNode.Set(2436);
    }
    public static class AccessibleChain
    {
        public static string KeyDynamic = SectionNode.Set(2458);
    }
    public static class OperatorWindow
    {
        public static string Tools = SectionNode.Set(2496);
    }
    public static class NotifyPermissionFinder
    {
        public static string Receive = SectionNode.Set(2514);
    }
    public static class Snippet
    {
        public static string Big = SectionNode.Set(2532);
    }
    public static class Sort
    {
        public static string Activation = SectionNode.Set(2566);
    }
    public static class Async
    {
        public static string Category = SectionNode.Set(2572);
    }
    public static class IntDecoder
    {
        public static string Cmdid = SectionNode.Set(2578);
    }
    public static class Unit
    {
        public static string Paged = SectionNode.Set(2590);
    }
    public static class ResultEvent
    {
        public static string Mode = SectionNode.Set(2596);
    }
    public static class ApplicationBoxFile
    {
        public static string Magenta = SectionNode.Set(2602);
    }
    public static class AlgorithmNested
    {
        public static string Object = SectionNode.Set(2608);
    }
    public static class AddressesAesEvent
    {
        public static string Ret = SectionNode.Set(2626);
    }
    public static class WrapperDefinitionsGrid
    {
        public static string Externaloleinit = SectionNode.Set(2636);
    }
    public static class HandleDebug
    {
        public static string Fanfold = SectionNode.Set(2648);
    }
    public static class FontFormatflagsParameter
    {
        public static string Str = SectionNode.Set(2676);
    }
    /// <summary>
    /// Inside Restore_Point_Creator the unqualified name Resource binds to this class before any
    /// same-named type brought in by the using directives at the top of the file.
    /// </summary>
    public static class Resource
    {
        public static string Filter = SectionNode.Set(2748);
    }
    public static class InfoGen
    {
        public static string SystemDriven = SectionNode.Set(2764);
    }
    public static class EntryEnumerator
    {
        public static string NetMay = SectionNode.Set(2784);
    }
    public static class FontBinaryClass
    {
        public static string Redirect = SectionNode.Set(2798);
    }
    public static class BoxDynamic
    {
        /// <summary>
        /// Reading TypeNet triggers only BoxDynamic's initializer; the SectionNode.Set calls of the
        /// neighbouring classes run only when their own classes are first used.
        /// </summary>
        public static string TypeNet = SectionNode.Set(2810);
    }
    public static class DropGridView
    {
        public static string LeftRange = SectionNode.Set(2826);
    }
    public static class DesignerApp
    {
        public static string Coords = SectionNode.Set(2830);
    }
    public static class ArgsCollectionEntry
    {
        public static string False = SectionNode.Set(2838);
    }
    public static class Metadata
    {
        public static string TypeValue = SectionNode.Set(2844);
    }
    public static class FindsCell
    {
        public static string ValuePreview = SectionNode.Set(2850);
    }
    public static class ArgsTime
    {
        public static string Next = SectionNode.Set(2878);
    }
    public static class LevelGrid
    {
        public static string Because = SectionNode.Set(2894);
    }
    public static class LocalRange
    {
        public static string Attribute = SectionNode.Set(2972);
    }
    public static class AccessibleSecurity
    {
        public static string Identityauthority = SectionNode.Set(2988);
    }
    public static class EnumeratorEntry
    {
        public static string MetadataSmaller = SectionNode.Set(2998);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    /// <summary>
    /// Being static, PenLeft cannot be instantiated, inherited or used as a type argument; Position
    /// is read only as PenLeft.Position or through its fully qualified name.
    /// </summary>
    public static class PenLeft
    {
        public static string Position = SectionNode.Set(3010);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class BaseType
    {
        public static string Length = SectionNode.Set(3024);
    }
    public static class TypeRead
    {
        public static string TextTip = SectionNode.Set(3046);
    }
    public static class EventHandle
    {
        public static string LengthDebug = SectionNode.Set(3078);
    }
    public static class TabFile
    {
        public static string Working = SectionNode.Set(3088);
    }
    public static class FileSetDecimal
    {
        public static string Authority = SectionNode.Set(3192);
    }
    public static class CompilerImplicitly
    {
        public static string Center = SectionNode.Set(3194);
    }
    public static class ForSection
    {
        public static string Paramdesc = SectionNode.Set(3198);
    }
    /// <summary>
    /// Within Restore_Point_Creator an unqualified Console resolves to this class, not
    /// System.Console, despite using System at the top; writing to the console from code in this
    /// namespace needs System.Console or global::System.Console.
    /// </summary>
    public static class Console
    {
        public static string Ireadinglayout = SectionNode.Set(3206);
    }
    public static class DataCompositing
    {
        public static string Item = SectionNode.Set(3214);
    }
    public static class AddressElementStrip
    {
        public static string Box = SectionNode.Set(3216);
    }
    public static class Interface
    {
        public static string Calendars = SectionNode.Set(3236);
    }
    public static class AccessibleObject
    {
        public static string Link = SectionNode.Set(3264);
    }
    public static class MemberTree
    {
        public static string DescrCollection = SectionNode.Set(3322);
    }
    public static class Cell
    {
        public static string Image = SectionNode.Set(3334);
    }
    public static class AllFrame
    {
        public static string LengthAddress = SectionNode.Set(3376);
    }
    public static class RefreshDynamic
    {
        public static string PartCollection = SectionNode.Set(3442);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    public static class WebBox
    {
        public static string Configuration = SectionNode.Set(3458);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class HandleType
    {
        public static string CodeAddress = SectionNode.Set(3464);
    }
    public static class ChangingProxyGrid
    {
        public static string Ranges = SectionNode.Set(3468);
    }
    public static class AppStripAggregation
    {
        public static string Initializer = SectionNode.Set(3500);
    }
    public static class FileDebug
    {
        public static string NetForward = SectionNode.Set(3514);
    }
    public static class GridCmsFloat
    {
        public static string Typeflag = SectionNode.Set(3518);
    }
    public static class InfoEvent
    {
        public static string Painting = SectionNode.Set(3522);
    }
    public static class KeyPoint
    {
        public static string ClosedOffset = SectionNode.Set(3526);
    }
    public static class Handler
    {
        public static string ValueManager = SectionNode.Set(3532);
    }
    public static class Operator
    {
        public static string NormalHdm = SectionNode.Set(3540);
    }
    public static class Mapping
    {
        public static string Lock = SectionNode.Set(3554);
    }
    public static class TabInt
    {
        public static string Pages = SectionNode.Set(3584);
    }
    public static class ValueInstallManager
    {
        public static string Ttm = SectionNode.Set(3588);
    }
    public static class TransmitAttribute
    {
        public static string Getselectedcount = SectionNode.Set(3604);
    }
    public static class PipeConverter
    {
        /// <summary>
        /// Between 3604 and 3718 lies one of the wider gaps in the series, 114; the arguments still
        /// only increase, so the number alone shows where a field sits relative to the others.
        /// </summary>
        public static string Written = SectionNode.Set(3718);
    }
    public static class FlagsCache
    {
        public static string Undefined = SectionNode.Set(3730);
    }
    public static class BindingSafeBand
    {
        public static string Return = SectionNode.Set(3738);
    }
    public static class ConstructionManagerToken
    {
        public static string ArrayChild = SectionNode.Set(3752);
    }
    public static class BoxAcquire
    {
        public static string InitPlatform = SectionNode.Set(3754);
    }
    public static class StylesStrip
    {
        public static string EventCase = SectionNode.Set(3762);
    }
    public static class DownBinderWait
    {
        public static string NoneLevel = SectionNode.Set(3780);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    public static class TokenizerCmi
    {
        public static string Right = SectionNode.Set(3796);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class MenuDefinition
    {
        public static string SystemSpecial = SectionNode.Set(3800);
    }
    public static class TokenKeyArray
    {
        public static string Comment = SectionNode.Set(3814);
    }
    public static class CompletedValueConstructor
    {
        public static string Ticks = SectionNode.Set(3834);
    }
    public static class ToolObjectAttribute
    {
        public static string CounterInvalid = SectionNode.Set(3840);
    }
    public static class RasdialparamsTimeRenderer
    {
        public static string Ave = SectionNode.Set(3846);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    public static class HttpAvailabilityLocal
    {
        public static string Cfm = SectionNode.Set(3852);
    }
    public static class ErrorArgsScale
    {
        public static string DescrHeight = SectionNode.Set(3856);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class AssemblyVisible
    {
        public static string AuthorityArgs = SectionNode.Set(3860);
    }
    public static class CodeMso
    {
        public static string Month = SectionNode.Set(3864);
    }
    public static class PerformanceExpressionMore
    {
        public static string Uri = SectionNode.Set(3868);
    }
    public static class CellFinalizer
    {
        public static string CategoryCopy = SectionNode.Set(3872);
    }
    /// <summary>
    /// From 3852 to 3916 the arguments step by 4 except here, where 3872 is followed by 3880.
    /// </summary>
    public static class Surrogate
    {
        public static string SystemScopes = SectionNode.Set(3880);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    /// <summary>
    /// This My.ViewInfo class is separate from the field of the same name in Struct further down;
    /// the two never refer to each other.
    /// </summary>
    public static class ViewInfo
    {
        public static string TypeValueForm = SectionNode.Set(3884);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class AttributePaint
    {
        public static string Config = SectionNode.Set(3888);
    }
    public static class WindowCheck
    {
        public static string Owner = SectionNode.Set(3892);
    }
    /// <summary>
    /// Inside Struct the simple name ViewInfo means this field, because member lookup comes before
    /// namespace lookup, so reaching the My class from within Struct needs My.ViewInfo or its full
    /// name.
    /// </summary>
    public static class Struct
    {
        public static string ViewInfo = SectionNode.Set(3896);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    public static class InfoDictionary
    {
        public static string Black = SectionNode.Set(3900);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class KoreanObjectVertical
    {
        public static string Keyset = SectionNode.Set(3904);
    }
    public static class Header
    {
        public static string Required = SectionNode.Set(3908);
    }
    public static class ExpressionType
    {
        public static string Turquoise = SectionNode.Set(3912);
    }
    public static class ReferenceConverterMode
    {
        public static string Close = SectionNode.Set(3916);
    }
    public static class AttributesParameter
    {
        public static string Create = SectionNode.Set(3928);
    }
    public static class ViewEvidenceEvent
    {
        public static string Addr = SectionNode.Set(3936);
    }
    public static class TokenFile
    {
        public static string FileWindow = SectionNode.Set(3942);
    }
    public static class FieldAuto
    {
        public static string FindEscape = SectionNode.Set(3946);
    }
    public static class ControlContext
    {
        public static string Schema = SectionNode.Set(3952);
    }
    public static class EncodingWindows
    {
        public static string Devanagari = SectionNode.Set(3956);
    }
    public static class DownGrid
    {
        public static string Scheduler = SectionNode.Set(3966);
    }
    public static class ButtonParameter
    {
        public static string Selector = SectionNode.Set(3974);
    }
    public static class SetStoreAgree
    {
        public static string EncryptionFail = SectionNode.Set(3994);
    }
    public static class EncryptedInfo
    {
        public static string CounterGroup = SectionNode.Set(4002);
    }
    public static class StorageDialogLog
    {
        public static string External = SectionNode.Set(4032);
    }
    public static class HandlerArgsFont
    {
        public static string Bytes = SectionNode.Set(4062);
    }
    public static class FieldExceptionProvider
    {
        public static string ValueOid = SectionNode.Set(4078);
    }
    public static class IconView
    {
        public static string Crypt = SectionNode.Set(4082);
    }
    public static class EntryCommand
    {
        public static string CorStart = SectionNode.Set(4102);
    }
    public static class AsmWrappedHijri
    {
        public static string SectionCreated = SectionNode.Set(4108);
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{
    public static class BoxClassNative
    {
        public static string DefaultYear = SectionNode.Set(4114);
    }
    public static class OpenCategory
    {
        public static string Parent = SectionNode.Set(4132);
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator
{
    public static class ViewListenerResolution
    {
        public static string FileResource = SectionNode.Set(4148);
    }
    public static class ComApp
    {
        public static string ViewMember = SectionNode.Set(4154);
    }
    public static class DependentViewContext
    {
        /// <summary>
        /// 4318 follows 4154, a gap of 164, the widest between neighbouring arguments in this file.
        /// </summary>
        public static string SizeSource = SectionNode.Set(4318);
    }
    public static class CombineContext
    {
        public static string Prg = SectionNode.Set(4366);
    }
    public static class StreamProxy
    {
        /// <summary>
        /// 4380 is the highest argument passed to SectionNode.Set in the file; the lowest is 1946
        /// in XmlArgsEntry.
        /// </summary>
        public static string Enh = SectionNode.Set(4380);
    }
    /// <summary>
    /// Value type with an int and a long; without a layout attribute C# structs still get
    /// sequential layout, so when marshaled Allocation starts at offset 8 after 4 bytes of padding,
    /// 16 bytes in all.
    /// </summary>
    public struct ManifestArgs
    {
        public int Supported;
        public long Allocation;
    }

    /// <summary>
    /// Sequential layout keeps the fields in declared order for marshaling, and CharSet.Unicode
    /// makes the ByValTStr buffer below hold UTF-16 characters of two bytes each.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, CharSet = CharSet.Unicode)]
    public struct RegexDataEvent
    {
        /// <summary>
        /// Enterprise and Array take offsets 0 and 4, so Down lands at offset 8 with no padding.
        /// </summary>
        public int Enterprise;
        public int Array;
        public long Down;
        /// <summary>
        /// Marshaled as an inline array of 257 UTF-16 characters, 514 bytes from offset 16, so the
        /// struct takes 536 bytes after rounding to 8-byte alignment; a longer string is cut to 256
        /// characters plus a null terminator when marshaled to native code.
        /// </summary>
        [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 257)]
        public string Count;
    }
}// Restore_Point_Creator (namespace)

namespace Restore_Point_Creator.My
{

    /// <summary>
    /// Members are declared out of numeric order; Empty has no initializer, so it takes the value
    /// after Time, which is 1.
    /// </summary>
    public enum LevelStyle : int
    {

        Time = 0,
        Empty,
        /// <summary>
        /// From here values are explicit and skip 2 to 5, 8, 9 and 15; casting one of those ints to
        /// LevelStyle yields an unnamed value for which Enum.IsDefined returns false and ToString
        /// returns just the digits.
        /// </summary>
        Button = 12,
        Sorted = 13,
        /// <summary>
        /// Restore comes after Sorted in the list but equals 6, so comparisons and sorting go by
        /// value: Restore is less than Button (12).
        /// </summary>
        Restore = 6,
        Bar = 7,
        Copyright = 10,
        Csidl = 11,
        When = 14,
        Value = 16
    }
}// Restore_Point_Creator.My (namespace)

namespace Restore_Point_Creator.My
{
    /// <summary>
    /// Five consecutive values from 0 to 4, each with a DescriptionAttribute whose text equals the
    /// member's own name, so reading the attribute through reflection gives the same string as
    /// ToString.
    /// </summary>
    public enum DataPermission : int
    {

        /// <summary>
        /// Editing a Description text changes only what attribute readers get; the member name and
        /// its number stay as declared.
        /// </summary>
        [System.ComponentModel.Description("CreationTime")]
        CreationTime = 0,

        [System.ComponentModel.Description("Description")]
        Description = 1,

        [System.ComponentModel.Description("EventType")]
        EventType = 2,

        [System.ComponentModel.Description("RestorePointType")]
        RestorePointType = 3,

        /// <summary>
        /// With no gaps from 0 to 4, every int in that range casts to a named member and any other
        /// int to an unnamed value.
        /// </summary>
        [System.ComponentModel.Description("SequenceNumber")]
        SequenceNumber = 4,
    }
}// Restore_Point_Creator.My (namespace)
