''' <summary>
''' The room temperature in degrees Celsius, shown in Label2, one degree a press.
''' </summary>
Public Class Temperature
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)
    End Sub

    Private Sub Temperature_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    'Cooler
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TopMenu1.StopScanning()
        ' CInt reads Label2's text as a whole number, and the integer result is turned back into
        ' text. The tests start at 21: two Warmer presses give 23, then one Cooler gives 22.
        Label2.Text = CInt(Label2.Text) - 1
        TopMenu1.ResumeScanning()
    End Sub

    'Warmer
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TopMenu1.StopScanning()
        Label2.Text = CInt(Label2.Text) + 1
        TopMenu1.ResumeScanning()
    End Sub

    ''' <summary>
    ''' Go Back stops this form's scanning before closing, so its timer cannot tick on a closed
    ''' form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
