Namespace My
    Public Module LongEvent
        Public DiskUsageWindow As My.CheckNews
        Public Pickup As UriSubcategory
        Public StorageWindow As My.StoreGridDeployment
        Public Column As ArgsType
        Public Connections As Boolean = False
        Public KeepCountEnabled As Boolean = False
        ''' <summary>
        ''' -10 means no keep-count has been chosen yet. Try skips all deletion while KeepCount
        ''' holds it.
        ''' </summary>
        Public KeepCount As Short = -10
        ''' <summary>
        ''' The regex is compiled once per process and shared by every caller.
        ''' </summary>
        Public Bkgd As New System.Text.RegularExpressions.Regex(TransformTypeCng.Body, System.Text.RegularExpressions.RegexOptions.IgnoreCase Or System.Text.RegularExpressions.RegexOptions.Compiled)
    End Module
End Namespace
