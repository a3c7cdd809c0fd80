''' <summary>
''' Checks the main form's model tab and window controls: the tab count and UTC clock, what the GFS
''' and NAM choices enable and which hours they list, the image address Go builds, browser progress
''' reporting, File menu items per tab, the About box, and closing. Each test opens a fresh form
''' through FormTest.Open, drives controls directly or raises their protected On... events, and
''' reads back control state.
''' </summary>
Public Class ModelTabTests
    Inherits FormTest

    <Fact>
    Public Sub Start_ShowsThreeTabsAndTicksTheUtcClock()
        Dim form = Open()
        Assert.Equal(3, form.TabControl1.TabCount)
        Dim until As Date = Date.Now.AddSeconds(5)
        ' The clock label starts with its designer text and is set by a timer, so messages are
        ' pumped for up to five seconds until it changes.
        While form.lblUTC.Text = "Label1" AndAlso Date.Now < until
            Application.DoEvents()
        End While
        ' One minute on either side covers the delay between the tick and this check.
        Assert.InRange(Date.Parse(form.lblUTC.Text), Date.UtcNow.AddMinutes(-1), Date.UtcNow.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub Gfs_KeepsRunTimesOffUntilALevelIsPicked_AndListsHoursTo384()
        Dim form = Open()
        form.gfsRadio.Checked = True
        Assert.True(form.Panel3.Visible)
        Assert.False(form.utc00Radio.Enabled)
        form.surfaceRadio.Checked = True
        Assert.True(form.utc00Radio.Enabled And form.utc06Radio.Enabled And form.utc12Radio.Enabled And form.utc18Radio.Enabled)
        Dim hours = form.mdlCb.Items.Cast(Of String)().ToList()
        ' 48 entries: 000 to 180 in steps of 6 gives 31 (index 30 is 180), then 192 to 384 in
        ' steps of 12 gives 17 more.
        Assert.Equal(48, hours.Count)
        Assert.Equal({"000", "006", "066", "180", "192", "384"}, {hours(0), hours(1), hours(11), hours(30), hours(31), hours(47)})
    End Sub

    <Fact>
    Public Sub Nam_EnablesRunTimesAndReplacesTheGfsHours()
        Dim form = Open()
        form.gfsRadio.Checked = True
        form.namRadio.Checked = True
        Assert.False(form.Panel3.Visible)
        Assert.True(form.utc00Radio.Enabled And form.utc06Radio.Enabled And form.utc12Radio.Enabled And form.utc18Radio.Enabled)
        Dim hours = form.mdlCb.Items.Cast(Of String)().ToList()
        ' 15 entries: 000 to 084 in steps of 6.
        Assert.Equal(15, hours.Count)
        Assert.Equal("000", hours(0))
        Assert.Equal("084", hours(14))
    End Sub

    <Fact>
    Public Sub Go_BuildsTheModelImageUrlFromModelTypeRunAndHour()
        Dim form = Open()
        form.namRadio.Checked = True
        Assert.False(form.mdlCb.Enabled)
        form.utc12Radio.Checked = True
        form.mdlCb.SelectedItem = "036"
        form.goBtn.PerformClick()
        ' The address joins the model name, the two-digit run hour and the chosen hour in the file
        ' name.
        Assert.Equal("Loading: http://www.nco.ncep.noaa.gov/pmb/nwprod/analysis/namer/nam/12/images/nam_pcp_036m.gif", form.ToolStripStatusLabel1.Text)

        ' A new model clears the hours, and GFS needs its level too before Go.
        form.gfsRadio.Checked = True
        Assert.False(form.goBtn.Enabled)
        form.mdlCb.SelectedItem = "192"
        Assert.False(form.goBtn.Enabled)
        form.uppRadio.Checked = True
        form.utc00Radio.Checked = True
        form.goBtn.PerformClick()
        Assert.Equal("Loading: http://www.nco.ncep.noaa.gov/pmb/nwprod/analysis/namer/gfs/00/images/gfs_sl8_192m.gif", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub BrowserEvents_ShowModelLoadedAndProgress()
        Dim form = Open()
        ' Raise calls the protected handler by reflection, so no page has to load; the bar takes
        ' the event's maximum and current progress.
        Raise(form.WebBrowser1, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(30, 120))
        Assert.Equal(120, form.ToolStripProgressBar1.Maximum)
        Assert.Equal(30, form.ToolStripProgressBar1.Value)
        Raise(form.WebBrowser1, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("http://www.nco.ncep.noaa.gov/")))
        Assert.Equal("Model Loaded", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub FileMenu_EnablesPrintAndSaveOnlyOnTheModelTab()
        Dim form = Open()
        form.TabControl1.SelectedTab = form.TabPage2
        form.FileToolStripMenuItem.PerformClick()
        ' The Or fails the assertion if either item is enabled while the lookup tab is selected.
        Assert.False(form.PrintToolStripMenuItem.Enabled Or form.SaveToolStripMenuItem.Enabled)
        form.TabControl1.SelectedTab = form.TabPage1
        form.FileToolStripMenuItem.PerformClick()
        Assert.True(form.PrintToolStripMenuItem.Enabled And form.SaveToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub About_NamesTheProgramAndItsVersion_AndOkClosesIt()
        Dim form = Open()
        form.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of Weather_Model_Viewer.AboutBox1)().Single()
        Assert.Equal("Weather Model Viewer", about.productLbl.Text)
        ' Only the prefix is checked, so the build and revision parts of the version may vary.
        Assert.StartsWith("Version 1.0", about.versionLbl.Text)
        about.okBtn.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub Close_ClosesTheWindowAndRemovesTheTrayIcon()
        Dim form = Open()
        Assert.True(form.trayIcon.Visible)
        form.CloseToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
        ' Closing clears the tray icon's image as well as disposing the form.
        Assert.Null(form.trayIcon.Icon)
    End Sub
End Class
