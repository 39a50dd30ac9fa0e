Public Class Module1Tests

    ' A folder of this machine that the stand-in server serves, with one empty *.cub file a cube.
    Private Shared Function Server(ByVal ParamArray Cubes() As String) As String
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each Cube As String In Cubes
            File.WriteAllText(Path.Combine(Folder, Cube + ".cub"), "")
        Next
        Return Folder
    End Function

    ' Runs Main as the program does, closing the form it shows; gives that form, or Nothing.
    Private Shared Function Run(ByVal ParamArray Args() As String) As Form1
        Dim Shown As Form1 = Nothing
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    Shown = CType(Application.OpenForms(0), Form1)
                                    Shown.Close()
                                End Sub
        Closer.Start()
        Module1.Main(Args)
        Closer.Dispose()
        Return Shown
    End Function

    <Fact>
    Public Sub ShowsTheFirstCubeOnTheConnection()
        Dim Location As String = Server("Sales", "Budget")
        Dim Shown As Form1 = Run(Location)
        Assert.Equal("Budget", Shown.AxPivotTable1.DataMember)
        Assert.Equal("Provider=MSOLAP;Location=" + Location, Shown.AxPivotTable1.ConnectionString)
    End Sub

    <Fact>
    Public Sub EndsWithoutAWindowWithNoArgumentOrNoCubes()
        Assert.Null(Run())
        Assert.Null(Run(Server()))
    End Sub

End Class
