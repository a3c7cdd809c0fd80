Namespace My
    ' The program's start: the Visual Basic application model opens Weather_Model_Viewer as the
    ' main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Weather_Model_Viewer.Weather_Model_Viewer
        End Sub
    End Class
End Namespace
