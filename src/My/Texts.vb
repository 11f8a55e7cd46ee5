' Gives each display text a name: a Public module with a single String field, set from
' AxlEventConfig.Get with an even integer index. Callers read a text as ModuleName.Field. The
' index passed to Get is the only thing that ties a name to its value; module and field names play
' no part in the lookup. A field's initializer runs once, before the field is first read, and the
' returned value stays in the field, so Get is not called again for it. Indexes here interleave
' with those in Functions/Texts.vb, and a number must stay unused in both files before it is
' taken.
Namespace My
''' <summary>
''' If AxlEventConfig.Get throws while this initializer runs, the runtime raises a
''' TypeInitializationException on that first read. It raises it again on every later read of
''' ServiceEvent, because a failed type initializer is not run a second time.
''' </summary>
Public Module ServiceEvent
    ''' <summary>
    ''' Indexes here are even and are shared with no module in Functions/Texts.vb: 666 falls
    ''' between that file's 652 and 714. A repeated index would make two names return the same
    ''' text. Like the others, this field can be reassigned at run time, and every reader then sees
    ''' the new text.
    ''' </summary>
    Public Complete As String = AxlEventConfig.Get(666)
End Module
Public Module SupportedStartup
    ''' <summary>
    ''' Brackets let a reserved word serve as a name, so [False] is a String field holding the value
    ''' for index 668, not the Boolean literal. The same escaping appears below in [Lib], [Default],
    ''' [Static], [Typeof], [Object] and [Class], and in the module name [Interface]; each field is
    ''' an ordinary text field.
    ''' </summary>
    Public [False] As String = AxlEventConfig.Get(668)
End Module
Public Module MissingNativePermission
    ''' <summary>
    ''' 718 sits between 714 and 720, which Functions/Texts.vb uses, so neither file alone shows
    ''' which even numbers are free; 716 is still unused in both.
    ''' </summary>
    Public NameList As String = AxlEventConfig.Get(718)
End Module
Public Module SchemesDeflate
    ''' <summary>
    ''' Msocbvcr also appears in EnumeratorKeyRegex.MsocbvcrManager and
    ''' ObjectSetReader.MsocbvcrEvent, but the indexes 730, 1100 and 3096 differ, so a shared name
    ''' part does not make these fields read the same entry.
    ''' </summary>
    Public Msocbvcr As String = AxlEventConfig.Get(730)
End Module
Public Module RestrictionHandleList
    Public Expand As String = AxlEventConfig.Get(768)
End Module
Public Module BrowseinfoSync
    Public ValueAttributes As String = AxlEventConfig.Get(772)
End Module
Public Module NumericSecurity
    Public [Lib] As String = AxlEventConfig.Get(798)
End Module
Public Module MetadataDesigner
    Public [Default] As String = AxlEventConfig.Get(808)
End Module
Public Module Options
    Public Descr As String = AxlEventConfig.Get(830)
End Module
Public Module ExceptionMemoryWrapper
    Public Antialiased As String = AxlEventConfig.Get(840)
End Module
Public Module LeftModeAttribute
    ''' <summary>
    ''' CryptoComparer also has a field named Color, at index 3036. Visual Basic promotes module
    ''' members into the enclosing namespace, so a bare Color inside My is ambiguous between the
    ''' two; qualify it with the module name.
    ''' </summary>
    Public Color As String = AxlEventConfig.Get(860)
End Module
Public Module TypeCounterSum
    Public Element As String = AxlEventConfig.Get(900)
End Module
Public Module ModeData
    Public [Static] As String = AxlEventConfig.Get(906)
End Module
Public Module EntryData
    Public EntryFallback As String = AxlEventConfig.Get(912)
End Module
Public Module ServiceHelloSplit
    Public Parent As String = AxlEventConfig.Get(942)
End Module
Public Module DescriptorChanged
    Public Largeicon As String = AxlEventConfig.Get(948)
End Module
Public Module AttributeOperationNews
    Public Changed As String = AxlEventConfig.Get(958)
End Module
Public Module EventSortName
    Public Transition As String = AxlEventConfig.Get(962)
End Module
Public Module NumericSingleSettings
    Public Columns As String = AxlEventConfig.Get(976)
End Module
Public Module EventScreen
    Public State As String = AxlEventConfig.Get(988)
End Module
Public Module StaticManager
    Public Pane As String = AxlEventConfig.Get(1014)
End Module
Public Module SigStateInternal
    Public [Typeof] As String = AxlEventConfig.Get(1022)
End Module
Public Module CancelInfo
    Public Task As String = AxlEventConfig.Get(1028)
End Module
Public Module DataApplicationCert
    Public Range As String = AxlEventConfig.Get(1044)
End Module
Public Module CategoryCmsg
    Public Log As String = AxlEventConfig.Get(1046)
End Module
Public Module ConverterCache
    Public Dec As String = AxlEventConfig.Get(1050)
End Module
Public Module ViewCurrent
    Public RemovedExisting As String = AxlEventConfig.Get(1082)
End Module
Public Module UnsafeRender
    Public TypePaint As String = AxlEventConfig.Get(1092)
End Module
Public Module EnumeratorKeyRegex
    Public MsocbvcrManager As String = AxlEventConfig.Get(1100)
End Module
Public Module OidSsl
    Public HeaderInvalid As String = AxlEventConfig.Get(1104)
End Module
Public Module MessageView
    Public Dialog As String = AxlEventConfig.Get(1110)
End Module
Public Module ObjectProperty
    ''' <summary>
    ''' This file uses no index between 1110 and 1236, while Functions/Texts.vb uses 1118 and 1168
    ''' in that span. A new text placed in such a gap must avoid both files' numbers; 1120, for
    ''' example, is free in both.
    ''' </summary>
    Public Uri As String = AxlEventConfig.Get(1236)
End Module
Public Module LogLine
    Public Strip As String = AxlEventConfig.Get(1260)
End Module
Public Module CounterUtil
    Public Counter As String = AxlEventConfig.Get(1264)
End Module
Public Module MethodContract
    Public Belong As String = AxlEventConfig.Get(1276)
End Module
Public Module SignatureProvider
    Public Trusted As String = AxlEventConfig.Get(1294)
End Module
Public Module IdentityInternal
    Public Prov As String = AxlEventConfig.Get(1298)
End Module
Public Module HistoryDocument
    Public Tls As String = AxlEventConfig.Get(1304)
End Module
Public Module MaxEntryBind
    Public Cxiconspacing As String = AxlEventConfig.Get(1306)
End Module
Public Module WindowWeb
    Public Misty As String = AxlEventConfig.Get(1310)
End Module
Public Module PermissionFinderResult
    Public Box As String = AxlEventConfig.Get(1312)
End Module
Public Module ValAttribute
    Public Process As String = AxlEventConfig.Get(1322)
End Module
Public Module AlgorithmNested
    Public [Object] As String = AxlEventConfig.Get(1408)
End Module
Public Module Attribute
    Public [Class] As String = AxlEventConfig.Get(1582)
End Module
Public Module ResponseAssemblyMethods
    Public Server As String = AxlEventConfig.Get(1586)
End Module
Public Module FlagsSoap
    Public File As String = AxlEventConfig.Get(1590)
End Module
Public Module StorageGenerator
    Public Context As String = AxlEventConfig.Get(1592)
End Module
Public Module MacList
    Public ColorProperties As String = AxlEventConfig.Get(1596)
End Module
Public Module InfoEventConverter
    Public RedirectType As String = AxlEventConfig.Get(1604)
End Module
Public Module AddressElementStrip
    Public BoxText As String = AxlEventConfig.Get(1700)
End Module
Public Module [Interface]
    Public Calendars As String = AxlEventConfig.Get(1716)
End Module
Public Module Element
    ''' <summary>
    ''' TypeCounterSum also has a field named Element, at 900, so here the bare word Element can
    ''' mean this module or that promoted field; writing TypeCounterSum.Element or Element.Clipboard
    ''' does not depend on which one the compiler picks.
    ''' </summary>
    Public Clipboard As String = AxlEventConfig.Get(1828)
End Module
Public Module GridCmsFloat
    Public Typeflag As String = AxlEventConfig.Get(1956)
End Module
Public Module InfoEvent
    Public Painting As String = AxlEventConfig.Get(1960)
End Module
Public Module KeyPoint
    Public Closed As String = AxlEventConfig.Get(1970)
End Module
Public Module ApplicationHandler
    Public ValueManager As String = AxlEventConfig.Get(1980)
End Module
Public Module Mapping
    Public Lock As String = AxlEventConfig.Get(1998)
End Module
Public Module TabInt
    Public Pages As String = AxlEventConfig.Get(2010)
End Module
Public Module ValueInstallManager
    Public Ttm As String = AxlEventConfig.Get(2012)
End Module
Public Module HandlerDownCompleted
    Public Phone As String = AxlEventConfig.Get(2072)
End Module
Public Module ConverterTokenWrite
    Public Has As String = AxlEventConfig.Get(2076)
End Module
Public Module IntTrust
    Public Unary As String = AxlEventConfig.Get(2084)
End Module
Public Module BandParse
    Public Operation As String = AxlEventConfig.Get(2092)
End Module
Public Module ManagerToken
    Public Array As String = AxlEventConfig.Get(2096)
End Module
Public Module DownBinderWait
    Public None As String = AxlEventConfig.Get(2200)
End Module
Public Module Surrogate
    Public SystemScopes As String = AxlEventConfig.Get(2334)
End Module
Public Module InfoStruct
    Public View As String = AxlEventConfig.Get(2368)
End Module
Public Module OidExpression
    Public Query As String = AxlEventConfig.Get(2390)
End Module
Public Module ReferenceConverter
    Public NameClose As String = AxlEventConfig.Get(2396)
End Module
Public Module FieldAuto
    ''' <summary>
    ''' 2442 is the highest index this file uses below 3000. Functions/Texts.vb continues from 2444
    ''' without a gap, so the numbers just above this one are already taken.
    ''' </summary>
    Public FindEscape As String = AxlEventConfig.Get(2442)
End Module
''' <summary>
''' Every even index from 3000 through 3122 is used by the 62 modules that start here. A module
''' cannot be slotted between two neighbours without reusing a number, so a new entry in this part
''' goes after 3122.
''' </summary>
Public Module UsageGroupName
    Public Cluster As String = AxlEventConfig.Get(3000)
End Module
''' <summary>
''' Name and Text modules pair up two indexes apart, with Name first: UsageGroupName is at 3000 and
''' UsageGroupText at 3002, then UsageWindowName at 3004 and UsageWindowText at 3006. Only the
''' numbers show the pairing; no code links the two.
''' </summary>
Public Module UsageGroupText
    Public Heading As String = AxlEventConfig.Get(3002)
End Module
Public Module UsageWindowName
    Public Survey As String = AxlEventConfig.Get(3004)
End Module
Public Module UsageWindowText
    Public Overview As String = AxlEventConfig.Get(3006)
End Module
Public Module UsageDrive
    Public Marker As String = AxlEventConfig.Get(3008)
End Module
Public Module UsageTotal
    Public Whole As String = AxlEventConfig.Get(3010)
End Module
Public Module UsageFree
    Public Vacant As String = AxlEventConfig.Get(3012)
End Module
Public Module UsageTaken
    Public Occupied As String = AxlEventConfig.Get(3014)
End Module
Public Module UsageShadow
    Public Reserve As String = AxlEventConfig.Get(3016)
End Module
Public Module UsageManage
    Public Adjuster As String = AxlEventConfig.Get(3018)
End Module
Public Module EditorCell
    Public FontCnt As String = AxlEventConfig.Get(3020)
End Module
Public Module ReaderCodeDelegate
    Public Instance As String = AxlEventConfig.Get(3022)
End Module
Public Module AclAccessibleContext
    ''' <summary>
    ''' Functions/Texts.vb has AccessibleContext.Started at 1366. The member names match, but the
    ''' modules, namespaces and indexes differ, so assigning to one leaves the other unchanged.
    ''' </summary>
    Public Started As String = AxlEventConfig.Get(3024)
End Module
Public Module Provider
    Public Detect As String = AxlEventConfig.Get(3026)
End Module
Public Module EditorInformation
    Public Size As String = AxlEventConfig.Get(3028)
End Module
Public Module PropertyGroupListener
    Public Check As String = AxlEventConfig.Get(3030)
End Module
Public Module AccessibleChain
    Public KeyDynamic As String = AxlEventConfig.Get(3032)
End Module
Public Module StatusStopMax
    Public Build As String = AxlEventConfig.Get(3034)
End Module
Public Module CryptoComparer
    Public Color As String = AxlEventConfig.Get(3036)
End Module
Public Module ControlOperator
    Public Width As String = AxlEventConfig.Get(3038)
End Module
Public Module KeyNotifyPermission
    Public Rows As String = AxlEventConfig.Get(3040)
End Module
Public Module OptionsAccess
    Public FontExpiration As String = AxlEventConfig.Get(3042)
End Module
Public Module Snippet
    Public Big As String = AxlEventConfig.Get(3044)
End Module
Public Module ObjectTimeAggregation
    Public Path As String = AxlEventConfig.Get(3046)
End Module
Public Module FindStreamRead
    Public Desx As String = AxlEventConfig.Get(3048)
End Module
Public Module Sizing
    Public Len As String = AxlEventConfig.Get(3050)
End Module
Public Module RadioSetupEvents
    Public HandleCells As String = AxlEventConfig.Get(3052)
End Module
Public Module ResultSbcs
    Public PropRenderer As String = AxlEventConfig.Get(3054)
End Module
Public Module EncodeInfo
    Public DataAptca As String = AxlEventConfig.Get(3056)
End Module
Public Module ScopeData
    Public ReadHeight As String = AxlEventConfig.Get(3058)
End Module
Public Module BrushHandler
    Public HighVersion As String = AxlEventConfig.Get(3060)
End Module
Public Module Trace
    Public GreenKey As String = AxlEventConfig.Get(3062)
End Module
Public Module EventGrid
    Public Arg As String = AxlEventConfig.Get(3064)
End Module
Public Module ServerExceptionSys
    Public Day As String = AxlEventConfig.Get(3066)
End Module
Public Module FieldIgnoreSwitcher
    Public Collate As String = AxlEventConfig.Get(3068)
End Module
Public Module [Error]
    ''' <summary>
    ''' Error is a Visual Basic keyword, so this module is written as [Error] wherever it is named,
    ''' as in [Error].CellLog.
    ''' </summary>
    Public CellLog As String = AxlEventConfig.Get(3070)
End Module
''' <summary>
''' The Name modules from 3072 to 3082 have no matching Text module, unlike the Usage and
''' StorageWindow pairs. The two-apart pairing holds only where both halves exist.
''' </summary>
Public Module DriveListName
    Public Letters As String = AxlEventConfig.Get(3072)
End Module
Public Module DriveSizeName
    Public Extent As String = AxlEventConfig.Get(3074)
End Module
Public Module ShadowFiguresName
    Public Figures As String = AxlEventConfig.Get(3076)
End Module
Public Module SizeBoxName
    Public Amount As String = AxlEventConfig.Get(3078)
End Module
Public Module SizeUnitName
    Public Units As String = AxlEventConfig.Get(3080)
End Module
Public Module SetSizeName
    Public Apply As String = AxlEventConfig.Get(3082)
End Module
Public Module StorageWindowName
    Public Depot As String = AxlEventConfig.Get(3084)
End Module
Public Module StorageWindowText
    Public Vault As String = AxlEventConfig.Get(3086)
End Module
Public Module StorageFigures
    Public Spread As String = AxlEventConfig.Get(3088)
End Module
Public Module SendNameApplication
    Public Handle As String = AxlEventConfig.Get(3090)
End Module
Public Module CompletedValueConstructor
    Public Ticks As String = AxlEventConfig.Get(3092)
End Module
Public Module SmuggledEndingTest
    Public Expect As String = AxlEventConfig.Get(3094)
End Module
Public Module ObjectSetReader
    Public MsocbvcrEvent As String = AxlEventConfig.Get(3096)
End Module
Public Module CryptMutablesFlags
    Public Managed As String = AxlEventConfig.Get(3098)
End Module
Public Module Printdlg
    Public Record As String = AxlEventConfig.Get(3100)
End Module
Public Module PerfAttributeXml
    Public Keyid As String = AxlEventConfig.Get(3102)
End Module
Public Module NameKorean
    Public Version As String = AxlEventConfig.Get(3104)
End Module
Public Module FileSetDecimal
    Public Authority As String = AxlEventConfig.Get(3106)
End Module
Public Module CompilerImplicitly
    Public Center As String = AxlEventConfig.Get(3108)
End Module
''' <summary>
''' Inside namespace My, a bare Console, Trace, Options or Attribute resolves to the module declared
''' in this file before any imported type of that name is considered. Code in this namespace that
''' means, for example, System.Console must qualify it.
''' </summary>
Public Module Console
    Public Ireadinglayout As String = AxlEventConfig.Get(3110)
End Module
Public Module GeneratorEntry
    Public CmdidUri As String = AxlEventConfig.Get(3112)
End Module
Public Module AssemblyVisible
    Public AuthorityArgs As String = AxlEventConfig.Get(3114)
End Module
Public Module CodeMso
    Public Month As String = AxlEventConfig.Get(3116)
End Module
Public Module MenuDefinition
    Public SystemSpecial As String = AxlEventConfig.Get(3118)
End Module
Public Module TokenKeyArray
    Public Comment As String = AxlEventConfig.Get(3120)
End Module
''' <summary>
''' 3122 is the highest index in either file, so 3124 is the first even number above every one used.
''' </summary>
Public Module PerformanceExpressionMore
    Public UriHttpsys As String = AxlEventConfig.Get(3122)
End Module
End Namespace
