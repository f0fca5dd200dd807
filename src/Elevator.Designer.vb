<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Elevator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SubMenu1 = New Scanning.SubMenu()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SubMenu2 = New Scanning.SubMenu()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TopMenu1 = New Scanning.TopMenu()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Current floor:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Lobby"
        '
        'SubMenu1
        '
        Me.SubMenu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu1.Controls.Add(Me.Button1)
        Me.SubMenu1.Controls.Add(Me.Button2)
        Me.SubMenu1.Controls.Add(Me.Button3)
        Me.SubMenu1.Controls.Add(Me.Button4)
        Me.SubMenu1.Location = New System.Drawing.Point(20, 60)
        Me.SubMenu1.Name = "SubMenu1"
        Me.SubMenu1.Size = New System.Drawing.Size(340, 50)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "Lobby"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(91, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.Text = "2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(172, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.TabStop = False
        Me.Button3.Text = "3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(253, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 3
        Me.Button4.TabStop = False
        Me.Button4.Text = "4"
        '
        'SubMenu2
        '
        Me.SubMenu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu2.Controls.Add(Me.Button5)
        Me.SubMenu2.Location = New System.Drawing.Point(20, 120)
        Me.SubMenu2.Name = "SubMenu2"
        Me.SubMenu2.Size = New System.Drawing.Size(99, 37)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(11, 7)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabStop = False
        Me.Button5.Text = "Go Back"
        '
        'TopMenu1
        '
        Me.TopMenu1.Location = New System.Drawing.Point(322, 120)
        Me.TopMenu1.Name = "TopMenu1"
        Me.TopMenu1.ScanningInterval = 1000
        Me.TopMenu1.Size = New System.Drawing.Size(36, 36)
        '
        'Elevator
        '
        Me.ClientSize = New System.Drawing.Size(382, 175)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SubMenu1)
        Me.Controls.Add(Me.SubMenu2)
        Me.Controls.Add(Me.TopMenu1)
        Me.Name = "Elevator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elevator"

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SubMenu1 As Scanning.SubMenu
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SubMenu2 As Scanning.SubMenu
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TopMenu1 As Scanning.TopMenu
End Class
