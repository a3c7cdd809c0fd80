''' <summary>
''' Edits the user settings. On load it copies the sound and balloon flags, the start zip and five
''' favourites into the window's controls. Save writes them back in the same pairs and persists them
''' before closing.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        noiseChk.Checked = My.Settings.Noise
        balloonChk.Checked = My.Settings.Balloon
        startTxt.Text = My.Settings.Start_zip
        fav1Txt.Text = My.Settings.fav1
        fav2Txt.Text = My.Settings.fav2
        fav3Txt.Text = My.Settings.fav3
        fav4Txt.Text = My.Settings.fav4
        fav5Txt.Text = My.Settings.fav5
    End Sub

    Private Sub saveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.Click
        My.Settings.Noise = noiseChk.Checked
        My.Settings.Balloon = balloonChk.Checked
        My.Settings.Start_zip = startTxt.Text
        My.Settings.fav1 = fav1Txt.Text
        My.Settings.fav2 = fav2Txt.Text
        My.Settings.fav3 = fav3Txt.Text
        My.Settings.fav4 = fav4Txt.Text
        My.Settings.fav5 = fav5Txt.Text
        ' Without Save the new values stay only in memory and are lost when the program exits.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
