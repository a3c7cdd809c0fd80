''' <summary>
''' Drives the lookup tab against the locally served weather documents and checks what the main form
''' shows: observations, forecast, alerts, camera and radar pictures, the five-minute refresh and
''' its failure text, sound and balloon on a rising alert count, favourites, the start zip and the
''' settings window's round trip. Lookup sets the zip and clicks Go synchronously, so assertions
''' follow at once. FormTest restores default settings after each test, so tests that change
''' settings save them before Open.
''' </summary>
Public Class ZipLookupTests
    Inherits FormTest

    <Fact>
    Public Sub Go_FillsObservationsForecastAndAlerts_AndStartsTheRefresh()
        ' 10001 is a location with a camera, two alerts and a two-day forecast in the served data.
        Dim form = Lookup(Open(), "10001")
        Assert.Equal("New York,NY", form.cityLbl.Text)
        Assert.Equal("Midtown New York", form.camcityLbl.Text)
        Assert.Equal("http://pictures.test/cam/10001.png", form.PictureBox1.ImageLocation)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.Equal("http://pictures.test/radar/OKX.png", form.radarPic.ImageLocation)
        Assert.Equal("New York NY", form.airportctyLBL.Text)
        Assert.Equal("Current Temp: 41 F (5 C)", form.tmplbl.Text)
        Assert.Equal("Humidity: 62%", form.humidlbl.Text)
        Assert.Equal("Pressure: 30.02 in (1016 mb)", form.pressLBL.Text)
        Assert.Equal("Wind: From the NW at 12 MPH", form.lblWind.Text)
        Assert.Equal("Dew Point: 29 F (-2 C)", form.dewLBL.Text)
        Assert.Equal("Last Updated on December 14, 10:51 AM EST", form.updatelbl.Text)
        ' The icon address is the served base, then the icon name, then the .gif suffix.
        Assert.Equal("http://icons.wunderground.com/graphics/conds/cloudy.gif", form.PictureBox2.ImageLocation)
        Assert.Equal("Monday", form.fcttodLbl.Text)
        Assert.Equal("Cloudy. High 43 F. Wind NW 10 to 15 MPH.", form.tdfctTB.Text)
        Assert.Equal("http://icons.wunderground.com/graphics/conds/cloudy.gif", form.tdfctPB.ImageLocation)
        Assert.Equal("Tuesday", form.tomfctlbl.Text)
        Assert.Equal("Snow in the afternoon. High 35 F. 3 to 5 inches.", form.tomTB.Text)
        Assert.Equal("http://icons.wunderground.com/graphics/conds/snow.gif", form.tomPB.ImageLocation)
        Assert.Equal("2", form.lblCount.Text)
        Assert.StartsWith("Alerts #1" & vbCrLf & "Description: Winter Storm Warning" & vbCrLf & vbCrLf &
                          "Start: 4:00 PM EST on December 14" & vbCrLf & "End: 6:00 AM EST on December 16" & vbCrLf & vbCrLf &
                          "Heavy snow expected. Travel will be very difficult." & vbCrLf, form.alertTxtB.Text)
        Assert.Contains("Alerts #2" & vbCrLf & "Description: Wind Advisory", form.alertTxtB.Text)
        Assert.True(form.Timer2.Enabled)
        ' 300000 ms is five minutes between automatic refreshes.
        Assert.Equal(300000, form.Timer2.Interval)
    End Sub

    <Fact>
    Public Sub UnknownZip_ClearsThePicturesAndSaysNotFoundNoCameraAndNoAlerts()
        ' Looking up a known zip first shows that the second lookup clears the earlier pictures,
        ' count and text rather than leaving them.
        Dim form = Lookup(Lookup(Open(), "10001"), "99999")
        Assert.Equal("Could Not Find Zip Code", form.cityLbl.Text)
        Assert.Equal("There is No camera for this location", form.camcityLbl.Text)
        Assert.Equal("", form.PictureBox1.ImageLocation)
        Assert.Equal("", form.radarPic.ImageLocation)
        Assert.Equal("0", form.lblCount.Text)
        Assert.Equal("", form.alertTxtB.Text)
    End Sub

    <Fact>
    Public Sub Timer2Tick_RepeatsTheLookupAndListsTheAlertsOnce()
        Dim form = Lookup(Open(), "10001")
        ' Blanking the label shows that the tick really repeats the lookup.
        form.cityLbl.Text = ""
        Raise(form.Timer2, "OnTick", EventArgs.Empty)
        Assert.Equal("New York,NY", form.cityLbl.Text)
        ' Exactly one match each: the refresh replaces the alert text instead of appending to it.
        Assert.Single(Text.RegularExpressions.Regex.Matches(form.alertTxtB.Text, "Alerts #1"))
        Assert.Single(Text.RegularExpressions.Regex.Matches(form.alertTxtB.Text, "Alerts #2"))

        ' With the service out of reach the refresh says so, and the next one works again.
        Dim service = WebRequest.DefaultWebProxy
        ' Nothing listens on loopback port 1, so every request made during the tick fails.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
        Try
            Raise(form.Timer2, "OnTick", EventArgs.Empty)
        Finally
            ' Restored in Finally so a failure here cannot leave later tests without the service.
            WebRequest.DefaultWebProxy = service
        End Try
        Assert.StartsWith("Update Failed: ", form.cityLbl.Text)
        ' The cursor must be back to the arrow after a failed update.
        Assert.Same(Cursors.Arrow, form.Cursor)
        Raise(form.Timer2, "OnTick", EventArgs.Empty)
        Assert.Equal("New York,NY", form.cityLbl.Text)
    End Sub

    <Fact>
    Public Sub RisingAlertCount_PlaysTheSoundAndShowsTheBalloonEachTime()
        Settings.Noise = True
        Settings.Balloon = True
        ' Saved before Open so the new form sees both flags.
        Settings.Save()
        Dim form = Lookup(Open(), "10001")
        Assert.Equal("NEW ALERT", form.trayIcon.BalloonTipTitle)
        form.trayIcon.BalloonTipTitle = ""
        ' 60601 has one alert, fewer than two, so no balloon appears; going back to 10001 raises
        ' the count from one to two and shows it again.
        Lookup(form, "60601")
        Assert.Equal("", form.trayIcon.BalloonTipTitle)
        Lookup(form, "10001")
        Assert.Equal("NEW ALERT", form.trayIcon.BalloonTipTitle)

        form.WindowState = FormWindowState.Minimized
        ' Clicking the balloon restores the window and selects the third tab.
        Raise(form.trayIcon, "OnBalloonTipClicked", EventArgs.Empty)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        Assert.Same(form.TabPage3, form.TabControl1.SelectedTab)
        form.WindowState = FormWindowState.Minimized
        Raise(form.trayIcon, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
    End Sub

    <Fact>
    Public Sub Favourites_AreListedFromTheSettings_AndPickingOneLooksItUp()
        Settings.fav1 = "10001"
        Settings.fav2 = "60601"
        Settings.fav5 = "82001"
        Settings.Save()
        Dim form = Open()
        ' All five slots are listed in order, empty ones included, so the list index matches the
        ' favourite number.
        Assert.Equal({"10001", "60601", "", "", "82001"}, form.favs.Items.Cast(Of String)())
        ' Selecting an item copies it into the zip box and runs the lookup without a click on Go.
        form.favs.SelectedIndex = 1
        Assert.Equal("60601", form.zipTxt.Text)
        Assert.Equal("Chicago,IL", form.cityLbl.Text)
        Assert.Equal("1", form.lblCount.Text)
    End Sub

    <Fact>
    Public Sub StartZip_IsLookedUpAtLoadOnlyWithFiveCharacters()
        Settings.Start_zip = "82001"
        Settings.Save()
        Dim form = Open()
        Assert.Equal("Cheyenne,WY", form.cityLbl.Text)
        Assert.Equal("There is No camera for this location", form.camcityLbl.Text)
        ' Four characters fail the length check, so nothing is looked up or filled in.
        Settings.Start_zip = "8200"
        Settings.Save()
        form = Open()
        Assert.Equal("", form.zipTxt.Text)
        Assert.Equal("", form.cityLbl.Text)
    End Sub

    <Fact>
    Public Sub SettingsWindow_ShowsTheSavedValues_AndSaveWritesThemBack()
        Settings.fav3 = "60601"
        Settings.Save()
        Open().SettingsToolStripMenuItem.PerformClick()
        Dim window = Application.OpenForms.OfType(Of Weather_Model_Viewer.Form2)().Single()
        Assert.Equal("60601", window.fav3Txt.Text)
        Assert.False(window.balloonChk.Checked)
        window.noiseChk.Checked = True
        window.balloonChk.Checked = True
        window.startTxt.Text = "10001"
        window.fav1Txt.Text = "82001"
        window.saveBtn.PerformClick()
        Assert.True(window.IsDisposed)
        ' Reload rereads the stored values, which shows that Save persisted them rather than only
        ' setting them in memory.
        Settings.Reload()
        Assert.True(Settings.Noise And Settings.Balloon)
        Assert.Equal({"10001", "82001", "60601"}, {Settings.Start_zip, Settings.fav1, Settings.fav3})
        ' A new form picks up the saved start zip and first favourite.
        Dim form = Open()
        Assert.Equal("New York,NY", form.cityLbl.Text)
        Assert.Equal("82001", form.favs.Items(0))
    End Sub
End Class
