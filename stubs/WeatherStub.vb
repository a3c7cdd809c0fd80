' Stand-in for the weather data service that updateWeather() in src/Weather_Model_Viewer.vb
' reads. It can't be had here, so this small server answers the program's requests in its place:
' started with a port, it takes them all when the program runs with
' http_proxy=http://127.0.0.1:PORT. Its answers are built from locations.xml beside it, read again
' on each request; every other path (camera, radar and condition-icon pictures) gets a blank
' picture.
Public Module WeatherStub
    Sub Main(ByVal args As String())
        Start(CInt(args(0)))
        Console.WriteLine("Weather service stand-in listening on port " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts answering on the port in the background.</summary>
    Public Sub Start(ByVal port As Integer)
        Dim listener As New HttpListener
        ' Requests come proxy-style with the service's own host in them, so any host is taken.
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Dim worker As New Threading.Thread(Sub() Serve(listener))
        worker.IsBackground = True
        worker.Start()
    End Sub

    Private Sub Serve(ByVal listener As HttpListener)
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As New IO.MemoryStream
            Dim doc As XElement = Answer(context.Request.Url.AbsolutePath, context.Request.QueryString("query"))
            If doc Is Nothing Then
                context.Response.ContentType = "image/png"
                Using picture As New Bitmap(64, 48), paint As Graphics = Graphics.FromImage(picture)
                    paint.Clear(Color.White)
                    picture.Save(body, Imaging.ImageFormat.Png)
                End Using
            Else
                context.Response.ContentType = "text/xml"
                doc.Save(body)
            End If
            context.Response.OutputStream.Write(body.ToArray(), 0, CInt(body.Length))
            context.Response.Close()
        End While
    End Sub

    ''' <summary>The document for one of the four requests of updateWeather(), or Nothing for a picture.</summary>
    Private Function Answer(ByVal path As String, ByVal query As String) As XElement
        Dim locations = XElement.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "locations.xml")).<location>
        Dim place = locations.Where(Function(l) l.@zip = query)
        Select Case path
            Case "/auto/wui/geo/GeoLookupXML/index.xml"
                If Not place.Any() Then Return <location/>
                ' updateWeather() reads the camera by child position: its place at 11, its city at 12
                ' and its picture at 22. The other positions are spare.
                Dim camData = place.<cam>.FirstOrDefault()
                Dim cam As XElement = Nothing
                If camData IsNot Nothing Then
                    Dim fields = Enumerable.Range(0, 23).Select(Function(i) <spare/>).ToArray()
                    fields(11) = <place><%= camData.@place %></place>
                    fields(12) = <city><%= camData.@city %></city>
                    fields(22) = <picture><%= camData.@picture %></picture>
                    cam = <cam><%= fields %></cam>
                End If
                Dim airport = place.<airport>.First()
                Return <location>
                           <city><%= place.@city %></city>
                           <state><%= place.@state %></state>
                           <zip><%= place.@zip %></zip>
                           <radar><picture><%= place.@radar %></picture></radar>
                           <webcams><%= cam %></webcams>
                           <airports>
                               <airport>
                                   <station>
                                       <city><%= airport.@city %></city>
                                       <state><%= airport.@state %></state>
                                       <name><%= airport.@name %></name>
                                       <icao><%= airport.@icao %></icao>
                                   </station>
                               </airport>
                           </airports>
                       </location>
            Case "/auto/wui/geo/WXCurrentObXML/index.xml"
                Dim current = locations.<airport>.First(Function(a) a.@icao = query)
                Return <current_observation>
                           <station_id><%= current.@icao %></station_id>
                           <observation_time><%= current.@time %></observation_time>
                           <temperature_string><%= current.@temperature %></temperature_string>
                           <relative_humidity><%= current.@humidity %></relative_humidity>
                           <pressure_string><%= current.@pressure %></pressure_string>
                           <wind_string><%= current.@wind %></wind_string>
                           <dewpoint_string><%= current.@dewpoint %></dewpoint_string>
                           <icon><%= current.@icon %></icon>
                           <icon_url_base>http://icons.wunderground.com/graphics/conds/</icon_url_base>
                           <icon_url_name>.gif</icon_url_name>
                       </current_observation>
            Case "/auto/wui/geo/ForecastXML/index.xml"
                ' updateWeather() asks by the "City,State" text it shows; forecastday child 2 is the title.
                Dim days = locations.First(Function(l) l.@city & "," & l.@state = query).<day>
                Return <forecast>
                           <%= From d In days Select
                               <forecastday>
                                   <period><%= d.@period %></period>
                                   <icon><%= d.@icon %></icon>
                                   <title><%= d.@title %></title>
                                   <fcttext><%= d.@text %></fcttext>
                               </forecastday> %>
                       </forecast>
            Case "/auto/wui/geo/AlertsXML/index.xml"
                ' updateWeather() reads AlertItem children 1 to 4.
                Return <alerts>
                           <%= From a In place.<alert> Select
                               <AlertItem>
                                   <type><%= a.@type %></type>
                                   <description><%= a.@description %></description>
                                   <start><%= a.@start %></start>
                                   <end><%= a.@end %></end>
                                   <message><%= a.@text %></message>
                               </AlertItem> %>
                       </alerts>
        End Select
        Return Nothing
    End Function
End Module
