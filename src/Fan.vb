''' <summary>
''' Fan status. MainForm reuses this form for Windows, Blinds and Lights by relabelling it.
''' </summary>
Public Class Fan
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)
    End Sub

    Private Sub Fan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    'The status reads the text of the button pressed, so it follows MainForm's relabelling
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click
        TopMenu1.StopScanning()
        Label2.Text = CType(sender, Button).Text
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
