namespace Restore_Point_Creator.My {
    using System.Runtime.InteropServices;
    
    
    public static class WaitText {
        public static string Level = TextIdn.State(2502);
    }
    
    public static class StyleHelperDisplayed {
        public static string World = TextIdn.State(2718);
    }
    
    public static class NumberSecurity {
        public static string Blocking = TextIdn.State(2728);
    }
    
    public static class CompressedProgType {
        public static string StringExtents = TextIdn.State(2736);
    }
    
    public static class MetadataAdapter {
        public static string ListTvm = TextIdn.State(2758);
    }
    
    public static class EventWindowMetadata {
        public static string Grid = TextIdn.State(2770);
    }
    
    public static class Act {
        public static string Tvm = TextIdn.State(2790);
    }
    
    public static class Parameter {
        public static string Selector = TextIdn.State(2828);
    }
    
    public static class DependentRead {
        public static string Export = TextIdn.State(3172);
    }
    
    public static class OperationCode {
        public static string TypeDots = TextIdn.State(3176);
    }
    
    public static class HandlerInfoType {
        public static string Rich = TextIdn.State(3180);
    }
    
    public static class CollectionInfo {
        public static string Table = TextIdn.State(3184);
    }
    
    public static class MapList {
        public static string SystemMax = TextIdn.State(3188);
    }
    
    public static class Windows {
        public static string ListName = TextIdn.State(3198);
    }
    
    public static class StateFieldUtil {
        public static string ObjectAnti = TextIdn.State(3200);
    }
    
    public static class ViewBinderData {
        public static string WithGlyph = TextIdn.State(3202);
    }
    
    public static class DuplicateAssembly {
        public static string Desc = TextIdn.State(3274);
    }
    
    public static class AddressPolicyBorder {
        public static string Qos = TextIdn.State(3298);
    }
    
    public static class StateInitArgs {
        public static string TokenCanonicalize = TextIdn.State(3332);
    }
    
    public static class ReferenceBinding {
        public static string ImagePerf = TextIdn.State(3730);
    }
    
    public static class TableField {
        public static string Digit = TextIdn.State(3732);
    }
    
    public static class RuntimeGridInfo {
        public static string GridGettextex = TextIdn.State(3760);
    }
    
    public static class ValidationBaseMetadata {
        public static string AllowEvent = TextIdn.State(3774);
    }
    
    public static class PolicyLabel {
        public static string StateSite = TextIdn.State(3786);
    }
    
    public static class MinBnf {
        public static string Root = TextIdn.State(3802);
    }
    
    public static class MsgRight {
        public static string ListChange = TextIdn.State(3806);
    }
    
    public static class DictionaryHandlerInt {
        public static string EventProperty = TextIdn.State(3814);
    }
    
    public static class EntryColumn {
        public static string Asterisk = TextIdn.State(3820);
    }
    
    public static class EventSection {
        public static string Code = TextIdn.State(3826);
    }
    
    public static class HttpEvent {
        public static string Target = TextIdn.State(3852);
    }
    
    public static class FastDataAssembly {
        public static string Any = TextIdn.State(3868);
    }
    
    public static class BuilderEntryProblem {
        public static string TypeIdentityauthority = TextIdn.State(3878);
    }
    
    public static class AuditDeflateFlags {
        public static string MouseView = TextIdn.State(3902);
    }
    
    public static class EventProvider {
        public static string Delete = TextIdn.State(3998);
    }
    
    public static class FileStates {
        public static string BoxMethod = TextIdn.State(4020);
    }
    
    public static class StyleAuthorizationInternal {
        public static string ValueBelow = TextIdn.State(4066);
    }
    
    public static class LanguageCustomField {
        public static string RefOutput = TextIdn.State(4576);
    }
    
    public static class ViewPartitioner {
        public static string Help = TextIdn.State(4608);
    }
    
    public static class GridParser {
        public static string FileSubtractor = TextIdn.State(4836);
    }
    
    public static class Installer {
        public static string RootInitial = TextIdn.State(4898);
    }
    
    public static class MethodsIdentityMap {
        public static string Tcp = TextIdn.State(4914);
    }
    
    public static class StyleResource {
        public static string Leak = TextIdn.State(4924);
    }
    
    public static class DomainCheckHorizontal {
        public static string Combo = TextIdn.State(4936);
    }
    
    public static class MinCryptAttribute {
        public static string ClassCannot = TextIdn.State(4946);
    }
    
    public static class InvariantDecoderAddress {
        public static string ChangedAssembly = TextIdn.State(4956);
    }
    
    public static class Replacement {
        public static string Losing = TextIdn.State(4960);
    }
    
    public static class GopherPointGrid {
        public static string ToolCert = TextIdn.State(4974);
    }
    
    public static class Userobjectflags {
        public static string Take = TextIdn.State(5292);
    }
    
    public static class ChangedModeEntry {
        public static string Nofade = TextIdn.State(5338);
    }
    
    public static class DispparamsExceptionTimer {
        public static string Wininet = TextIdn.State(5342);
    }
    
    public static class CounterLayoutNmtokens {
        public static string Collection = TextIdn.State(5382);
    }
    
    public static class FontEvent {
        public static string Icon = TextIdn.State(5428);
    }
    
    public static class RowData {
        public static string Load = TextIdn.State(5438);
    }
    
    public static class AccessibleMore {
        public static string DescrAccess = TextIdn.State(5446);
    }
    
    public static class Serialization {
        public static string Values = TextIdn.State(5552);
    }
    
    public static class DrawNet {
        public static string Hide = TextIdn.State(5556);
    }
    
    public static class FallbackPrimitive {
        public static string ServiceSignature = TextIdn.State(5622);
    }
    
    public static class SemanticStringRegistration {
        public static string Disposed = TextIdn.State(5632);
    }
    
    public static class ButtonAbort {
        public static string PartString = TextIdn.State(5652);
    }
    
    public static class Scroll {
        public static string Large = TextIdn.State(5654);
    }
    
    public static class HandlerEvent {
        public static string Argument = TextIdn.State(5748);
    }
    
    public static class IndexerLinkTrack {
        public static string NameOperation = TextIdn.State(5756);
    }
    
    public static class ThumbPermission {
        public static string MaskKey = TextIdn.State(5814);
    }
    
    public static class ElementPragma {
        public static string Related = TextIdn.State(6036);
    }
    
    public static class MouseToken {
        public static string OldDesigner = TextIdn.State(6040);
    }
    
    public static class Lines {
        public static string ReturnEncrypt = TextIdn.State(6050);
    }
    
    public static class FixupFile {
        public static string Cch = TextIdn.State(6206);
    }
    
    public static class KindSettings {
        public static string Use = TextIdn.State(6450);
    }
    
    public static class AttributeGrowRequest {
        public static string Port = TextIdn.State(6466);
    }
    
    public static class ThreadDictionary {
        public static string TypeServer = TextIdn.State(6576);
    }
    
    public static class ModeMapped {
        public static string AllowTek = TextIdn.State(6580);
    }
    
    public static class TextPens {
        public static string Options = TextIdn.State(6584);
    }
    
    public static class CollectionRule {
        public static string LeftRight = TextIdn.State(6618);
    }
    
    public static class FileDisposedSystem {
        public static string HeaderFlcid = TextIdn.State(6666);
    }
    
    public static class EvidenceLibDelivery {
        public static string TypeHwnd = TextIdn.State(6676);
    }
    
    public static class SubAttribute {
        public static string Showminnoactive = TextIdn.State(6688);
    }
    
    public static class DataEvent {
        public static string Char = TextIdn.State(6694);
    }
    
    public static class CertificateQuota {
        public static string Complete = TextIdn.State(6698);
    }
    
    public static class ActivatedEnum {
        public static string Add = TextIdn.State(6712);
    }
    
    public static class AppOldKnown {
        public static string Dictionary = TextIdn.State(6720);
    }
    
    public enum RestorePointType : int {
        ApplicationInstall = 0,
        ApplicationUninstall = 1,
        ModifySettings = 12,
        CancelledOperation = 13,
        Restore = 6,
        Checkpoint = 7,
        DeviceDriverInstall = 10,
        FirstRun = 11,
        BackupRecovery = 14,
        Other = 16,
    }
    
    public struct RestorePointStatus {
        public int Status;
        public long SequenceNumber;
    }
    
    [StructLayout(LayoutKind.Sequential, CharSet = CharSet.Unicode)]
    public struct RestorePointInfo {
        public int EventType;
        public int RestorePointType;
        public long SequenceNumber;
        [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 257)]
        public string Description;
    }
}
