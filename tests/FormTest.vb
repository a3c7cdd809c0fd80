<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the main form as the program builds it, with the weather service stand-in of stubs/
''' answering its lookups, and puts the saved settings back to their defaults after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Settings As Weather_Model_Viewer.My.MySettings = Weather_Model_Viewer.My.MySettings.Default

    Shared Sub New()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        WeatherStub.WeatherStub.Start(port)
        ' The program is started with http_proxy pointing at the stand-in; this is the same.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    Protected Function Open() As Weather_Model_Viewer.Weather_Model_Viewer
        Dim form As New Weather_Model_Viewer.Weather_Model_Viewer
        ' Mono's PictureBox throws when a picture is asked for while the last one still waits for
        ' the message loop, as it does between lookups made one after another here: load at once.
        For Each picture In {form.PictureBox1, form.radarPic, form.PictureBox2, form.tdfctPB, form.tomPB}
            picture.WaitOnLoad = True
        Next
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Protected Shared Function Lookup(ByVal form As Weather_Model_Viewer.Weather_Model_Viewer, ByVal zip As String) As Weather_Model_Viewer.Weather_Model_Viewer
        form.TabControl1.SelectedTab = form.TabPage2
        form.zipTxt.Text = zip
        form.zipBtn.PerformClick()
        Return form
    End Function

    ''' <summary>Raises an event on a control or component through its own On... method.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Settings.Noise = False
        Settings.Balloon = False
        Settings.Start_zip = ""
        Settings.fav1 = ""
        Settings.fav2 = ""
        Settings.fav3 = ""
        Settings.fav4 = ""
        Settings.fav5 = ""
        Settings.Save()
    End Sub
End Class
