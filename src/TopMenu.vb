''' <summary>
''' Drives single-switch scanning: the highlight steps over the sub-menus every ScanningInterval,
''' space enters the highlighted sub-menu, and space on a highlighted button clicks it. After one
''' pass over a sub-menu's buttons with no press, the highlight goes back to the sub-menus.
''' </summary>
Public Class TopMenu
    Inherits UserControl

    Private WithEvents ScanTimer As New Timer()
    Private menus() As SubMenu
    Private menuIndex As Integer
    Private buttons() As Button        'Buttons of the entered sub-menu, or Nothing at sub-menu level
    Private buttonIndex As Integer
    Private highlighted As Control

    Public Sub New()
        SetStyle(ControlStyles.Selectable, True)
    End Sub

    'Milliseconds the highlight stays on one item
    Public Property ScanningInterval As Integer
        Get
            Return ScanTimer.Interval
        End Get
        Set(value As Integer)
            ScanTimer.Interval = value
        End Set
    End Property

    'The sub-menus to scan, in order
    Public Sub Initialize(ParamArray menus() As SubMenu)
        Me.menus = menus
    End Sub

    Public Sub StartScanning()
        menuIndex = 0
        ResumeScanning()
    End Sub

    Public Sub StopScanning()
        ScanTimer.Stop()
    End Sub

    'Scanning goes on at the sub-menu level from the sub-menu last in use
    Public Sub ResumeScanning()
        buttons = Nothing
        Highlight(menus(menuIndex))
        ScanTimer.Stop()
        ScanTimer.Start()
        Focus()
    End Sub

    Private Sub ScanTimer_Tick(sender As Object, e As EventArgs) Handles ScanTimer.Tick
        If buttons Is Nothing Then
            menuIndex = (menuIndex + 1) Mod menus.Length
            Highlight(menus(menuIndex))
        ElseIf buttonIndex < buttons.Length - 1 Then
            buttonIndex += 1
            Highlight(buttons(buttonIndex))
        Else
            buttons = Nothing
            Highlight(menus(menuIndex))
        End If
    End Sub

    Private Sub TopMenu_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode <> Keys.Space Then Return
        If buttons Is Nothing Then
            buttons = menus(menuIndex).Controls.OfType(Of Button)().OrderBy(Function(b) b.TabIndex).ToArray()
            buttonIndex = 0
            Highlight(buttons(0))
            ScanTimer.Stop()
            ScanTimer.Start()
        Else
            buttons(buttonIndex).PerformClick()
        End If
    End Sub

    Private Sub Highlight(item As Control)
        If highlighted IsNot Nothing Then highlighted.ResetBackColor()
        highlighted = item
        item.BackColor = Color.Yellow
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then ScanTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
