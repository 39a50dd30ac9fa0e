' Stand-in for ADO MD (ActiveX Data Objects Multidimensional), a Windows COM library: the catalog of
' the connected stand-in server, each *.cub file in its folder one cube, named by its file name.
Namespace ADOMD
    Public Class Catalog
        Public Property ActiveConnection As Object

        ' The server's cubes in order of name.
        Public ReadOnly Property CubeDefs As List(Of CubeDef)
            Get
                Return (From File In System.IO.Directory.GetFiles(CType(ActiveConnection, ADODB.Connection).Location, "*.cub")
                        Let Name = System.IO.Path.GetFileNameWithoutExtension(File)
                        Order By Name
                        Select New CubeDef With {.Name = Name}).ToList()
            End Get
        End Property
    End Class

    Public Class CubeDef
        Public Name As String
    End Class
End Namespace
