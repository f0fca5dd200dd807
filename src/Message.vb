''' <summary>
''' Preset text messages: pressing one sends it and says so in a message box.
''' </summary>
Public Class Message
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)
    End Sub

    Private Sub Message_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        TopMenu1.StopScanning()
        MsgBox("Message sent: " & CType(sender, Button).Text, MsgBoxStyle.OkOnly, "Message")
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
