<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calling
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SubMenu1 = New Scanning.SubMenu()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TopMenu1 = New Scanning.TopMenu()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Calling:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 20)
        Me.Label2.Name = "Label2"
        '
        'SubMenu1
        '
        Me.SubMenu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu1.Controls.Add(Me.Button1)
        Me.SubMenu1.Location = New System.Drawing.Point(20, 60)
        Me.SubMenu1.Name = "SubMenu1"
        Me.SubMenu1.Size = New System.Drawing.Size(99, 37)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(11, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabStop = False
        Me.Button1.Text = "End call"
        '
        'TopMenu1
        '
        Me.TopMenu1.Location = New System.Drawing.Point(220, 60)
        Me.TopMenu1.Name = "TopMenu1"
        Me.TopMenu1.ScanningInterval = 1000
        Me.TopMenu1.Size = New System.Drawing.Size(36, 36)
        '
        'Calling
        '
        Me.ClientSize = New System.Drawing.Size(280, 115)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SubMenu1)
        Me.Controls.Add(Me.TopMenu1)
        Me.Name = "Calling"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calling"

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SubMenu1 As Scanning.SubMenu
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TopMenu1 As Scanning.TopMenu
End Class
