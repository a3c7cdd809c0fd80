' A Windows Forms window with two halves. The first half builds the address of a forecast model
' chart from the chosen model, run hour and forecast hour, and loads it into WebBrowser1. The
' radio handlers switch which controls are enabled and refill mdlCb, and goBtn stays disabled
' until a forecast hour and, for GFS, an image type are chosen. The second half looks up a ZIP
' code through updateWeather(), which chains XML requests from location to airport observations to
' forecast and then alerts. zipBtn, the favourites list, form load and Timer2 all clear alertTxtB
' before calling it, and lastAlertCount carries the alert count between refreshes so the tray
' balloon and sound fire only on a rise.
Imports System.Xml
Public Class Weather_Model_Viewer
    ''' <summary>
    ''' Alert count from the last refresh that reached the end of its alert parsing. It starts at
    ''' zero in Load and is compared against the next count in updateWeather(); a refresh that
    ''' throws leaves it unchanged.
    ''' </summary>
    Dim lastAlertCount As Integer
    Dim dat As Date

    ''' <summary>
    ''' Checking GFS disables the four run-hour radios, which surfaceRadio and uppRadio re-enable,
    ''' and shows Panel3.
    ''' </summary>
    Private Sub gfsRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gfsRadio.CheckedChanged
        If gfsRadio.Checked Then
            utc00Radio.Enabled = False
            utc06Radio.Enabled = False
            utc12Radio.Enabled = False
            utc18Radio.Enabled = False
            Panel3.Visible = True
        End If
        ' This runs on both check and uncheck, and the list is cleared before it is filled so
        ' repeated events never duplicate hours; Go then waits for an hour to be picked again.
        mdlCb.Items.Clear()
        goBtn.Enabled = False
        ' Forecast hours step by 6 up to 180, then by 12 up to 384: 0, 6 … 174, 180, 192 … 384,
        ' which is 31 plus 17 = 48 entries. Each is zero-padded to three digits, so 6 becomes
        ' "006" and 48 becomes "048", matching the hour part of the image name built in
        ' goBtn_Click.
        Dim x As Integer = 0
        While x <= 384
            Dim x2 As String
            If x < 10 Then
                x2 = "00" & x.ToString
            ElseIf x < 100 And x > 9 Then
                x2 = "0" & x.ToString
            Else
                x2 = x.ToString
            End If
            mdlCb.Items.Add(x2)
            If x < 180 Then
                x += 6
            Else
                x += 12
            End If
        End While
    End Sub
    ''' <summary>
    ''' Checking NAM hides Panel3 and enables the run-hour radios directly, since goBtn_Click uses a
    ''' single image prefix for NAM.
    ''' </summary>
    Private Sub namRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles namRadio.CheckedChanged
        If namRadio.Checked Then
            Panel3.Visible = False
            utc00Radio.Enabled = True
            utc06Radio.Enabled = True
            utc12Radio.Enabled = True
            utc18Radio.Enabled = True
        End If
        mdlCb.Items.Clear()
        goBtn.Enabled = False
        ' Same padding loop as for GFS but capped at 84, so it yields 15 hours from "000" to
        ' "084"; the 12-hour step branch is never reached.
        Dim x As Integer = 0
        While x <= 84
            Dim x2 As String
            If x < 10 Then
                x2 = "00" & x.ToString
            ElseIf x < 100 And x > 9 Then
                x2 = "0" & x.ToString
            Else
                x2 = x.ToString
            End If
            mdlCb.Items.Add(x2)
            If x < 180 Then
                x += 6
            Else
                x += 12
            End If
        End While
    End Sub

    ''' <summary>
    ''' Each run-hour radio only enables the hour list when it becomes checked; unchecking leaves
    ''' mdlCb enabled.
    ''' </summary>
    Private Sub utc00Radio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles utc00Radio.CheckedChanged
        If utc00Radio.Checked = True Then

            mdlCb.Enabled = True
        End If
    End Sub

    Private Sub utc06Radio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles utc06Radio.CheckedChanged
        If utc06Radio.Checked = True Then

            mdlCb.Enabled = True
        End If
    End Sub

    Private Sub utc12Radio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles utc12Radio.CheckedChanged
        If utc12Radio.Checked = True Then

            mdlCb.Enabled = True
        End If
    End Sub

    Private Sub utc18Radio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles utc18Radio.CheckedChanged
        If utc18Radio.Checked = True Then

            mdlCb.Enabled = True
        End If
    End Sub

    Private Sub mdlCb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mdlCb.SelectedIndexChanged
        ' GFS also needs Surface or Upper Air for its image type.
        goBtn.Enabled = namRadio.Checked Or surfaceRadio.Checked Or uppRadio.Checked
    End Sub

    ''' <summary>
    ''' Builds the image path from the checked controls: model folder, run-hour folder, then type
    ''' prefix, padded hour and an "m" suffix. For NAM at the 12 run with hour "036" the file is
    ''' nam_pcp_036m.gif under nam/12/images; for GFS the prefix is gfs_sl8_ with Upper Air and
    ''' gfs_pcp_ with Surface.
    ''' </summary>
    Private Sub goBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles goBtn.Click
        Dim type As String
        Dim modtype As String
        Dim utc As String
        Dim mdlnum As String

        If namRadio.Checked Then
            modtype = "nam"
            type = "nam_pcp_"
        End If
        If gfsRadio.Checked Then
            modtype = "gfs"
            If uppRadio.Checked = True Then
                type = "gfs_sl8_"
            End If
            If surfaceRadio.Checked = True Then
                type = "gfs_pcp_"
            End If
        End If
        If utc00Radio.Checked Then
            utc = "00"
        End If
        If utc06Radio.Checked Then
            utc = "06"
        End If
        If utc12Radio.Checked Then
            utc = "12"
        End If
        If utc18Radio.Checked Then
            utc = "18"
        End If

        ' SelectedItem is one of the padded hour strings added by the model handlers, so + joins
        ' it with "m" as text.
        mdlnum = mdlCb.SelectedItem + "m"
        Dim url As String
        url = "http://www.nco.ncep.noaa.gov/pmb/nwprod/analysis/namer/" & modtype & "/" & utc & "/images/" & type & mdlnum & ".gif"
        ' Navigation is asynchronous; the ProgressChanged and DocumentCompleted handlers below
        ' update the status strip as the image loads.
        WebBrowser1.Navigate(url)
        ToolStripStatusLabel1.Text = "Loading: " & url
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows the current UTC time in the local culture's date format, redrawn on every Timer1
        ' tick.
        lblUTC.Text = DateTime.UtcNow.ToString()


    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ToolStripStatusLabel1.Text = "Model Loaded"

    End Sub

    ''' <summary>
    ''' Mirrors the browser's progress onto the status bar. Maximum is set before Value so a new,
    ''' larger value is not checked against the old maximum; both are converted from Long with CInt.
    ''' </summary>
    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ToolStripProgressBar1.Maximum = CInt(e.MaximumProgress)
        ToolStripProgressBar1.Value = CInt(e.CurrentProgress)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Tabs are compared by Name, and the print dialog opens only while TabPage1 is selected.
        If TabControl1.SelectedTab.Name = TabPage1.Name Then
            PrintToolStripMenuItem.Enabled = True
            WebBrowser1.ShowPrintDialog()

        End If
    End Sub

    ''' <summary>
    ''' Recomputed each time the File menu is clicked. Print and Save are enabled on TabPage1 and
    ''' disabled on TabPage2 and TabPage3, since both call WebBrowser1's dialogs.
    ''' </summary>
    Private Sub FileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
        Dim tpage As TabPage
        tpage = TabControl1.SelectedTab
        If tpage.Name = TabPage1.Name Then
            PrintToolStripMenuItem.Enabled = True
        End If
        If tpage.Name = TabPage2.Name Then
            PrintToolStripMenuItem.Enabled = False
        End If
        If tpage.Name = TabPage3.Name Then
            PrintToolStripMenuItem.Enabled = False
        End If

        If tpage.Name = TabPage1.Name Then
            SaveToolStripMenuItem.Enabled = True

        End If
        If tpage.Name = TabPage2.Name Then
            SaveToolStripMenuItem.Enabled = False
        End If
        If tpage.Name = TabPage3.Name Then
            SaveToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        WebBrowser1.ShowSaveAsDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()

    End Sub

    ''' <summary>
    ''' Picking an image type re-enables the run-hour radios that checking GFS disabled, and enables
    ''' Go if an hour is already selected. This also runs when the radio is unchecked.
    ''' </summary>
    Private Sub uppRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uppRadio.CheckedChanged
        utc00Radio.Enabled = True
        utc06Radio.Enabled = True
        utc12Radio.Enabled = True
        utc18Radio.Enabled = True
        goBtn.Enabled = mdlCb.SelectedIndex <> -1
    End Sub

    Private Sub surfaceRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles surfaceRadio.CheckedChanged
        utc00Radio.Enabled = True
        utc06Radio.Enabled = True
        utc12Radio.Enabled = True
        utc18Radio.Enabled = True
        goBtn.Enabled = mdlCb.SelectedIndex <> -1
    End Sub

    ''' <summary>
    ''' Clears the alert text, refreshes once, then starts Timer2; this is the only place the
    ''' periodic refresh is started.
    ''' </summary>
    Private Sub zipBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zipBtn.Click
        alertTxtB.Text = ""
        updateWeather()
        Timer2.Start()
    End Sub
    ''' <summary>
    ''' Refreshes the observations, forecast and alerts tabs for the ZIP in zipTxt. Alert text is
    ''' appended, so each caller clears alertTxtB first or the listing would repeat. A lookup that
    ''' fails says so in cityLbl.
    ''' </summary>
    Private Sub updateWeather()

        ' The wait cursor is restored after the Try block, which is reached whether the refresh
        ' succeeded or its exception was caught.
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The camera and radar images are blanked first, so a failed or camera-less lookup
            ' does not leave the previous location's pictures.
            PictureBox1.ImageLocation = ""
            camcityLbl.Text = ""
            radarPic.ImageLocation = ""
            ' Location, observations and forecast are fetched only for five-character input; the
            ' alerts request below runs regardless of length.
            If zipTxt.Text.Length = 5 Then
                Dim locDoc As New XmlDocument
                locDoc.Load("http://api.wunderground.com/auto/wui/geo/GeoLookupXML/index.xml?query=" & zipTxt.Text)
                Dim cities As XmlNodeList = locDoc.GetElementsByTagName("city")
                If cities.Count <> 0 Then
                    ' The label becomes "City,State", and that exact text is later sent as the
                    ' forecast query.
                    cityLbl.Text = cities(0).InnerText & "," & locDoc.GetElementsByTagName("state")(0).InnerText

                Else
                    cityLbl.Text = "Could Not Find Zip Code"
                End If

                Dim cams As XmlNodeList = locDoc.GetElementsByTagName("cam")
                If cams.Count <> 0 Then
                    ' Camera and airport fields are read by child position, not element name. A
                    ' change in the order of the returned elements changes which value is shown,
                    ' and a missing child throws, ending the refresh in the Catch.
                    camcityLbl.Text = cams(0).ChildNodes(11).InnerText & " " & cams(0).ChildNodes(12).InnerText
                    PictureBox1.ImageLocation = cams(0).ChildNodes(22).InnerText
                Else
                    camcityLbl.Text = "There is No camera for this location"
                End If
                Dim radar As XmlNodeList = locDoc.GetElementsByTagName("radar")
                If radar.Count <> 0 Then
                    radarPic.ImageLocation = radar(0).ChildNodes(0).InnerText
                End If
                cities = locDoc.GetElementsByTagName("airport")
                If cities.Count <> 0 Then
                    Dim icao As String
                    ' The fourth child of the first airport's first child is used as the station
                    ' code for the current-observation request.
                    icao = cities(0).ChildNodes(0).ChildNodes(3).InnerText
                    airportctyLBL.Text = cities(0).ChildNodes(0).ChildNodes(0).InnerText & " " & cities(0).ChildNodes(0).ChildNodes(1).InnerText

                    ' locDoc is reused, and each Load replaces the previous document, so all
                    ' location data must be read before this line.
                    locDoc.Load("http://api.wunderground.com/auto/wui/geo/WXCurrentObXML/index.xml?query=" & icao)
                    tmplbl.Text = "Current Temp: " & locDoc.GetElementsByTagName("temperature_string")(0).InnerXml
                    humidlbl.Text = "Humidity: " & locDoc.GetElementsByTagName("relative_humidity")(0).InnerText
                    pressLBL.Text = "Pressure: " & locDoc.GetElementsByTagName("pressure_string")(0).InnerText
                    lblWind.Text = "Wind: " & locDoc.GetElementsByTagName("wind_string")(0).InnerText
                    dewLBL.Text = "Dew Point: " & locDoc.GetElementsByTagName("dewpoint_string")(0).InnerText
                    updatelbl.Text = locDoc.GetElementsByTagName("observation_time")(0).InnerText
                    PictureBox2.ImageLocation = locDoc.GetElementsByTagName("icon_url_base")(0).InnerText & locDoc.GetElementsByTagName("icon")(0).InnerText & locDoc.GetElementsByTagName("icon_url_name")(0).InnerText

                    ' Indexes 0 and 1 of forecastday, fcttext and icon in this document fill the
                    ' today and tomorrow boxes.
                    locDoc.Load("http://api.wunderground.com/auto/wui/geo/ForecastXML/index.xml?query=" & cityLbl.Text)
                    fcttodLbl.Text = locDoc.GetElementsByTagName("forecastday")(0).ChildNodes(2).InnerText
                    tdfctTB.Text = locDoc.GetElementsByTagName("fcttext")(0).InnerText

                    tdfctPB.ImageLocation = "http://icons.wunderground.com/graphics/conds/" & locDoc.GetElementsByTagName("icon")(0).InnerText & ".gif"
                    tomfctlbl.Text = locDoc.GetElementsByTagName("forecastday")(1).ChildNodes(2).InnerText
                    tomTB.Text = locDoc.GetElementsByTagName("fcttext")(1).InnerText
                    tomPB.ImageLocation = "http://icons.wunderground.com/graphics/conds/" & locDoc.GetElementsByTagName("icon")(1).InnerText & ".gif"
                End If
            End If
            Dim alertDoc As New XmlDocument
            ' Alerts are requested for whatever zipTxt holds, even when the location lookup above
            ' was skipped.
            alertDoc.Load("http://api.wunderground.com/auto/wui/geo/AlertsXML/index.xml?query=" & zipTxt.Text)
            Dim alertitems As XmlNodeList = alertDoc.GetElementsByTagName("AlertItem")
            Dim alertcount As Integer = alertitems.Count
            ' The Integer is converted to text implicitly when assigned to the label.
            lblCount.Text = alertcount
            If alertcount <> 0 Then
                ' lastAlertCount holds the count of the previous refresh, so sound and balloon fire
                ' whenever the count rises: counts of 2, then 1, then 2 notify twice.
                If alertcount > lastAlertCount Then

                    If My.Settings.Noise = True Then
                        Dim mysnd As New System.Media.SoundPlayer
                        mysnd.SoundLocation = "blip.wav"
                        mysnd.Load()
                        mysnd.Play()

                    End If
                    If My.Settings.Balloon = True Then
                        trayIcon.BalloonTipText = "There is a new weather alert"
                        trayIcon.BalloonTipTitle = "NEW ALERT"
                        trayIcon.ShowBalloonTip(5000)

                    End If
                End If
                ' Each alert is appended as a numbered block: the description from child 1, start
                ' and end from children 2 and 3, and the body from child 4, separated by blank
                ' lines.
                For it As Integer = 0 To alertcount - 1
                    alertTxtB.AppendText("Alerts #" & it + 1 & vbCrLf)
                    alertTxtB.AppendText("Description: " & alertitems(it).ChildNodes(1).InnerText & vbCrLf)
                    alertTxtB.AppendText(vbCrLf)
                    alertTxtB.AppendText("Start: " & alertitems(it).ChildNodes(2).InnerText & vbCrLf)
                    alertTxtB.AppendText("End: " & alertitems(it).ChildNodes(3).InnerText & vbCrLf)
                    alertTxtB.AppendText(vbCrLf)
                    alertTxtB.AppendText(alertitems(it).ChildNodes(4).InnerText & vbCrLf)
                    alertTxtB.AppendText(vbCrLf)
                    alertTxtB.AppendText(vbCrLf)
                    alertTxtB.AppendText(vbCrLf)
                Next
            End If
            ' Stored even when the count is zero, so a later count of 1 after 0 counts as a rise
            ' and notifies.
            lastAlertCount = alertcount
        Catch ex As Exception
            ' Any failed request or missing element lands here. Labels already filled keep their
            ' values from this or the previous refresh.
            cityLbl.Text = "Update Failed: " & ex.Message
        End Try
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' After zipBtn starts the timer, this clears and reloads everything for the current zipTxt on
    ''' each tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        alertTxtB.Text = ""
        updateWeather()
    End Sub

    Private Sub Weather_Model_Viewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 300000 ms is five minutes; setting the interval here does not start the timer.
        Timer2.Interval = 300000

        lastAlertCount = 0
        trayIcon.Visible = True

        ' Re-reads the saved settings before Start_zip and the favourites are used.
        My.Settings.Reload()
        ' A saved start ZIP is loaded only when it has exactly five characters, the same length
        ' updateWeather() requires.
        If My.Settings.Start_zip.Length = 5 Then
            zipTxt.Text = My.Settings.Start_zip
            alertTxtB.Text = ""
            updateWeather()
        End If
        ' The five saved favourites fill the favs list, and picking one refreshes that ZIP.
        favs.Items.Add(My.Settings.fav1)
        favs.Items.Add(My.Settings.fav2)
        favs.Items.Add(My.Settings.fav3)
        favs.Items.Add(My.Settings.fav4)
        favs.Items.Add(My.Settings.fav5)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)

    End Sub

    ''' <summary>
    ''' Disposing the tray icon removes it from the notification area when the form closes.
    ''' </summary>
    Private Sub Weather_Model_Viewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        trayIcon.Dispose()
    End Sub
    Private Sub trayIcon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trayIcon.DoubleClick

        Me.WindowState = FormWindowState.Normal

    End Sub
    ''' <summary>
    ''' Clicking the alert balloon restores the window and switches to the alerts tab.
    ''' </summary>
    Private Sub trayIcon_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles trayIcon.BalloonTipClicked

        Me.WindowState = FormWindowState.Normal
        TabPage3.Show()
        TabControl1.SelectedTab = TabPage3

    End Sub

    ''' <summary>
    ''' Loads the chosen favourite into zipTxt and refreshes immediately, clearing the previous
    ''' alert listing first.
    ''' </summary>
    Private Sub favs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favs.SelectedIndexChanged
        zipTxt.Text = favs.Text
        alertTxtB.Text = ""
        updateWeather()

    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
