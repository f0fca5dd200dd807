''' <summary>
''' A call in progress. Label2 holds the number or name being called, set by whoever shows the form.
''' </summary>
Public Class Calling
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1)
    End Sub

    Private Sub Calling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    'End call
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
