' Gives texts names inside this namespace: each Public module holds one String field that
' My.AxlEventConfig.Get fills from an even index when the module is first used. The index is the
' sole key. Module and field names exist only for callers, and may repeat names found in namespace
' My without sharing those values. Indexes rise through the file and interleave with My/Texts.vb,
' so a new number has to be checked against both files.
Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
''' <summary>
''' 652 is the lowest index in either file. 654 through 664 are unused in both, and the nearest
''' taken number above it is My's 666.
''' </summary>
Public Module Window
    ''' <summary>
    ''' The index is the only link between a name and its text. Every index in this file and in
    ''' My/Texts.vb is even, is used once, and rises from one module to the next: 652 here, then 714.
    ''' Reusing an index gives two names the same text. The field is not ReadOnly, so an assignment
    ''' anywhere changes it for every reader.
    ''' </summary>
    Public Hot As String = My.AxlEventConfig.Get(652)
End Module
''' <summary>
''' Each module has its own initializer, so an exception from Get for one index surfaces only when
''' that module's field is read. Other modules can still be read.
''' </summary>
Public Module Handler
    Public PerfColumn As String = My.AxlEventConfig.Get(714)
End Module
Public Module ControlAggregation
    Public Cell As String = My.AxlEventConfig.Get(720)
End Module
''' <summary>
''' 742 and 744 are adjacent even numbers, so no index fits between these two modules; a new text
''' needs a free number elsewhere.
''' </summary>
Public Module StreamLoaderHandler
    Public Data As String = My.AxlEventConfig.Get(742)
End Module
Public Module PermissionKey
    Public Help As String = My.AxlEventConfig.Get(744)
End Module
''' <summary>
''' Scope also has a field named Section, at 1258, and module members are promoted into the
''' namespace. The bare word Section here could therefore mean this module or that field, so write
''' Scope.Section to mean the field.
''' </summary>
Public Module Section
    Public KeyName As String = My.AxlEventConfig.Get(756)
End Module
Public Module ListSerialization
    Public Allow As String = My.AxlEventConfig.Get(782)
End Module
Public Module MonitorTokenName
    Public Gdi As String = My.AxlEventConfig.Get(790)
End Module
''' <summary>
''' Brackets let the keyword End serve as a field name. The same escaping appears below in [With],
''' [Char], [Case], [Throw] and [Property], and each of those is an ordinary String field.
''' </summary>
Public Module EventParse
    Public [End] As String = My.AxlEventConfig.Get(816)
End Module
Public Module RunnerDimensionFrame
    Public [With] As String = My.AxlEventConfig.Get(824)
End Module
Public Module AssemblyParse
    Public NameGrid As String = My.AxlEventConfig.Get(848)
End Module
Public Module AdapterPartitionMembership
    Public Entry As String = My.AxlEventConfig.Get(852)
End Module
Public Module AssociateNetworkFlags
    Public IgnoreValue As String = My.AxlEventConfig.Get(864)
End Module
Public Module EventOffZip
    Public Type As String = My.AxlEventConfig.Get(870)
End Module
Public Module ProcessArgsProperty
    Public [Char] As String = My.AxlEventConfig.Get(874)
End Module
Public Module FormatsUri
    Public Connect As String = My.AxlEventConfig.Get(890)
End Module
Public Module StoreEventReplacement
    Public Full As String = My.AxlEventConfig.Get(918)
End Module
Public Module LocalWorker
    Public Count As String = My.AxlEventConfig.Get(924)
End Module
Public Module PropertyFramework
    Public Security As String = My.AxlEventConfig.Get(930)
End Module
Public Module TransformTypeCng
    Public Body As String = My.AxlEventConfig.Get(938)
End Module
''' <summary>
''' Brackets are legal on any identifier, so [Null] is an ordinary String field read from index 952,
''' whatever its name suggests.
''' </summary>
Public Module PickupRecipient
    Public [Null] As String = My.AxlEventConfig.Get(952)
End Module
Public Module EventEntry
    Public Invalid As String = My.AxlEventConfig.Get(994)
End Module
Public Module ElementSinkBit
    Public Msaa As String = My.AxlEventConfig.Get(1010)
End Module
Public Module Identity
    Public KeyAllow As String = My.AxlEventConfig.Get(1034)
End Module
Public Module CloseElement
    Public Sent As String = My.AxlEventConfig.Get(1040)
End Module
Public Module DialogProperty
    Public Layoutisdirty As String = My.AxlEventConfig.Get(1048)
End Module
''' <summary>
''' Inside this namespace, a bare ListView, Dialog, Http, Grid, Identity or Window resolves to the
''' module declared here before any imported type of the same name. Code in this namespace that
''' means a framework type must qualify it.
''' </summary>
Public Module ListView
    Public EndGregorian As String = My.AxlEventConfig.Get(1066)
End Module
Public Module MarshalEventHeader
    Public Source As String = My.AxlEventConfig.Get(1096)
End Module
Public Module Http
    Public NetName As String = My.AxlEventConfig.Get(1118)
End Module
Public Module ViewNameArgs
    Public Mouse As String = My.AxlEventConfig.Get(1168)
End Module
Public Module NameCollectionBrush
    Public Close As String = My.AxlEventConfig.Get(1248)
End Module
Public Module Scope
    Public Section As String = My.AxlEventConfig.Get(1258)
End Module
Public Module ObjectArray
    Public Minor As String = My.AxlEventConfig.Get(1278)
End Module
Public Module ExpressionAuditHandler
    Public Cert As String = My.AxlEventConfig.Get(1282)
End Module
Public Module StoreKindsType
    Public EventText As String = My.AxlEventConfig.Get(1290)
End Module
Public Module StreamingCellHandler
    Public Access As String = My.AxlEventConfig.Get(1302)
End Module
Public Module Grid
    Public StateExtensions As String = My.AxlEventConfig.Get(1308)
End Module
Public Module CompEvent
    Public Bottom As String = My.AxlEventConfig.Get(1316)
End Module
Public Module ReadHorizontalDecoder
    Public Proxy As String = My.AxlEventConfig.Get(1326)
End Module
Public Module AvailabilityEvent
    Public Member As String = My.AxlEventConfig.Get(1330)
End Module
Public Module CodeDelegateCollection
    Public Split As String = My.AxlEventConfig.Get(1354)
End Module
''' <summary>
''' My has AclAccessibleContext.Started at 3024. A file that imports both namespaces sees two
''' promoted Started members, and the bare name becomes ambiguous there.
''' </summary>
Public Module AccessibleContext
    Public Started As String = My.AxlEventConfig.Get(1366)
End Module
Public Module Dictionary
    Public Image As String = My.AxlEventConfig.Get(1392)
End Module
Public Module NameApplicationBox
    Public StripMagenta As String = My.AxlEventConfig.Get(1404)
End Module
Public Module AccessibleDataAuthentication
    Public Flags As String = My.AxlEventConfig.Get(1414)
End Module
Public Module CollectionSafe
    Public Based As String = My.AxlEventConfig.Get(1428)
End Module
Public Module ViewCallback
    Public CellSupport As String = My.AxlEventConfig.Get(1436)
End Module
Public Module ArgsManagerPoint
    Public Number As String = My.AxlEventConfig.Get(1444)
End Module
Public Module ServiceTag
    Public ValueConfiguration As String = My.AxlEventConfig.Get(1466)
End Module
Public Module ParameterPermissionWeb
    Public Persist As String = My.AxlEventConfig.Get(1478)
End Module
Public Module TypeDesigner
    Public Sea As String = My.AxlEventConfig.Get(1512)
End Module
Public Module ResourceArgs
    Public Exception As String = My.AxlEventConfig.Get(1518)
End Module
Public Module DataMemberFinds
    Public Wsa As String = My.AxlEventConfig.Get(1532)
End Module
Public Module HttpSize
    Public Save As String = My.AxlEventConfig.Get(1560)
End Module
Public Module SetAttribute
    Public DataCderr As String = My.AxlEventConfig.Get(1570)
End Module
Public Module InformationPromptMessage
    Public Autoappend As String = My.AxlEventConfig.Get(1574)
End Module
Public Module SectionSetup
    Public Blue As String = My.AxlEventConfig.Get(1578)
End Module
Public Module AttributePermissionLayout
    Public Browser As String = My.AxlEventConfig.Get(1600)
End Module
Public Module OperationGeneratedEvent
    Public SizeLength As String = My.AxlEventConfig.Get(1608)
End Module
Public Module EventTab
    Public SourceWorking As String = My.AxlEventConfig.Get(1612)
End Module
Public Module TerminatorTime
    Public DescrPattern As String = My.AxlEventConfig.Get(1614)
End Module
Public Module HandlerPropertyForm
    Public Encryption As String = My.AxlEventConfig.Get(1618)
End Module
Public Module RecipientHandler
    Public Init As String = My.AxlEventConfig.Get(1626)
End Module
Public Module FormattingEnumerator
    Public Obj As String = My.AxlEventConfig.Get(1638)
End Module
Public Module WeakExpression
    Public Down As String = My.AxlEventConfig.Get(1648)
End Module
Public Module OperationData
    Public StateItem As String = My.AxlEventConfig.Get(1694)
End Module
Public Module ReferenceCryptDescription
    Public Idle As String = My.AxlEventConfig.Get(1708)
End Module
Public Module AttributeProtectionReference
    Public Assign As String = My.AxlEventConfig.Get(1726)
End Module
Public Module ExpressionFactory
    Public Green As String = My.AxlEventConfig.Get(1736)
End Module
Public Module TimeCallbackTool
    Public Moveitemtogroup As String = My.AxlEventConfig.Get(1762)
End Module
Public Module ControlOfnotifyEnumerable
    Public DescrStrip As String = My.AxlEventConfig.Get(1770)
End Module
Public Module FrameInterlocked
    Public Address As String = My.AxlEventConfig.Get(1784)
End Module
Public Module WaitObject
    Public InvalidName As String = My.AxlEventConfig.Get(1794)
End Module
Public Module AssignWeb
    Public Falt As String = My.AxlEventConfig.Get(1812)
End Module
''' <summary>
''' Event is a keyword, so this module stays bracketed wherever it is named, as in [Event].Sid.
''' </summary>
Public Module [Event]
    Public Sid As String = My.AxlEventConfig.Get(1876)
End Module
Public Module Dialog
    Public Exclude As String = My.AxlEventConfig.Get(1896)
End Module
Public Module Cancel
    Public Works As String = My.AxlEventConfig.Get(1902)
End Module
Public Module Entities
    Public Editing As String = My.AxlEventConfig.Get(1914)
End Module
Public Module InstanceObject
    Public CountLine As String = My.AxlEventConfig.Get(1928)
End Module
Public Module MessageCreate
    Public TypeCached As String = My.AxlEventConfig.Get(1948)
End Module
Public Module BaseArgs
    Public BodyLease As String = My.AxlEventConfig.Get(1992)
End Module
Public Module InfoDialog
    Public EventMulticodepage As String = My.AxlEventConfig.Get(2004)
End Module
Public Module HttpViewDecimal
    Public Inaddr As String = My.AxlEventConfig.Get(2006)
End Module
Public Module NodeOption
    Public Connection As String = My.AxlEventConfig.Get(2016)
End Module
Public Module UnsafeHandler
    Public VarflagPublic As String = My.AxlEventConfig.Get(2024)
End Module
Public Module AttributeTransport
    Public Stale As String = My.AxlEventConfig.Get(2046)
End Module
Public Module BindingBox
    Public TypeInit As String = My.AxlEventConfig.Get(2102)
End Module
Public Module SurrogateStandard
    Public Assert As String = My.AxlEventConfig.Get(2116)
End Module
Public Module ManagementEncoderView
    Public Childactivate As String = My.AxlEventConfig.Get(2126)
End Module
Public Module StripVariableEntry
    Public [Case] As String = My.AxlEventConfig.Get(2164)
End Module
Public Module CmsgLifetime
    Public User As String = My.AxlEventConfig.Get(2178)
End Module
Public Module TypePermissionAccess
    Public ForDay As String = My.AxlEventConfig.Get(2202)
End Module
Public Module DataTokenizerCmi
    Public Right As String = My.AxlEventConfig.Get(2206)
End Module
Public Module HandlerMarshal
    Public Dynamic As String = My.AxlEventConfig.Get(2222)
End Module
Public Module ToolObject
    Public [Throw] As String = My.AxlEventConfig.Get(2232)
End Module
Public Module AttributeCallback
    Public Setup As String = My.AxlEventConfig.Get(2252)
End Module
Public Module ScaleAttribute
    Public Height As String = My.AxlEventConfig.Get(2298)
End Module
Public Module FinalizerSoap
    Public Copy As String = My.AxlEventConfig.Get(2320)
End Module
Public Module Args
    Public Children As String = My.AxlEventConfig.Get(2326)
End Module
Public Module View
    Public Adapter As String = My.AxlEventConfig.Get(2344)
End Module
''' <summary>
''' My's ObjectTimeAggregation.Path (3046) has the same member name. Where both namespaces are
''' imported, qualify Path with its module.
''' </summary>
Public Module EventListenerHandle
    Public Path As String = My.AxlEventConfig.Get(2348)
End Module
Public Module IdentityInfo
    Public Calg As String = My.AxlEventConfig.Get(2378)
End Module
Public Module ContextsHandler
    Public Millis As String = My.AxlEventConfig.Get(2384)
End Module
Public Module MapStyle
    Public Target As String = My.AxlEventConfig.Get(2400)
End Module
Public Module WorkStore
    Public OperationSetcolumna As String = My.AxlEventConfig.Get(2408)
End Module
Public Module ParameterRead
    Public [Property] As String = My.AxlEventConfig.Get(2414)
End Module
Public Module StoreEnumerator
    Public Cdecl As String = My.AxlEventConfig.Get(2424)
End Module
''' <summary>
''' Every even index from 2444 through 2518 is used by the 38 modules that start here, and My takes
''' 2442 just below. A new module cannot go inside this run without reusing a number.
''' </summary>
Public Module AssemblyAdapters
    Public Adjust As String = My.AxlEventConfig.Get(2444)
End Module
Public Module ChangeSecureField
    Public KeyInvalid As String = My.AxlEventConfig.Get(2446)
End Module
Public Module EditorCode
    Public StyleAscii As String = My.AxlEventConfig.Get(2448)
End Module
Public Module UnmanagedZip
    Public Headers As String = My.AxlEventConfig.Get(2450)
End Module
Public Module SetMetadata
    Public CurrentHandle As String = My.AxlEventConfig.Get(2452)
End Module
Public Module GridLayoutSafe
    Public ValueChange As String = My.AxlEventConfig.Get(2454)
End Module
Public Module HolderCode
    Public CellEncoded As String = My.AxlEventConfig.Get(2456)
End Module
''' <summary>
''' Name and Text modules pair up two indexes apart, with Name first: WaitLabelName is at 2458 and
''' WaitLabelText at 2460, and later MainWindowName at 2516 and MainWindowText at 2518. Only the
''' numbers show the pairing, so moving one half does not move the other.
''' </summary>
Public Module WaitLabelName
    Public Pause As String = My.AxlEventConfig.Get(2458)
End Module
Public Module WaitLabelText
    Public Linger As String = My.AxlEventConfig.Get(2460)
End Module
Public Module WaitWindowName
    Public Idler As String = My.AxlEventConfig.Get(2462)
End Module
Public Module WaitWindowText
    Public Patience As String = My.AxlEventConfig.Get(2464)
End Module
Public Module SpaceResult
    Public Disk As String = My.AxlEventConfig.Get(2466)
End Module
Public Module InternalFailure
    Public Cause As String = My.AxlEventConfig.Get(2468)
End Module
Public Module InvalidData
    Public Detail As String = My.AxlEventConfig.Get(2470)
End Module
Public Module TimeoutCode
    Public Expired As String = My.AxlEventConfig.Get(2472)
End Module
Public Module ServiceDisabled
    Public Halted As String = My.AxlEventConfig.Get(2474)
End Module
Public Module EnvironmentBad
    Public Setting As String = My.AxlEventConfig.Get(2476)
End Module
Public Module UnknownCode
    Public Reason As String = My.AxlEventConfig.Get(2478)
End Module
Public Module CreationTitle
    Public Caption As String = My.AxlEventConfig.Get(2480)
End Module
Public Module StorageQuery
    Public Shelf As String = My.AxlEventConfig.Get(2482)
End Module
Public Module StorageVolume
    Public Plate As String = My.AxlEventConfig.Get(2484)
End Module
Public Module StorageDiffVolume
    Public Spare As String = My.AxlEventConfig.Get(2486)
End Module
Public Module StorageAllocated
    Public Taken As String = My.AxlEventConfig.Get(2488)
End Module
Public Module StorageMax
    Public Ceiling As String = My.AxlEventConfig.Get(2490)
End Module
Public Module StorageUsed
    Public Spent As String = My.AxlEventConfig.Get(2492)
End Module
Public Module StripMenuMain
    Public Holder As String = My.AxlEventConfig.Get(2494)
End Module
Public Module ItemOptionsName
    Public Settle As String = My.AxlEventConfig.Get(2496)
End Module
Public Module ItemOptionsText
    Public Caret As String = My.AxlEventConfig.Get(2498)
End Module
Public Module CountingPointsName
    Public Tally As String = My.AxlEventConfig.Get(2500)
End Module
''' <summary>
''' CountingPoints (2502) follows CountingPointsName (2500) like the second half of a pair, but it
''' has no Text suffix, so a search for Text modules misses it.
''' </summary>
Public Module CountingPoints
    Public Keep As String = My.AxlEventConfig.Get(2502)
End Module
Public Module UsageViewName
    Public Gauge As String = My.AxlEventConfig.Get(2504)
End Module
Public Module UsageViewText
    Public Meter As String = My.AxlEventConfig.Get(2506)
End Module
Public Module GrowStorageName
    Public Raise As String = My.AxlEventConfig.Get(2508)
End Module
Public Module GrowStorageText
    Public Swell As String = My.AxlEventConfig.Get(2510)
End Module
Public Module ManageStorageName
    Public Steer As String = My.AxlEventConfig.Get(2512)
End Module
Public Module ManageStorageText
    Public Tend As String = My.AxlEventConfig.Get(2514)
End Module
Public Module MainWindowName
    Public Frame As String = My.AxlEventConfig.Get(2516)
End Module
''' <summary>
''' 2518 is this file's highest index. Neither file uses any even number from 2520 through 2998, so
''' that range can take new texts without a clash.
''' </summary>
Public Module MainWindowText
    Public Banner As String = My.AxlEventConfig.Get(2518)
End Module
End Namespace
