''' <summary>
''' The radio: a station button, or Off, shows in Label2 as what is playing.
''' </summary>
Public Class Radio
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)
    End Sub

    Private Sub Radio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        TopMenu1.StopScanning()
        Label2.Text = CType(sender, Button).Text
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
