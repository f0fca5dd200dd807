''' <summary>
''' Contacts to call. MainForm shows this form as Favourites and, retitled, as the Address Book.
''' </summary>
Public Class Favourites
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)
    End Sub

    Private Sub Favourites_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    'Call the contact whose button was pressed
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        TopMenu1.StopScanning()
        Calling.Show()
        Calling.Label2.Text = CType(sender, Button).Text
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TopMenu1.StopScanning()
        Me.Close()
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub
End Class
