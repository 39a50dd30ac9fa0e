' Stand-in for ADO (ActiveX Data Objects), a Windows COM library, and for the MSOLAP provider's
' Analysis Services server: the server at a Location is a folder on this machine.
Namespace ADODB
    Public Class Connection
        Friend Location As String

        Public Sub Open(ByVal ConnectionString As String)
            Dim Builder As New System.Data.Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Location = CStr(Builder("Location"))
            If Not System.IO.Directory.Exists(Location) Then
                Throw New System.Runtime.InteropServices.COMException("Cannot connect to the server at " + Location)
            End If
        End Sub

        Public Sub Close()
            Location = Nothing
        End Sub
    End Class
End Namespace
