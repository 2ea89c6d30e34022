' Stand-in for the WeatherDress.me web service: the operations Form1 calls, worked out from the
' gazetteer (places.txt), the clothing catalogue (clothes.txt) and a forecast computed here, since no
' weather feed can be reached. Reports are kept in memory while the stand-in runs.
Imports System.Globalization

''' <summary>
''' Invoke sends each SOAP operation name to a private function that reads its arguments by element
''' name, and an unknown name raises ArgumentException, which Program turns into a fault. Places are
''' looked up case-insensitively by the first comma field of places.txt. Clothes lines are split on
''' "|", and columns 4 to 6 are matched by substring against the band, condition and gender codes.
''' Forecasts are pseudo-random but repeatable: an FNV-1a hash of the coordinates to three decimals
''' and the period hour seeds the temperature noise, symbol, wind direction and speed. getCodeTemp
''' bands run from 1 below -10 °C up to 6 at 25 °C or more, so 50 °F (10 °C) gives 4.
''' </summary>
Public Class WeatherDressService

    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly Conditions As String() = {"", "Sun", "Fair", "PartlyCloudy", "Cloudy", "RainShowers", "RainShowersThunder",
        "SleetShowers", "SnowShowers", "Rain", "HeavyRain", "RainThunder", "Sleet", "Snow", "SnowThunder", "Fog"}
    ' The symbols drawn for a period: dry ones, then rain that frost turns to sleet or snow.
    Private Shared ReadOnly DrawnSymbols As Integer() = {1, 2, 3, 4, 15, 1, 2, 3, 5, 6, 9, 10, 11}
    Private Shared ReadOnly SleetFor As New Dictionary(Of Integer, Integer) From {{5, 7}, {6, 14}, {9, 12}, {10, 12}, {11, 14}}
    Private Shared ReadOnly SnowFor As New Dictionary(Of Integer, Integer) From {{5, 8}, {6, 14}, {9, 13}, {10, 13}, {11, 14}}
    Private Shared ReadOnly Directions As String() = {"N", "NE", "E", "SE", "S", "SW", "W", "NW"}

    Private ReadOnly places As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly clothes As New List(Of String())
    Private ReadOnly reports As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(placeLines As String(), clothesLines As String())
        For Each line In placeLines
            If line.Trim() <> "" AndAlso Not line.StartsWith("#") Then places(line.Split(","c)(0)) = line
        Next
        For Each line In clothesLines
            If line.Trim() <> "" AndAlso Not line.StartsWith("#") Then clothes.Add(line.Split("|"c))
        Next
    End Sub

    Public Function Invoke(operation As String, args As Dictionary(Of String, String)) As Object
        Select Case operation
            Case "getLocationDetails" : Return getLocationDetails(args("locationName"))
            Case "getYr" : Return getYr(args("wdrLat"), args("wdrLong"), CInt(args("days")))
            Case "getCodeTemp" : Return getCodeTemp(CInt(args("temp")), args("symbol"))
            Case "getCodeCondYr" : Return getCodeCondYr(CInt(args("weatherCode")))
            Case "getWdrItems" : Return getWdrItems(args("tempCode"), args("condCode"), args("genCode"))
            Case "addReportItems" : Return addReportItems(args("_loc"), args("_forecast"), args("_user"))
            Case "getReportItems" : Return getReportItems(args("_loc"))
        End Select
        Throw New ArgumentException("The stand-in does not serve " & operation)
    End Function

    Public Function IsPicture(urlPath As String) As Boolean
        If urlPath.StartsWith("/wdr/images_wdr/") Then
            Dim name = urlPath.Substring(16)
            For symbol = 1 To 15
                If name = symbol.ToString("00") & If(symbol < 9 AndAlso symbol <> 4, "d", "") & ".png" Then Return True
            Next
        ElseIf urlPath.StartsWith("/wdr/clothes/") Then
            Dim name = urlPath.Substring(13)
            Return name = "_blank.png" OrElse clothes.Exists(Function(item) item(1) = name)
        End If
        Return False
    End Function

    ' Name,Region,cc,lat|long
    Private Function getLocationDetails(locationName As String) As String
        Dim details As String = Nothing
        If Not places.TryGetValue(locationName.Trim(), details) Then Throw New ArgumentException("Unknown place: " & locationName)
        Return details
    End Function

    ' Six-hour periods from the current one to the end of the day `days` after today, joined by "^".
    Private Function getYr(wdrLat As String, wdrLong As String, days As Integer) As String
        Dim lat = Double.Parse(wdrLat.Replace(","c, "."c), Inv)
        Dim lon = Double.Parse(wdrLong.Replace(","c, "."c), Inv)
        Dim entries As New List(Of String)
        Dim now = Date.Now
        Dim period = now.Date.AddHours(now.Hour \ 6 * 6)
        Dim last = now.Date.AddDays(days + 1)
        While period < last
            entries.Add(Forecast(lat, lon, period))
            period = period.AddHours(6)
        End While
        Return String.Join("^", entries)
    End Function

    ' date period temperature °C direction speed condition symbol
    Private Shared Function Forecast(lat As Double, lon As Double, period As Date) As String
        Dim seed = Hash(lat.ToString("0.000", Inv) & "," & lon.ToString("0.000", Inv) & "," & period.ToString("yyyy-MM-dd HH", Inv))
        Dim season = Math.Cos(2 * Math.PI * (period.DayOfYear - 200) / 365.0) * Math.Sign(lat)
        Dim dayCurve As Double() = {-3, 1, 4, 0}
        Dim temp = CInt(Math.Round(28 - 0.38 * Math.Abs(lat) + 0.18 * Math.Abs(lat) * season + dayCurve(period.Hour \ 6) + seed Mod 7 - 3))
        Dim symbol = DrawnSymbols(CInt(seed \ 7 Mod DrawnSymbols.Length))
        If temp < -1 AndAlso SnowFor.ContainsKey(symbol) Then
            symbol = SnowFor(symbol)
        ElseIf temp <= 0 AndAlso SleetFor.ContainsKey(symbol) Then
            symbol = SleetFor(symbol)
        End If
        Dim speed = (seed \ 1000 Mod 120) / 10.0 + 0.5
        Return String.Join(" ", period.ToString("yyyy-MM-dd", Inv), String.Format("{0:00}:00-{1:00}:00", period.Hour, period.Hour + 6),
                           temp.ToString(Inv), "°C", Directions(CInt(seed \ 100 Mod 8)), speed.ToString("0.0", Inv) & "m/s", Conditions(symbol), symbol.ToString(Inv))
    End Function

    ' FNV-1a, so that the same request gives the same forecast on every run.
    Private Shared Function Hash(text As String) As Long
        Dim h As Long = 2166136261L
        For Each b In System.Text.Encoding.UTF8.GetBytes(text)
            h = ((h Xor b) * 16777619L) And &HFFFFFFFFL
        Next
        Return h
    End Function

    ' Temperature band 1 to 6; a temperature in °F is converted to °C first.
    Private Function getCodeTemp(temp As Integer, symbol As String) As String
        Dim celsius As Double = If(symbol.Contains("F"), (temp - 32) * 5 / 9.0, temp)
        Dim bandTops As Double() = {-10, 0, 10, 18, 25}
        Dim band = 1
        While band <= bandTops.Length AndAlso celsius >= bandTops(band - 1)
            band += 1
        End While
        Return band.ToString()
    End Function

    ' 1 dry, 2 rain, 3 snow or sleet
    Private Function getCodeCondYr(weatherCode As Integer) As Integer
        Select Case weatherCode
            Case 5, 6, 9 To 11 : Return 2
            Case 7, 8, 12 To 14 : Return 3
            Case Else : Return 1
        End Select
    End Function

    ' id|image|title|description of the catalogue's items for the band, condition and gender, joined by "^".
    Private Function getWdrItems(tempCode As String, condCode As String, genCode As String) As String
        Return String.Join("^", clothes.Where(Function(item) item(4).Contains(tempCode) AndAlso item(5).Contains(condCode) AndAlso item(6).Contains(genCode)) _
                                       .Select(Function(item) String.Join("|", item, 0, 4)))
    End Function

    Private Function addReportItems(_loc As String, _forecast As String, _user As String) As String
        If Not reports.ContainsKey(_loc) Then reports(_loc) = New List(Of String)
        reports(_loc).Insert(0, Date.Now.ToString("yyyy-MM-dd HH:mm", Inv) & "|" & _user & "|" & _forecast)
        Return "OK"
    End Function

    ' time|user|report, newest first, joined by "^".
    Private Function getReportItems(_loc As String) As String
        Dim placeReports As List(Of String) = Nothing
        Return If(reports.TryGetValue(_loc, placeReports), String.Join("^", placeReports), "")
    End Function

End Class
