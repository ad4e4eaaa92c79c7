' Provides a license whose key is the GUID of the type given to its constructor; after Dispose,
' reading the key throws ObjectDisposedException instead.
Imports System.ComponentModel

Friend Class RuntimeLicense
    Inherits License

    Dim ModuleType As Type = Nothing
    Private IsDisposed As Boolean = False

    Public Sub New(ByVal LocalType As Type)
        ModuleType = LocalType
    End Sub

    Public Overrides ReadOnly Property LicenseKey() As String
        Get
            If Not IsDisposed Then
                ' A Nothing type passed to the constructor makes this line throw
                ' NullReferenceException.
                Return ModuleType.GUID.ToString()
            Else
                Throw New ObjectDisposedException(ToString())
            End If
        End Get
    End Property

    Public Overrides Sub Dispose()
        Try
            IsDisposed = True
        Catch ex As Exception
            IsDisposed = False
        End Try
    End Sub
End Class
