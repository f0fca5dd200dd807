<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Phone
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SubMenu1 = New Scanning.SubMenu()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SubMenu2 = New Scanning.SubMenu()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SubMenu3 = New Scanning.SubMenu()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.SubMenu4 = New Scanning.SubMenu()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.SubMenu5 = New Scanning.SubMenu()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TopMenu1 = New Scanning.TopMenu()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        '
        'SubMenu1
        '
        Me.SubMenu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu1.Controls.Add(Me.Button1)
        Me.SubMenu1.Controls.Add(Me.Button2)
        Me.SubMenu1.Controls.Add(Me.Button3)
        Me.SubMenu1.Location = New System.Drawing.Point(20, 60)
        Me.SubMenu1.Name = "SubMenu1"
        Me.SubMenu1.Size = New System.Drawing.Size(259, 50)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "1"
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
        'SubMenu2
        '
        Me.SubMenu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu2.Controls.Add(Me.Button4)
        Me.SubMenu2.Controls.Add(Me.Button5)
        Me.SubMenu2.Controls.Add(Me.Button6)
        Me.SubMenu2.Location = New System.Drawing.Point(20, 120)
        Me.SubMenu2.Name = "SubMenu2"
        Me.SubMenu2.Size = New System.Drawing.Size(259, 50)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(91, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 1
        Me.Button5.TabStop = False
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(172, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 30)
        Me.Button6.TabIndex = 2
        Me.Button6.TabStop = False
        Me.Button6.Text = "6"
        '
        'SubMenu3
        '
        Me.SubMenu3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu3.Controls.Add(Me.Button7)
        Me.SubMenu3.Controls.Add(Me.Button8)
        Me.SubMenu3.Controls.Add(Me.Button9)
        Me.SubMenu3.Location = New System.Drawing.Point(20, 180)
        Me.SubMenu3.Name = "SubMenu3"
        Me.SubMenu3.Size = New System.Drawing.Size(259, 50)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 30)
        Me.Button7.TabIndex = 0
        Me.Button7.TabStop = False
        Me.Button7.Text = "7"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(91, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 30)
        Me.Button8.TabIndex = 1
        Me.Button8.TabStop = False
        Me.Button8.Text = "8"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(172, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 30)
        Me.Button9.TabIndex = 2
        Me.Button9.TabStop = False
        Me.Button9.Text = "9"
        '
        'SubMenu4
        '
        Me.SubMenu4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu4.Controls.Add(Me.Button10)
        Me.SubMenu4.Controls.Add(Me.Button11)
        Me.SubMenu4.Controls.Add(Me.Button12)
        Me.SubMenu4.Location = New System.Drawing.Point(20, 240)
        Me.SubMenu4.Name = "SubMenu4"
        Me.SubMenu4.Size = New System.Drawing.Size(259, 50)
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 30)
        Me.Button10.TabIndex = 0
        Me.Button10.TabStop = False
        Me.Button10.Text = "0"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(91, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 30)
        Me.Button11.TabIndex = 1
        Me.Button11.TabStop = False
        Me.Button11.Text = "Delete"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(172, 10)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 30)
        Me.Button12.TabIndex = 2
        Me.Button12.TabStop = False
        Me.Button12.Text = "Call"
        '
        'SubMenu5
        '
        Me.SubMenu5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SubMenu5.Controls.Add(Me.Button13)
        Me.SubMenu5.Location = New System.Drawing.Point(20, 300)
        Me.SubMenu5.Name = "SubMenu5"
        Me.SubMenu5.Size = New System.Drawing.Size(99, 37)
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(11, 7)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabStop = False
        Me.Button13.Text = "Go Back"
        '
        'TopMenu1
        '
        Me.TopMenu1.Location = New System.Drawing.Point(280, 300)
        Me.TopMenu1.Name = "TopMenu1"
        Me.TopMenu1.ScanningInterval = 1000
        Me.TopMenu1.Size = New System.Drawing.Size(36, 36)
        '
        'Phone
        '
        Me.ClientSize = New System.Drawing.Size(340, 355)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SubMenu1)
        Me.Controls.Add(Me.SubMenu2)
        Me.Controls.Add(Me.SubMenu3)
        Me.Controls.Add(Me.SubMenu4)
        Me.Controls.Add(Me.SubMenu5)
        Me.Controls.Add(Me.TopMenu1)
        Me.Name = "Phone"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Phone"

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SubMenu1 As Scanning.SubMenu
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SubMenu2 As Scanning.SubMenu
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents SubMenu3 As Scanning.SubMenu
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents SubMenu4 As Scanning.SubMenu
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents SubMenu5 As Scanning.SubMenu
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TopMenu1 As Scanning.TopMenu
End Class
