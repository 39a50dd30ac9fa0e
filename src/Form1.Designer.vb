Option Strict On
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AxPivotTable1 As AxMicrosoft.Office.Interop.Owc11.AxPivotTable
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.AxPivotTable1 = New AxMicrosoft.Office.Interop.Owc11.AxPivotTable
        CType(Me.AxPivotTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxPivotTable1
        '
        Me.AxPivotTable1.DataSource = Nothing
        Me.AxPivotTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxPivotTable1.Enabled = True
        Me.AxPivotTable1.Location = New System.Drawing.Point(0, 0)
        Me.AxPivotTable1.Name = "AxPivotTable1"
        Me.AxPivotTable1.OcxState = CType(resources.GetObject("AxPivotTable1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPivotTable1.Size = New System.Drawing.Size(504, 273)
        Me.AxPivotTable1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(504, 273)
        Me.Controls.Add(Me.AxPivotTable1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.AxPivotTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
