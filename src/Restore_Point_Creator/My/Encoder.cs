/*
 * Exposes a set of string values as public static string fields, one per static class, with every
 * field set by a call to FailedTyped.Auto with a distinct integer literal. No class reads
 * another's field, so the classes are independent of one another. A caller reaches a value as
 * ClassName.FieldName, which first initializes that class and so makes its Auto call. The
 * arguments are all even and rise strictly from 2756 to 6928 down the document, and each field
 * holds whatever Auto returns for its own argument.
 */
using Restore_Point_Creator.My;

namespace Restore_Point_Creator.My;

/// <summary>
/// Serves as the pattern for every class below: a static class can't be instantiated or derived
/// from, so its only use is the static field, read as RecvCase.Alg.
/// </summary>
public static class RecvCase {
    /// <summary>
    /// The class has no static constructor, so C# lets the runtime run this initializer at any
    /// point before the field is first read. Code must not depend on when FailedTyped.Auto(2756) is
    /// called relative to other startup work. It runs once per application domain.
    /// </summary>
    public static string Alg = FailedTyped.Auto(2756);
}

public static class SetData {
    /// <summary>
    /// The field is not readonly, so any code can assign SetData.RequiredCalled. Every later read
    /// anywhere in the program then sees the assigned value instead of the one Auto produced.
    /// </summary>
    public static string RequiredCalled = FailedTyped.Auto(2766);
}

public static class ToolDialog {
    public static string Bit = FailedTyped.Auto(2772);
}

public static class AppName {
    public static string Member = FailedTyped.Auto(2792);
}

public static class TerminatorException {
    /// <summary>
    /// If FailedTyped.Auto throws for 3408, the first access surfaces it as a
    /// TypeInitializationException. A failed type initializer is not retried, so every later access
    /// to TerminatorException fails the same way.
    /// </summary>
    public static string Pipe = FailedTyped.Auto(3408);
}

public static class ServiceFlagImage {
    public static string Resource = FailedTyped.Auto(3422);
}

public static class TypeDeploymentBinary {
    public static string RemovedButton = FailedTyped.Auto(3428);
}

public static class SignedEvent {
    public static string NameAssembly = FailedTyped.Auto(3464);
}

public static class FontBitmap {
    public static string Unknown = FailedTyped.Auto(3630);
}

public static class TypeActivation {
    /// <summary>
    /// Changing the literal 3908 changes only what Auto is asked for here. The other classes pass
    /// their own literals and are not affected.
    /// </summary>
    public static string States = FailedTyped.Auto(3908);
}

public static class EqualityInfo {
    public static string NumRole = FailedTyped.Auto(4966);
}

public static class ToolAssemblyHandler {
    public static string StateEverett = FailedTyped.Auto(4978);
}

public static class DirectoryDebugger {
    public static string Encoded = FailedTyped.Auto(5018);
}

public static class TrustText {
    public static string Cleartype = FailedTyped.Auto(5022);
}

public static class ClientReaderTrace {
    public static string ImageTrace = FailedTyped.Auto(5030);
}

public static class KeyHorizontalConverter {
    public static string StateBound = FailedTyped.Auto(5042);
}

public static class MappingStringsMsg {
    public static string Shfolder = FailedTyped.Auto(5056);
}

public static class TypeItem {
    public static string GridOutline = FailedTyped.Auto(5068);
}

public static class SystemManifestNames {
    public static string Pdh = FailedTyped.Auto(5074);
}

public static class TypeEditor {
    public static string Override = FailedTyped.Auto(5082);
}

public static class ShowingArrayCursors {
    public static string Palette = FailedTyped.Auto(5144);
}

/// <summary>
/// Inside the Restore_Point_Creator.My namespace, an unqualified Enum means this class rather than
/// System.Enum, because types declared in the namespace win over names imported by a using
/// directive. Code here that needs the framework type must write System.Enum, for example in a
/// generic constraint. The lowercase enum keyword is not affected.
/// </summary>
public static class Enum {
    public static string Manager = FailedTyped.Auto(5214);
}

public static class ToolInternalView {
    public static string Vert = FailedTyped.Auto(5226);
}

public static class Base {
    public static string PageMouse = FailedTyped.Auto(5272);
}

public static class ToolParameterized {
    public static string Trust = FailedTyped.Auto(5296);
}

public static class RegistryMib {
    public static string NumberAdded = FailedTyped.Auto(5306);
}

public static class FileWork {
    public static string Deployment = FailedTyped.Auto(5336);
}

public static class PermissionEntryStorage {
    public static string Token = FailedTyped.Auto(5360);
}

public static class VistaMemberMethods {
    public static string Alt = FailedTyped.Auto(5412);
}

public static class EffectsQuoter {
    public static string Disabled = FailedTyped.Auto(5424);
}

public static class CacheInformation {
    public static string Buffer = FailedTyped.Auto(5476);
}

public static class ObjectCollection {
    public static string Xsi = FailedTyped.Auto(5498);
}

public static class ResponseFontMarshaler {
    public static string NoneValue = FailedTyped.Auto(5512);
}

public static class SetupMore {
    public static string TypeMismatch = FailedTyped.Auto(5520);
}

public static class DispatchServices {
    public static string Asp = FailedTyped.Auto(5524);
}

public static class OleTool {
    public static string StateData = FailedTyped.Auto(5528);
}

public static class NeededGridManager {
    public static string Mixed = FailedTyped.Auto(5534);
}

public static class CodeTriBest {
    public static string WindowOperation = FailedTyped.Auto(5540);
}

public static class InformationTypeOrdinal {
    public static string SizeVersion = FailedTyped.Auto(5544);
}

public static class DataValue {
    public static string Hbm = FailedTyped.Auto(5560);
}

public static class Frame {
    /// <summary>
    /// Outside the class, Frame.Guid is unambiguous. Within Frame itself, however, an unqualified
    /// Guid would resolve to this string field before System.Guid.
    /// </summary>
    public static string Guid = FailedTyped.Auto(5562);
}

public static class ValueException {
    public static string Tab = FailedTyped.Auto(5564);
}

public static class StyleDataEvent {
    public static string Orchid = FailedTyped.Auto(5582);
}

public static class SafeStream {
    public static string Datagridviewcellstatechanged = FailedTyped.Auto(5592);
}

public static class PropertyToken {
    public static string BitExpired = FailedTyped.Auto(5602);
}

public static class EnumGripPara {
    public static string Foreground = FailedTyped.Auto(5630);
}

public static class GridPaletteGac {
    public static string BoxEnter = FailedTyped.Auto(5648);
}

public static class RefAccessibleOptions {
    public static string Trusted = FailedTyped.Auto(5702);
}

public static class DeclBitConsole {
    public static string Property = FailedTyped.Auto(5716);
}

public static class ProgressEncoding {
    public static string Ckfinite = FailedTyped.Auto(5726);
}

public static class GridMapperStore {
    public static string CounterLookup = FailedTyped.Auto(5746);
}

public static class GridUnicast {
    public static string Threads = FailedTyped.Auto(5756);
}

public static class ComDefault {
    public static string Rational = FailedTyped.Auto(5786);
}

public static class ProgComparer {
    public static string EventSoap = FailedTyped.Auto(5796);
}

public static class CharVariantCallback {
    public static string ValueResource = FailedTyped.Auto(5800);
}

public static class InternalSoapCheckable {
    public static string Pending = FailedTyped.Auto(5864);
}

public static class CallbackHandleTemplate {
    public static string ErrorDisposed = FailedTyped.Auto(5888);
}

public static class ClosingEntryContainer {
    public static string CmdidSpi = FailedTyped.Auto(5914);
}

public static class BoyerCancellable {
    public static string InfoNet = FailedTyped.Auto(5926);
}

public static class GridDecl {
    public static string Auth = FailedTyped.Auto(5936);
}

public static class ManagementDllFinder {
    public static string Triangle = FailedTyped.Auto(5984);
}

public static class HostExecution {
    public static string See = FailedTyped.Auto(6128);
}

public static class ComHandler {
    public static string SendSites = FailedTyped.Auto(6144);
}

public static class MessageEvent {
    public static string NameScii = FailedTyped.Auto(6156);
}

public static class FlagsImportEntry {
    public static string Icon = FailedTyped.Auto(6160);
}

public static class SubcategoryFixup {
    public static string CallbackCch = FailedTyped.Auto(6172);
}

public static class HandlerOleFrameworks {
    public static string TableRef = FailedTyped.Auto(6202);
}

public static class HandlerAccessible {
    public static string SecurityRoot = FailedTyped.Auto(6224);
}

public static class SettingsAccess {
    public static string FileAllow = FailedTyped.Auto(6326);
}

public static class RuntimeBuffer {
    public static string SizeField = FailedTyped.Auto(6366);
}

public static class HandlerExpressionArgs {
    public static string SizePrompt = FailedTyped.Auto(6412);
}

public static class TableOffsetObject {
    public static string ContextEnumerator = FailedTyped.Auto(6516);
}

public static class TextPerformanceCompound {
    public static string Unlock = FailedTyped.Auto(6534);
}

/// <summary>
/// The same rule as for Enum applies here: an unqualified Thread in this namespace means this
/// class, so the framework thread type must be written as System.Threading.Thread.
/// </summary>
public static class Thread {
    public static string Negotiate = FailedTyped.Auto(6548);
}

public static class ProtectionKeyFile {
    /// <summary>
    /// Inside ProtectionKeyFile, the simple name Thread resolves to this string field rather than
    /// to the Thread class above. Reaching that class from here needs the qualified name
    /// Restore_Point_Creator.My.Thread.
    /// </summary>
    public static string Thread = FailedTyped.Auto(6572);
}

public static class ItemTrace {
    public static string Enable = FailedTyped.Auto(6580);
}

public static class CategoryDeformatter {
    public static string Class = FailedTyped.Auto(6588);
}

public static class CollectionAverage {
    public static string Actslikelabel = FailedTyped.Auto(6592);
}

public static class ActiveNamesItem {
    public static string OwnerMax = FailedTyped.Auto(6598);
}

public static class Cached {
    public static string MessageText = FailedTyped.Auto(6602);
}

public static class SinkDisconnect {
    public static string DataNull = FailedTyped.Auto(6610);
}

public static class GridLayoutSafe {
    public static string ValueChange = FailedTyped.Auto(6624);
}

public static class HolderCode {
    public static string CellEncoded = FailedTyped.Auto(6638);
}

public static class CodeParallelDirection {
    public static string TtmDigest = FailedTyped.Auto(6652);
}

public static class NodeDragServer {
    public static string PointDelete = FailedTyped.Auto(6684);
}

public static class CacheVersion {
    public static string Bitmap = FailedTyped.Auto(6692);
}

public static class ReadObjectMarshaler {
    public static string DataPbt = FailedTyped.Auto(6706);
}

public static class EntryCollection {
    /// <summary>
    /// EntryCollection, ViewTables and StateCurrent pass arguments only two apart (6708, 6710,
    /// 6712). They are still three separate calls that fill three separate fields, and none of them
    /// reads the others.
    /// </summary>
    public static string RowSerialization = FailedTyped.Auto(6708);
}

public static class ViewTables {
    public static string TypeMatch = FailedTyped.Auto(6710);
}

public static class StateCurrent {
    public static string CommentType = FailedTyped.Auto(6712);
}

public static class Descriptor {
    public static string ClipboardEnough = FailedTyped.Auto(6728);
}

public static class CachingAttributeWndclass {
    public static string Sessions = FailedTyped.Auto(6734);
}

public static class SessionWait {
    public static string PropertyCall = FailedTyped.Auto(6770);
}

public static class EventLog {
    /// <summary>
    /// EventLog, like Screen further down, hides any same-named framework type brought in by a
    /// using directive for unqualified use in this namespace. System.Diagnostics.EventLog must
    /// therefore be written in full here.
    /// </summary>
    public static string ChangedRoot = FailedTyped.Auto(6774);
}

public static class PromptingConnection {
    public static string ColumnAssembly = FailedTyped.Auto(6788);
}

public static class SectionUriDraw {
    public static string SizeCreate = FailedTyped.Auto(6792);
}

public static class RefProperties {
    public static string Letter = FailedTyped.Auto(6798);
}

public static class HandlerCollection {
    public static string ArgStruct = FailedTyped.Auto(6842);
}

public static class HookUltimate {
    public static string SizeMax = FailedTyped.Auto(6850);
}

public static class Strong {
    public static string HeightAltered = FailedTyped.Auto(6854);
}

public static class InfoWeb {
    public static string Colors = FailedTyped.Auto(6866);
}

public static class ViewErrorData {
    public static string Mideastenabled = FailedTyped.Auto(6872);
}

public static class Screen {
    public static string EventAction = FailedTyped.Auto(6876);
}

public static class DesigntimeWeb {
    public static string FlatObject = FailedTyped.Auto(6880);
}

public static class PermissionBlock {
    public static string Assigned = FailedTyped.Auto(6884);
}

public static class StripComponentsArgs {
    public static string Has = FailedTyped.Auto(6888);
}

public static class TraceMailSurrogate {
    public static string StrMode = FailedTyped.Auto(6892);
}

public static class ArraySinkData {
    public static string Offset = FailedTyped.Auto(6896);
}

public static class PermissionSupportNtlm {
    public static string Syntax = FailedTyped.Auto(6900);
}

public static class SymbolEqual {
    public static string Notooltips = FailedTyped.Auto(6904);
}

public static class ValueInvalid {
    public static string Regular = FailedTyped.Auto(6920);
}

public static class AddressProvPool {
    public static string StartDefault = FailedTyped.Auto(6924);
}

public static class SslDownload {
    /// <summary>
    /// SslDownload.Fault gets the largest argument, 6928. As with every class here, its value
    /// exists only once the type has been initialized, which happens no later than the first read
    /// of this field.
    /// </summary>
    public static string Fault = FailedTyped.Auto(6928);
}
