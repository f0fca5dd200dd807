''' <summary>
''' Home page of the scanning panel. Every option handler first calls TopMenu.StopScanning so the
''' highlight cannot move on while the chosen option is being handled. Handlers that only show a
''' message box resume scanning themselves. Handlers that open another form leave scanning stopped
''' here.
''' </summary>
Public Class MainForm

    'Construct the form
    Public Sub New()
        'Initialize components
        InitializeComponent()
        ' This must come after InitializeComponent, because the six SubMenu panels are only
        ' created there and would be passed as Nothing before it.
        TopMenu.Initialize(SubMenu1, SubMenu2, SubMenu3, SubMenu4, SubMenu5, SubMenu6)
    End Sub


    'Begin scanning and Timer that sets false calls 
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Begin scanning
        TopMenu.StartScanning()

        'Declare and assign the delay in minutes
        Dim delayMinutes = 0.03

        'Integrate declared and assigned variable into Interval property
        Timer1.Interval = delayMinutes * 60000

        'Start timer
        Timer1.Start()
    End Sub

    'Setting false incoming calls using Incoming form
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer fires about 1.8 seconds after load, since the Load handler sets Interval to
        ' 0.03 minutes × 60000 ms = 1800 ms.
        Dim incomingForm As New Incoming    'Use Incoming form to initialize false call script
        ' Show is not modal, so this returns at once and the main form keeps running while the
        ' call form is up.
        incomingForm.Show()
        ' Stopping here makes the simulated call happen once; without it a new Incoming form would
        ' open every 1800 ms.
        Timer1.Stop()                       'Stop timer
    End Sub

    'Navigating to building front door
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TopMenu.StopScanning()

        ' MsgBox is modal, so this line blocks until the user dismisses the box and scanning stays
        ' stopped for as long as it is shown.
        MsgBox("Navigating to: Building Front Door. Door will open automatically!", MsgBoxStyle.OkOnly, "Building front door")

        ' This runs only after the box is closed, so the highlight picks up again just once the
        ' message has been read.
        TopMenu.ResumeScanning()
    End Sub

    'Navigating to apartment front door
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TopMenu.StopScanning()

        MsgBox("Navigating to: Apartment Front Door. Door will open automatically!", MsgBoxStyle.OkOnly, "Apartment front door")

        TopMenu.ResumeScanning()
    End Sub

    'Navigating to washroom
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TopMenu.StopScanning()

        MsgBox("Navigating to: Washroom. Door will open automatically!", MsgBoxStyle.OkOnly, "Washroom door")

        TopMenu.ResumeScanning()
    End Sub

    'Navigating to bedroom
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TopMenu.StopScanning()

        MsgBox("Navigating to: Bedroom Door. Door will open automatically!", MsgBoxStyle.OkOnly, "Bedroom door")

        TopMenu.ResumeScanning()
    End Sub

    'Show Elevator form
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TopMenu.StopScanning()
        Elevator.Show()
    End Sub

    'Show Temperature form
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TopMenu.StopScanning()
        Temperature.Show()

    End Sub

    'Show Fan form
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TopMenu.StopScanning()
        Fan.Show()
    End Sub

    'Show Open/Close windows with Fan form
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TopMenu.StopScanning()
        ' Fan is a single default form instance reused for Windows, Blinds and Lights. It is
        ' relabelled after Show, and the starting status text matches the Button1 text.
        Fan.Show()
        Fan.Text = "Windows"                          'Title changes to windows and default status is closed.
        Fan.Label1.Text = "Windows Status:"           'Label changes to windows status
        Fan.Label2.Text = "Close"                     'Components must be accessed from original Fan class.
        Fan.Button1.Text = "Close"
        Fan.Button2.Text = "Open"
    End Sub

    'Show Open/Close blinds with Fan form
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TopMenu.StopScanning()
        ' This is the same Fan instance as the Windows and Fan options, so the texts set below
        ' replace whatever the last of those handlers wrote.
        Fan.Show()
        Fan.Text = "Blinds"                           'Title changes to blinds and default status is closed.
        Fan.Label1.Text = "Blinds Status:"            'Label changes to blinds status
        Fan.Label2.Text = "Close"                     'Components must be accessed from original Fan class.
        Fan.Button1.Text = "Close"
        Fan.Button2.Text = "Open"
    End Sub

    'Show On/Off Lights with Fan form
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TopMenu.StopScanning()
        ' The Lights option uses "Off"/"On" instead of "Close"/"Open", so Label2 starts as "Off"
        ' to match Button1.
        Fan.Show()
        Fan.Text = "Lights"                            'Title changes to lights and default status is off.
        Fan.Label1.Text = "Lights Status:"             'Label changes to light status.
        Fan.Label2.Text = "Off"                        'Buttons must be accessed from original Fan class.
        Fan.Button1.Text = "Off"
        Fan.Button2.Text = "On"
    End Sub

    'Future functionality - Display a message box to notify the user
    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        TopMenu.StopScanning()
        MsgBox("Future entertainment functionality will be available soon!", MsgBoxStyle.Information, "Entertainment")
        TopMenu.ResumeScanning()
    End Sub

    'Show Music form
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TopMenu.StopScanning()
        Music.Show()
    End Sub

    'Decrease scan rate
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        TopMenu.StopScanning()
        TopMenu.ScanningInterval = TopMenu.ScanningInterval + 500
        MsgBox("Scanning rate has been decreased!", MsgBoxStyle.OkOnly, "Scanning rate configuration")
        TopMenu.ResumeScanning()
    End Sub

    'Increase Scan Rate
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TopMenu.StopScanning()
        ' A Timer's interval must stay above zero, so the step stops at 500 ms.
        If TopMenu.ScanningInterval > 500 Then
            TopMenu.ScanningInterval = TopMenu.ScanningInterval - 500
        End If
        MsgBox("Scanning rate has been increased!", MsgBoxStyle.OkOnly, "Scanning rate configuration")
        TopMenu.ResumeScanning()
    End Sub

    'Future functionality - Display a message box to notify the user
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TopMenu.StopScanning()
        MsgBox("Movie functionality coming soon!", MsgBoxStyle.Information, "General")
        TopMenu.ResumeScanning()
    End Sub

    'Future functionality - Display a message box to notify the user
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        TopMenu.StopScanning()
        MsgBox("Configuration functionality coming soon!", MsgBoxStyle.Information, "General")
        TopMenu.ResumeScanning()
    End Sub

    'Future functionality - Display a message box to notify the user
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TopMenu.StopScanning()
        MsgBox("Dialing functionality coming soon!", MsgBoxStyle.Information, "General")
        TopMenu.ResumeScanning()
    End Sub

    'Show Radio form
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TopMenu.StopScanning()
        Radio.Show()
    End Sub

    'Show television form
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TopMenu.StopScanning()
        Television.Show()
    End Sub

    'Show Call 911 Form
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TopMenu.StopScanning()
        Calling.Show()
        ' The number is written after Show on the default Calling instance, so it replaces
        ' whatever Label2 held before.
        Calling.Label2.Text = "911"                'Components must be accessed from original Calling class
    End Sub

    'Show Favourites form
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TopMenu.StopScanning()
        Favourites.Show()
    End Sub

    'Show Address Book
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TopMenu.StopScanning()
        ' Favourites is reused as the address book. Only the window title differs, and it is set
        ' after Show on the same default instance.
        Favourites.Show()
        Favourites.Text = "Address Book"
    End Sub

    'Show Message Form
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TopMenu.StopScanning()
        Message.Show()
    End Sub

    'Show Phone Form
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TopMenu.StopScanning()
        Phone.Show()
    End Sub

End Class
