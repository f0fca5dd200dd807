''' <summary>
''' The simulated incoming call that MainForm's timer opens once. The homepage keeps scanning
''' while it is up.
''' </summary>
Public Class Incoming
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1)
    End Sub

    Private Sub Incoming_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    'Answer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TopMenu1.StopScanning()
        Calling.Show()
        Calling.Label2.Text = Label2.Text
        Me.Close()
    End Sub

    'Decline
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TopMenu1.StopScanning()
        Me.Close()
    End Sub
End Class
