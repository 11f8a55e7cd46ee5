Namespace My
''' <summary>
''' This file is inside namespace My, so AxlEventConfig needs no My. prefix. It is the same table
''' that the Functions modules reach as My.AxlEventConfig. Each value is read once per process by
''' the module's initializer, before the field is first used.
''' </summary>
Public Module ServiceEvent
    ''' <summary>
    ''' Indexes here are even and are shared with no module in Functions.vb: 666 falls between that
    ''' file's 652 and 714. A repeated index would make two names return the same text. Like the
    ''' others, this field can be reassigned at run time, and every reader then sees the new text.
    ''' </summary>
    Public Complete As String = AxlEventConfig.Get(666)
End Module
Public Module SupportedStartup
    ''' <summary>
    ''' False, Lib, Default, Static, Typeof, Object and Class below are keywords, so they need
    ''' brackets to be used as field names.
    ''' </summary>
    Public [False] As String = AxlEventConfig.Get(668)
End Module
Public Module MissingNativePermission
    Public NameList As String = AxlEventConfig.Get(718)
End Module
Public Module SchemesDeflate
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
    Public Color As String = AxlEventConfig.Get(860)
End Module
Public Module TypeCounterSum
    ''' <summary>
    ''' A bare Element in this namespace names the module Element further down, so this field must
    ''' be reached as TypeCounterSum.Element.
    ''' </summary>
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
''' <summary>
''' Interface is a keyword, so the module needs brackets both here and wherever a reference starts
''' with it.
''' </summary>
Public Module [Interface]
    Public Calendars As String = AxlEventConfig.Get(1716)
End Module
''' <summary>
''' This module's name takes the bare Element in namespace My, so TypeCounterSum.Element must be
''' written in full.
''' </summary>
Public Module Element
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
    Public FindEscape As String = AxlEventConfig.Get(2442)
End Module
End Namespace
