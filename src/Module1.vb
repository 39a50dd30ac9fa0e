''' <summary>
''' Shows Form1 with its pivot table bound to the first cube of the OLAP source named by the first
''' argument, then waits until the form is hidden.
''' </summary>
Module Module1

    Sub Main(ByVal args() As String)
        ' GetUpperBound(0) is -1 for an empty array, so nothing runs without a location.
        If args.GetUpperBound(0) >= 0 Then

            Dim Connection As ADODB.Connection
            Dim Catalog As ADOMD.Catalog
            Dim Form As Form1
            Dim ConnectionString As String = "Provider=MSOLAP;Location=" + args(0)

            Connection = New ADODB.Connection
            Connection.Open(ConnectionString)
            Catalog = New ADOMD.Catalog
            Catalog.ActiveConnection = Connection
            If Catalog.CubeDefs.Count > 0 Then
                Form = New Form1
                Form.AxPivotTable1.ConnectionString = ConnectionString
                Form.AxPivotTable1.DataMember = Catalog.CubeDefs(0).Name
                Form.Show()
                ' Main has no message loop, so this pumps messages with DoEvents every 200 ms.
                While Form.Visible
                    System.Windows.Forms.Application.DoEvents()
                    System.Threading.Thread.Sleep(200)
                End While
            End If
            Connection.Close()
        End If

    End Sub

End Module
