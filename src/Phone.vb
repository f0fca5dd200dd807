''' <summary>
''' A keypad: Label1 shows the number dialled so far, and Call rings it through the Calling form.
''' </summary>
Public Class Phone
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2, SubMenu3, SubMenu4, SubMenu5)
    End Sub

    Private Sub Phone_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    'A digit adds itself to the number
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click
        TopMenu1.StopScanning()
        Label1.Text = Label1.Text & CType(sender, Button).Text
        TopMenu1.ResumeScanning()
    End Sub

    'Delete takes the last digit off
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        TopMenu1.StopScanning()
        If Label1.Text.Length > 0 Then
            Label1.Text = Label1.Text.Substring(0, Label1.Text.Length - 1)
        End If
        TopMenu1.ResumeScanning()
    End Sub

    'Call the number; with no number dialled there is nobody to call
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        TopMenu1.StopScanning()
        If Label1.Text.Length = 0 Then
            TopMenu1.ResumeScanning()
            Return
        End If
        Calling.Show()
        Calling.Label2.Text = Label1.Text
        Me.Close()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
