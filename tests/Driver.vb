Imports System.Reflection

''' <summary>
''' Drives the program's own forms as the person at the switch would, from the homepage.
''' </summary>
Public MustInherit Class Driver
    Implements IDisposable

    'The homepage, as the application framework opens it, stepping every 100 ms to keep the tests short
    Protected Function OpenHomepage() As MainForm
        Dim home = Global.Scanning.My.MyProject.Forms.MainForm
        home.TopMenu.ScanningInterval = 100
        home.Show()
        Pump(20)
        Return home
    End Function

    Protected Shared Sub Pump(milliseconds As Integer)
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While clock.ElapsedMilliseconds < milliseconds
    End Sub

    'The highlighted sub-menu or button
    Protected Shared Function Lit(parent As Control) As Control
        For Each c As Control In parent.Controls
            If c.BackColor = Color.Yellow Then Return c
            Dim inner = Lit(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    'Waits for the highlight to move and returns where it went
    Protected Shared Function NextLit(form As Form) As Control
        Dim before = Lit(form)
        WaitUntil(Function() Lit(form) IsNot before, "the highlight never moved from " & before.Name)
        Return Lit(form)
    End Function

    'The space bar, released on the form's TopMenu
    Protected Shared Sub PressSpace(menu As TopMenu)
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu, {New KeyEventArgs(Keys.Space)})
    End Sub

    'Waits for the button's row to be highlighted, presses space, waits for the button, presses space
    Protected Shared Sub Choose(button As Button)
        Dim form = button.FindForm()
        Dim menu = form.Controls.OfType(Of TopMenu)().Single()
        WaitUntil(Function() Lit(form) Is button.Parent, "never highlighted: " & button.Parent.Name)
        PressSpace(menu)
        WaitUntil(Function() Lit(form) Is button, "never highlighted: " & button.Name)
        PressSpace(menu)
    End Sub

    Private Shared Sub WaitUntil(done As Func(Of Boolean), failure As String)
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do Until done()
            Assert.True(clock.ElapsedMilliseconds < 10000, failure)
            Pump(5)
        Loop
    End Sub

    'Runs an action that shows a message box; returns the box's title and text, and presses OK
    Protected Shared Function ReadMessageBox(action As Action) As String
        Dim seen As String = Nothing
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Return
                watch.Stop()
                seen = box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.Close()
            End Sub
        watch.Start()
        action()
        watch.Dispose()
        Return seen
    End Function

    'The open form of type T, or Nothing; it steps every 100 ms too
    Protected Shared Function Opened(Of T As Form)() As T
        Dim form = Application.OpenForms.OfType(Of T)().SingleOrDefault()
        If form IsNot Nothing Then form.Controls.OfType(Of TopMenu)().Single().ScanningInterval = 100
        Return form
    End Function

    'A form the homepage opened leaves its scanning stopped
    Protected Shared Sub AssertStopped(home As MainForm)
        Dim before = Lit(home)
        Pump(300)
        Assert.Same(before, Lit(home))
    End Sub

    'Back on the homepage, scanning goes on from the row in use
    Protected Shared Sub AssertResumed(home As MainForm, row As SubMenu)
        Assert.Same(row, Lit(home))
        Assert.NotSame(row, NextLit(home))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
