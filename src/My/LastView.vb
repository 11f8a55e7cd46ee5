Namespace My
    ''' <summary>
    ''' LastView holds one volume's space figures. Nothing here checks that used or allocated space
    ''' stays within MaxSpace.
    ''' </summary>
    Public Class LastView
        Public Volume As String
        Public DiffVolume As String
        Public MaxSpace As Long
        Public UsedSpace As Long
        Public AllocatedSpace As Long
    End Class
End Namespace
