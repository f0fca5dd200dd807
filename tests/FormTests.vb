''' <summary>
''' Each form the homepage opens, chosen by scanning as a person would. Every one leaves the
''' homepage's scanning stopped, and its Go Back (or End call) resumes it.
''' </summary>
Public Class FormTests
    Inherits Driver

    ''' <summary>
    ''' OpenHomepage already waited 20 ms, so the form is checked at about 1.5 s (absent) and again
    ''' at about 2.2 s (present). Two seconds later there is still exactly one Incoming form.
    ''' </summary>
    <Fact>
    Public Sub IncomingCallOpensOnceAfterAboutTwoSecondsAndDeclineClosesIt()
        Dim home = OpenHomepage()
        Pump(1500)
        Assert.Null(Opened(Of Incoming)())
        Pump(700)
        Dim incoming = Opened(Of Incoming)()
        Assert.Equal("Incoming call", incoming.Text)
        Pump(2000)
        Assert.Single(Application.OpenForms.OfType(Of Incoming)())
        ' Incoming never stops the homepage's timer, so the homepage highlight keeps moving while
        ' the call is up.
        Assert.NotSame(Lit(home), NextLit(home))
        ' Decline only closes Incoming, so no Calling form appears.
        Choose(incoming.Button2)
        Assert.Null(Opened(Of Incoming)())
        Assert.Null(Opened(Of Calling)())
    End Sub

    <Fact>
    Public Sub AnsweringTheIncomingCallCallsTheCallerAndEndCallReturnsHome()
        Dim home = OpenHomepage()
        ' About two seconds after the homepage shows, the Incoming form is expected to be open.
        Pump(2000)
        Choose(Opened(Of Incoming)().Button1)
        Assert.Null(Opened(Of Incoming)())
        Dim calling = Opened(Of Calling)()
        ' Answer copies Incoming's Label2 into Calling, so the caller shown there is "Mom".
        Assert.Equal("Mom", calling.Label2.Text)
        Choose(calling.Button1)
        Assert.Null(Opened(Of Calling)())
        Assert.NotSame(Lit(home), NextLit(home))
    End Sub

    <Fact>
    Public Sub Call911ShowsCallingAndEndCallReturnsHome()
        Dim home = OpenHomepage()
        ' Choose waits for SubMenu4 to light, presses space to enter it, waits for Button15, then
        ' presses space again to click it.
        Choose(home.Button15)
        Dim calling = Opened(Of Calling)()
        Assert.Equal("911", calling.Label2.Text)
        ' Over 300 ms the homepage, stepping every 100 ms, would have moved about three times if
        ' it were still scanning.
        AssertStopped(home)
        Choose(calling.Button1)
        Assert.Null(Opened(Of Calling)())
        ' ResumeScanning keeps menuIndex, so after End call the homepage lights SubMenu4, the row
        ' 911 was chosen from.
        AssertResumed(home, home.SubMenu4)
    End Sub

    <Fact>
    Public Sub ElevatorGoesToTheChosenFloor()
        Dim home = OpenHomepage()
        Choose(home.Button2)
        Dim elevator = Opened(Of Elevator)()
        Assert.Equal("Lobby", elevator.Label2.Text)
        AssertStopped(home)
        Choose(elevator.Button3)
        Assert.Equal("3", elevator.Label2.Text)
        Choose(elevator.Button5)
        Assert.Null(Opened(Of Elevator)())
        AssertResumed(home, home.SubMenu1)
    End Sub

    <Fact>
    Public Sub TemperatureGoesUpAndDownADegreeAPress()
        Dim home = OpenHomepage()
        Choose(home.Button6)
        Dim temperature = Opened(Of Temperature)()
        AssertStopped(home)
        ' Label2 starts at 21: Button2 twice gives 23, then Button1 once gives 22.
        Choose(temperature.Button2)
        Choose(temperature.Button2)
        Assert.Equal("23", temperature.Label2.Text)
        Choose(temperature.Button1)
        Assert.Equal("22", temperature.Label2.Text)
        Choose(temperature.Button3)
        Assert.Null(Opened(Of Temperature)())
        AssertResumed(home, home.SubMenu2)
    End Sub

    <Fact>
    Public Sub FanShowsItsStatusAndIsRelabelledForWindowsBlindsAndLights()
        Dim home = OpenHomepage()
        Choose(home.Button7)
        Dim fan = Opened(Of Fan)()
        ' These are the Fan form's own texts before any relabelling.
        Assert.Equal({"Fan", "Fan Status:", "Off"}, {fan.Text, fan.Label1.Text, fan.Label2.Text})
        AssertStopped(home)
        Choose(fan.Button2)
        Assert.Equal("On", fan.Label2.Text)
        Choose(fan.Button1)
        Assert.Equal("Off", fan.Label2.Text)
        Choose(fan.Button3)
        Assert.Null(Opened(Of Fan)())
        AssertResumed(home, home.SubMenu2)

        ' Each tuple holds the homepage button, the title used for the form and its "Status:"
        ' label, the starting status, and Button2's text. Each pass starts from the homepage, so
        ' it relies on Button3 having resumed homepage scanning.
        For Each item In {(home.Button8, "Windows", "Close", "Open"), (home.Button9, "Blinds", "Close", "Open"), (home.Button10, "Lights", "Off", "On")}
            Choose(item.Item1)
            fan = Opened(Of Fan)()
            Assert.Equal({item.Item2, item.Item2 & " Status:", item.Item3}, {fan.Text, fan.Label1.Text, fan.Label2.Text})
            Choose(fan.Button2)
            Assert.Equal(item.Item4, fan.Label2.Text)
            Choose(fan.Button3)
        Next
    End Sub

    <Fact>
    Public Sub MusicPlaysChangesSongPausesAndKeepsTheVolumeInRange()
        Dim home = OpenHomepage()
        ' The path is taken relative to the working directory. Deleting the file first means any
        ' bytes found later were written during this run.
        Dim sound = IO.Path.GetFullPath("scanning-sound.raw")
        IO.File.Delete(sound)
        Choose(home.Button11)
        Dim music = Opened(Of Music)()
        AssertStopped(home)
        Choose(music.Button2)
        Assert.Equal("Currently playing: Hello", music.Label1.Text)
        Pump(500)
        Assert.True(New IO.FileInfo(sound).Length > 0, "nothing was played into " & sound)
        ' The first 800 bytes of Hello's output are kept so the next song's output can be shown to
        ' differ.
        Dim hello = IO.File.ReadAllBytes(sound).Take(800).ToArray()
        Choose(music.Button7)
        Assert.Equal("Currently playing: Hotline Bling", music.Label1.Text)
        Pump(500)
        Assert.NotEqual(hello, IO.File.ReadAllBytes(sound).Take(800).ToArray())
        Choose(music.Button6)
        Assert.Equal("Currently playing: Hello", music.Label1.Text)
        Choose(music.Button3)
        Assert.Equal("Paused", music.Label1.Text)
        ' Starting one step from each end, two presses must stop at the bound: 1 goes to 0 and
        ' stays there, and 9 goes to 10 and stays there.
        music.TrackBar1.Value = 1
        Choose(music.Button1)
        Choose(music.Button1)
        Assert.Equal(0, music.TrackBar1.Value)
        music.TrackBar1.Value = 9
        Choose(music.Button4)
        Choose(music.Button4)
        Assert.Equal(10, music.TrackBar1.Value)
        Choose(music.Button5)
        Assert.Null(Opened(Of Music)())
        AssertResumed(home, home.SubMenu3)
    End Sub

    <Fact>
    Public Sub RadioPlaysTheChosenStationAndTurnsOff()
        Dim home = OpenHomepage()
        Choose(home.Button12)
        Dim radio = Opened(Of Radio)()
        AssertStopped(home)
        Choose(radio.Button2)
        Assert.Equal(radio.Button2.Text, radio.Label2.Text)
        Choose(radio.Button4)
        Assert.Equal("Off", radio.Label2.Text)
        Choose(radio.Button5)
        Assert.Null(Opened(Of Radio)())
        AssertResumed(home, home.SubMenu3)
    End Sub

    <Fact>
    Public Sub TelevisionShowsTheChosenChannelAndTurnsOff()
        Dim home = OpenHomepage()
        Choose(home.Button13)
        Dim tv = Opened(Of Television)()
        Assert.Equal("TV", tv.Text)
        AssertStopped(home)
        Choose(tv.Button3)
        Assert.Equal(tv.Button3.Text, tv.Label2.Text)
        Choose(tv.Button4)
        Assert.Equal("Off", tv.Label2.Text)
        Choose(tv.Button5)
        Assert.Null(Opened(Of Television)())
        AssertResumed(home, home.SubMenu3)
    End Sub

    <Fact>
    Public Sub FavouritesAndAddressBookCallTheChosenContact()
        Dim home = OpenHomepage()
        Choose(home.Button16)
        Dim favourites = Opened(Of Favourites)()
        Assert.Equal("Favourites", favourites.Text)
        AssertStopped(home)
        ' Favourites closes itself and opens Calling with the pressed button's text, "Dad" for
        ' Button2.
        Choose(favourites.Button2)
        Assert.Null(Opened(Of Favourites)())
        Dim calling = Opened(Of Calling)()
        Assert.Equal("Dad", calling.Label2.Text)
        Choose(calling.Button1)
        AssertResumed(home, home.SubMenu4)

        ' Button17 opens the same Favourites class, retitled "Address Book" by the homepage.
        Choose(home.Button17)
        Dim book = Opened(Of Favourites)()
        Assert.Equal("Address Book", book.Text)
        Choose(book.Button5)
        Assert.Null(Opened(Of Favourites)())
        AssertResumed(home, home.SubMenu4)
    End Sub

    <Fact>
    Public Sub TextSendsTheChosenMessage()
        Dim home = OpenHomepage()
        Choose(home.Button14)
        Dim message = Opened(Of Message)()
        AssertStopped(home)
        ' ReadMessageBox returns the box's title and text, joined by a colon. After OK, Message
        ' resumes its own scanning on SubMenu1, the row holding Button3.
        Assert.Equal("Message: Message sent: I need help", ReadMessageBox(Sub() Choose(message.Button3)))
        Assert.Same(message.SubMenu1, Lit(message))
        Assert.NotSame(message.SubMenu1, NextLit(message))
        Choose(message.Button5)
        Assert.Null(Opened(Of Message)())
        AssertResumed(home, home.SubMenu4)
    End Sub

    <Fact>
    Public Sub PhoneDialsDeletesAndCallsTheNumber()
        Dim home = OpenHomepage()
        Choose(home.Button18)
        Dim phone = Opened(Of Phone)()
        AssertStopped(home)
        ' Three digits, then Delete, then one more digit. Delete drops the third digit, so the
        ' label ends as 614.
        For Each key In {phone.Button6, phone.Button1, phone.Button3, phone.Button11, phone.Button4}
            Choose(key)
        Next
        Assert.Equal("614", phone.Label1.Text)
        ' Call opens Calling with the dialled number and closes Phone. The homepage's scanning is
        ' not resumed here.
        Choose(phone.Button12)
        Assert.Null(Opened(Of Phone)())
        Assert.Equal("614", Opened(Of Calling)().Label2.Text)
    End Sub

    <Fact>
    Public Sub PhoneWithNoNumberDeletesNothingAndCallsNobody()
        Dim home = OpenHomepage()
        Choose(home.Button18)
        Dim phone = Opened(Of Phone)()
        ' The Length > 0 guard makes Delete on an empty number do nothing.
        Choose(phone.Button11)
        Assert.Equal("", phone.Label1.Text)
        ' With nothing dialled, Call only resumes Phone's scanning. It lights SubMenu4, the row
        ' holding Call, and opens no Calling form.
        Choose(phone.Button12)
        Assert.Null(Opened(Of Calling)())
        Assert.Same(phone.SubMenu4, Lit(phone))
        Choose(phone.Button13)
        Assert.Null(Opened(Of Phone)())
        AssertResumed(home, home.SubMenu4)
    End Sub
End Class
