' Stand-in for the framework's System.Management (Windows Management Instrumentation, a host service
' that this machine does not have). Only the members the program calls; every query finds no objects.
Namespace System.Management
    Public Class ManagementObjectSearcher
        Implements IDisposable

        Public Sub New(ByVal scope As String, ByVal query As String)
        End Sub

        Public Sub New(ByVal query As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements Collections.IEnumerable, IDisposable

        Private ReadOnly Objects As New Collections.Generic.List(Of ManagementObject)

        Public ReadOnly Property Count As Integer
            Get
                Return Objects.Count
            End Get
        End Property

        Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return Objects.GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObject
        Implements IDisposable

        Private ReadOnly Properties As New Collections.Generic.Dictionary(Of String, Object)

        Default Public Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                Properties.TryGetValue(propertyName, value)
                Return value
            End Get
            Set(ByVal value As Object)
                Properties(propertyName) = value
            End Set
        End Property

        ' There is no management service to write the changed properties back to.
        Public Sub Put()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
