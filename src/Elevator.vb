''' <summary>
''' The elevator: a floor button sends it to that floor, which Label2 shows.
''' </summary>
Public Class Elevator
    ''' <summary>
    ''' Two rows are scanned, SubMenu1 before SubMenu2; ResumeScanning indexes these rows, so each
    ''' form must register at least one before Load starts scanning.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)
    End Sub

    Private Sub Elevator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    ''' <summary>
    ''' All four floor buttons share this handler, and Label2 copies the pressed button's text, so
    ''' the test's Button3 shows "3".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        TopMenu1.StopScanning()
        Label2.Text = CType(sender, Button).Text
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TopMenu1.StopScanning()
        ' Closing first, then resuming the homepage, restarts its scanning at the row the Elevator
        ' was chosen from.
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
