' Stand-in for the Office Web Components 11 PivotTable, an ActiveX control behind its AxImp wrapper,
' which does not run here: a plain control that shows the cube and the connection it is bound to.
Namespace AxMicrosoft.Office.Interop.Owc11
    Public Class AxPivotTable
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize

        Public Property ConnectionString As String
        Public Property DataMember As String
        Public Property DataSource As Object
        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnCreateControl()
            Text = DataMember + vbCrLf + ConnectionString
            MyBase.OnCreateControl()
        End Sub
    End Class
End Namespace
