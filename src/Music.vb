''' <summary>
''' Runs a music screen in which buttons play one of two embedded songs in the background, stop
''' playback, step a track bar up or down, or close the form. Each button handler stops TopMenu1's
''' scanning before it acts and resumes it afterwards, and Load starts the scanning. Closing the
''' form passes scanning back to the main form's menu.
''' </summary>
Public Class Music
    Public Sub New()
        InitializeComponent()
        TopMenu1.Initialize(SubMenu1, SubMenu2)

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        TopMenu1.StopScanning()
        Label1.Text = ("Currently playing: Hello")

        ' Background mode returns at once, and a new Play replaces any sound already playing.
        My.Computer.Audio.Play(My.Resources.song,
AudioPlayMode.Background)
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TopMenu1.StopScanning()
        Label1.Text = ("Paused")
        ' Stop ends playback, so the next Play starts the song from the beginning.
        My.Computer.Audio.Stop()
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Music_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMenu1.StartScanning()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TopMenu1.StopScanning()
        ' The guard keeps Value within range; at Maximum the click changes nothing.
        If TrackBar1.Value < TrackBar1.Maximum Then
            TrackBar1.Value = TrackBar1.Value + 1
        End If
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TopMenu1.StopScanning()
        If TrackBar1.Value > TrackBar1.Minimum Then
            TrackBar1.Value = TrackBar1.Value - 1
        End If
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TopMenu1.StopScanning()
        Me.Close()
        ' This form's scanning stays stopped because the form is closing.
        My.Forms.MainForm.TopMenu.ResumeScanning()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TopMenu1.StopScanning()
        Label1.Text = ("Currently playing: Hotline Bling")

        My.Computer.Audio.Play(My.Resources.hotline_bling,
AudioPlayMode.Background)
        TopMenu1.ResumeScanning()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        TopMenu1.StopScanning()
        Label1.Text = ("Currently playing: Hello")

        My.Computer.Audio.Play(My.Resources.song,
AudioPlayMode.Background)
        TopMenu1.ResumeScanning()
    End Sub
End Class
