Imports Microsoft.Win32
Imports System.Net
Imports System.Xml
Imports System.IO
Imports System.Globalization
''' <summary>
''' Reads saved location, temperature-unit and gender choices from the registry, asks the
''' WeatherDressService for the place's details and coordinates, and requests a forecast for those
''' coordinates, which it shows in two lists with local icon files. Picking a forecast line splits
''' its space-separated fields, shows temperature and conditions, asks the service for temperature
''' and condition codes, and loads up to six clothing suggestions into numbered picture and text
''' slots. myLat and myLong are shared between updateWdr and getMap, and myWdr serves both. The form
''' also keeps a tray icon and an hourly timer, can register itself to run at logon, sends and lists
''' user weather reports, and draws a map in an embedded browser.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' One service instance, shared by updateWdr, getMap and cmdWeatherDressMe; the user-report
    ''' handlers create their own.
    ''' </summary>
    Public myWdr As New WebServices.WeatherDressService
    Public myLong As String
    ''' <summary>
    ''' Coordinates as text from the service's location reply, overwritten by both updateWdr and
    ''' getMap; updateWdr parses them with the invariant culture, so they need a "." decimal point.
    ''' </summary>
    Public myLat As String
    Public myWdrConditions As String
    Public myDisplayClothes As String
    Public intCount As Integer
    Dim btnToggle1 As Syvotia.ToggleButton.ToggleButton
    ''' <summary>
    ''' Set by cmdWeatherDressMe from the forecast line picked last.
    ''' </summary>
    Public tempCond As String
    Public condCode As String
    Public genCode As String
    ''' <summary>
    ''' Prefix for remote images: cmdWeatherDressMe appends "images_wdr/", and AddClothingItems
    ''' appends "clothes/".
    ''' </summary>
    Public itemImgDomain As String = "http://clothing-forecast.example/wdr/"
    ''' <summary>
    ''' These three HTML fragments are joined into the map page by getMap.
    ''' </summary>
    Public myjQuery As String = "<script src='http://ajax.googleapis.com/ajax/libs/jquery/1.4.2/jquery.min.js'></script>"
    Public myjQueryAction As String = "<script>if (jQuery) {    } else {   alert('NOT LOADED'); }</script>"
    Public myStyle As String = "<style>body {font-family: Segoe UI; font-size: 10pt; background: #ffffff; color: black; margin:0 0 0 0; }</style>"
    ''' <summary>
    ''' Full path including the hive, the form My.Computer.Registry.GetValue and SetValue expect;
    ''' SetValue creates the key when it is missing.
    ''' </summary>
    Private myRegPath As String = "HKEY_CURRENT_USER\Software\Syvotia\WeatherDressMe\Settings"
    ''' <summary>
    ''' readSettings changes list and combo indices, which can raise their SelectedIndexChanged
    ''' handlers, so updateWdr may already run during load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        readSettings()
        txtName.Text = "user"
    End Sub

    ''' <summary>
    ''' Walks every adapter and returns the first DNS server address of the first adapter whose name
    ''' passes the test below, as text. With no adapters it returns Nothing at once; when no adapter
    ''' matches, the function ends without a Return and so yields Nothing; an exception is shown in
    ''' a message box and also yields Nothing.
    ''' </summary>
    Public Function findDNSIP()
        Try
            Dim computerProperties As System.Net.NetworkInformation.IPGlobalProperties = System.Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties()
            Dim nics As System.Net.NetworkInformation.NetworkInterface() = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            If nics Is Nothing OrElse nics.Length < 1 Then
                Return Nothing
            End If
            For Each adapter As System.Net.NetworkInformation.NetworkInterface In nics
                Dim properties As System.Net.NetworkInformation.IPInterfaceProperties = adapter.GetIPProperties()
                For Each dns As System.Net.IPAddress In properties.DnsAddresses
                    ' String.Contains is case-sensitive: "Wireless Network Connection" matches
                    ' through "Wire", but "Local Area Connection" does not, since it has no
                    ' lowercase "lan".
                    If adapter.Name.Contains("Wire") Or adapter.Name.Contains("lan") Then
                        Return dns.ToString()

                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try



    End Function

    ''' <summary>
    ''' Asks the geolocation service for XML about the address, loads it into a DataSet and returns
    ''' its first table. A timeout, a network or XML error, or a reply with no tables all end in the
    ''' Catch and return Nothing.
    ''' </summary>
    Public Function GetLocation(ByVal ipaddress As String) As DataTable

        Dim objWebRequest As WebRequest = WebRequest.Create("http://freegeoip.appspot.com/xml/" & ipaddress)

        Dim objWebProxy As New WebProxy("http://freegeoip.appspot.com/xml/" & ipaddress, True)
        objWebRequest.Proxy = objWebProxy

        ' Milliseconds, so the request gives up after two seconds.
        objWebRequest.Timeout = 2000
        Try
            ' Using disposes the reader and the response even though the method returns from
            ' inside the block.
            Using objWebResponse As WebResponse = objWebRequest.GetResponse(), objStreamReader As New XmlTextReader(objWebResponse.GetResponseStream())
                Dim ds As New DataSet
                ds.ReadXml(objStreamReader)
                Return ds.Tables(0)
            End Using

        Catch
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' A missing value comes back as Nothing, so its ToString throws; the Catch then writes
    ''' defaults for all three settings, not only the missing one, and calls itself again to load
    ''' them. Any other failure here, such as a stored index outside a combo box's range, takes the
    ''' same path.
    ''' </summary>
    Public Sub readSettings()

        Try
            Dim tempVal As Object
            Dim genVal As Object
            tempVal = My.Computer.Registry.GetValue(myRegPath, "location", Nothing)
            txtLocation.Text = tempVal.ToString

            tempVal = My.Computer.Registry.GetValue(myRegPath, "tempSetting", Nothing)
            ' The stored text is converted implicitly to an Integer, so "1" selects the second
            ' entry.
            ddlTemp.SelectedIndex = tempVal.ToString

            genVal = My.Computer.Registry.GetValue(myRegPath, "genderSetting", Nothing)
            ddlGender.SelectedIndex = genVal.ToString
            ' Selecting the first forecast period raises lstForecast_SelectedIndexChanged and so
            ' updateWdr, which needs a selected item to read the period from.
            If lstForecast.SelectedIndex = -1 Then lstForecast.SelectedIndex = 0
        Catch ex As Exception
            My.Computer.Registry.SetValue(myRegPath, "location", "Oslo")
            My.Computer.Registry.SetValue(myRegPath, "tempSetting", 0)
            My.Computer.Registry.SetValue(myRegPath, "genderSetting", 0)
            readSettings()
        End Try

    End Sub
    ''' <summary>
    ''' Stores the text box rather than the argument; updateWdr puts the same value in txtLocation
    ''' just before calling. Indices are saved as strings, which readSettings converts back.
    ''' </summary>
    Public Sub writeSettings(ByVal myLocation As String)
        Try
            My.Computer.Registry.SetValue(myRegPath, "location", txtLocation.Text)

            My.Computer.Registry.SetValue(myRegPath, "tempSetting", ddlTemp.SelectedIndex.ToString)

            My.Computer.Registry.SetValue(myRegPath, "genderSetting", ddlGender.SelectedIndex.ToString)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Copies the whole response into a MemoryStream before decoding. The stream is not closed,
    ''' since Image.FromStream needs it open for as long as the image lives. Network and decoding
    ''' errors reach the caller.
    ''' </summary>
    Public Sub LoadImageFromUrl(ByRef url As String, ByVal pb As PictureBox)
        Dim request As HttpWebRequest = DirectCast(WebRequest.Create(url), HttpWebRequest)
        Dim response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
        Dim ms As New MemoryStream
        response.GetResponseStream().CopyTo(ms)
        Dim bmp As Image = Image.FromStream(ms)
        response.Close()
        pb.SizeMode = PictureBoxSizeMode.StretchImage
        pb.Image = bmp

    End Sub

    Private Sub lstForecast_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstForecast.SelectedIndexChanged
        updateWdr()
    End Sub
    ''' <summary>
    ''' Passes the text of the first selected item, the same space-separated line lstWeather holds,
    ''' to cmdWeatherDressMe.
    ''' </summary>
    Private Sub lstWeatherForecast_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstWeatherForecast.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To lstWeatherForecast.Items.Count - 1
            If lstWeatherForecast.Items(i).Selected = True Then
                ' get the selected value from the list
                cmdWeatherDressMe(lstWeatherForecast.Items(i).Text)
                Exit For            '<---exit loop if found

            End If
        Next
    End Sub

    Private Sub btnWdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWdr.Click
        updateWdr()
    End Sub
    ''' <summary>
    ''' Expects a location reply of comma-separated fields, with "lat|long" in field 3, and a
    ''' forecast of "^"-separated lines of at least eight space-separated fields, where field 7 is
    ''' the symbol number. c serves as both the ListView index and the image key, and it grows only
    ''' once an entry's icon step has finished. Errors in one entry are dropped by the inner Try;
    ''' errors in the location or forecast step end in the outer Catch, after the lists may already
    ''' have been cleared.
    ''' </summary>
    Public Function updateWdr()
        Try
            Dim c As Integer
            lblInfo.Text = "Updating Wdr.me..."
            ' When the map is open it is rebuilt first, which makes a second location lookup of
            ' its own.
            If pnlMap.Visible = True Then
                getMap()
            End If
            Dim myLcInfo As String
            Dim myLcDetails(), myLcCoordinates() As String
            myLcInfo = myWdr.getLocationDetails(txtLocation.Text)
            myLcDetails = myLcInfo.Split(",")
            txtLocation.Text = myLcDetails(0)
            writeSettings(myLcDetails(0))
            ' For a reply "A,B,c,1.5|2.5" the label reads "A, B C", and the coordinates become
            ' "1.5" and "2.5".
            Label1.Text = myLcDetails(0) & ", " & myLcDetails(1) & " " & myLcDetails(2).ToUpper
            myLcCoordinates = myLcDetails(3).Split("|")
            myLat = myLcCoordinates(0)
            myLong = myLcCoordinates(1)
            Dim strForecastPeriod() As String
            ' The period is taken from after "|" in the list item's text; an item without "|"
            ' fails at index 1 and lands in the outer Catch.
            strForecastPeriod = lstForecast.SelectedItem.ToString.Split("|")
            myWdrConditions = myWdr.getYr(Convert.ToString(ShowDecimalRound(Decimal.Parse(myLat, CultureInfo.InvariantCulture), 3), CultureInfo.InvariantCulture), Convert.ToString(ShowDecimalRound(Decimal.Parse(myLong, CultureInfo.InvariantCulture), 3), CultureInfo.InvariantCulture), strForecastPeriod(1))
            Dim myForecast As String
            Dim myItem() As String
            ' Empty pieces, such as the one after a trailing "^", are skipped below.
            Dim arrForecast() As String = myWdrConditions.Split("^")
            lstWeatherForecast.Items.Clear()
            lstWeather.Items.Clear()
            imgWdr.Images.Clear()
            For Each myForecast In arrForecast
                If myForecast <> "" Then
                    ' Field 7 is the highest index used, so a line with fewer than eight fields
                    ' throws IndexOutOfRangeException, and the inner Catch skips it.
                    myItem = myForecast.Split(" ")
                    Try
                        If myItem(7) <> "" Then
                            If ddlTemp.SelectedIndex = 0 Then
                                ' celsius 
                                lstWeather.Items.Add(myForecast)
                                ' The text key CStr(c) matches the key the icon gets in imgWdr,
                                ' since the Integer c converts to the same string there.
                                lstWeatherForecast.Items.Add(myForecast, CStr(c))

                                Dim myWdrImgFile As String

                                myWdrImgFile = getWdrImg(myItem(7), myItem(1))
                                Dim myPath As String

                                myPath = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
                                ' Looks in the images folder next to the executable for a file
                                ' whose name equals the one getWdrImg built; no match leaves the
                                ' entry without an icon.
                                Dim myDirInfo As New IO.DirectoryInfo(myPath & "\images\")
                                Dim myFiles() As IO.FileInfo = myDirInfo.GetFiles
                                Dim myFile As IO.FileInfo
                                For Each myFile In myFiles
                                    If myWdrImgFile = myFile.Name Then
                                        ' Copying into a new Bitmap and disposing the loaded image
                                        ' lets Image.FromFile release its lock on the file.
                                        Using Img As Image = Image.FromFile(myFile.FullName)
                                            imgWdr.Images.Add(c, New Bitmap(Img))
                                        End Using
                                        lstWeatherForecast.Items(c).ImageKey = c
                                    End If
                                Next
                                c = c + 1

                            Else
                                ' fahrenheit
                                txtTemp.Text = myItem(2) & " " & myItem(3)

                                Dim myWdrImgFile As String
                                ' Rebuilds the line from its first eight fields with field 2
                                ' converted and "C" in field 3 replaced by "F": "21" becomes "70".
                                ' Field 2 is converted to Integer here, outside toFarh's Try, so a
                                ' non-numeric value throws and the entry is skipped.
                                myForecast = myItem(0) & " " & myItem(1) & " " & toFarh(myItem(2)) & " " & myItem(3).Replace("C", "F") & " " & myItem(4) & " " & myItem(5) & " " & myItem(6) & " " & myItem(7)
                                lstWeather.Items.Add(myForecast)
                                lstWeatherForecast.Items.Add(myForecast, CStr(c))

                                myWdrImgFile = getWdrImg(myItem(7), myItem(1))

                                Dim myPath As String

                                myPath = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
                                Dim myDirInfo As New IO.DirectoryInfo(myPath & "\images\")
                                Dim myFiles() As IO.FileInfo = myDirInfo.GetFiles
                                Dim myFile As IO.FileInfo
                                For Each myFile In myFiles
                                    If myWdrImgFile = myFile.Name Then
                                        Using Img As Image = Image.FromFile(myFile.FullName)
                                            imgWdr.Images.Add(c, New Bitmap(Img))
                                        End Using
                                        lstWeatherForecast.Items(c).ImageKey = c
                                    End If
                                Next
                                c = c + 1
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                End If

            Next
            ' Removes only the last line of lstWeather, not of lstWeatherForecast. When lstWeather
            ' is empty, RemoveAt(-1) throws, and the outer Catch shows the message.
            lstWeather.Items.RemoveAt(lstWeather.Items.Count - 1)
            ' Selecting the first line raises lstWeather_SelectedIndexChanged, which fills the
            ' details and clothing for that line.
            If lstWeather.Items.Count > 0 Then lstWeather.SelectedIndex = 0

        Catch ex As Exception
            lblInfo.Text = "Issues..." & ex.Message
        End Try

    End Function


    ''' <summary>
    ''' Decimal.Round uses round-half-to-even: 59.9125 becomes 59.912 and 59.9135 becomes 59.914 at
    ''' three digits.
    ''' </summary>
    Function ShowDecimalRound(ByVal Argument As Decimal, ByVal Digits As Integer)
        Return Decimal.Round(Argument, Digits)


    End Function
    ''' <summary>
    ''' SelectedItem is Nothing after Items.Clear in updateWdr, so ToString throws and the empty
    ''' Catch drops it.
    ''' </summary>
    Private Sub lstWeather_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstWeather.SelectedIndexChanged
        Try
            Dim strSelection As String
            strSelection = lstWeather.SelectedItem.ToString
            cmdWeatherDressMe(strSelection)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Takes one forecast line, as built in updateWdr. It loads the remote condition picture, fills
    ''' the temperature and condition boxes, gets codes for the temperature, the symbol and the
    ''' gender index, then fills the clothing slots and updates the tray icon and the ad browser.
    ''' The empty Catch means a failure at any step silently skips every later step.
    ''' </summary>
    Function cmdWeatherDressMe(ByVal myWeatherDetails As String)
        Try
            Dim myDetailsArr() As String = myWeatherDetails.Split(" ")
            Dim strItemImg As String
            Dim strTempCond As String
            Dim strCondCode As String
            Dim strWdrItems As String
            strItemImg = getWdrImg(myDetailsArr(7), myDetailsArr(1))
            LoadImageFromUrl(itemImgDomain & "images_wdr/" & strItemImg, picWeather)
            ' Lines from lstWeather are already converted in Fahrenheit mode, so this Replace
            ' finds no "C" in field 3.
            If ddlTemp.SelectedIndex = 0 Then
                txtTemp.Text = myDetailsArr(2) & " " & myDetailsArr(3)
            Else
                txtTemp.Text = myDetailsArr(2) & " " & myDetailsArr(3).Replace("C", "F")
            End If

            txtCond.Text = myDetailsArr(6) & vbNewLine & myDetailsArr(5) & " " & myDetailsArr(4)
            genCode = ddlGender.SelectedIndex.ToString
            ' In Fahrenheit mode fields 2 and 3 already hold the converted value and unit, and
            ' those are what the service receives.
            strTempCond = myWdr.getCodeTemp(myDetailsArr(2), myDetailsArr(3))
            strCondCode = myWdr.getCodeCondYr(myDetailsArr(7))
            strWdrItems = myWdr.getWdrItems(strTempCond, strCondCode, genCode)
            tempCond = strTempCond
            condCode = strCondCode
            AddClothingItems(strWdrItems)
            wdrNotify.BalloonTipText = txtCond.Text
            wdrNotify.BalloonTipIcon = ToolTipIcon.Info
            ' NotifyIcon.Text throws when it is longer than 63 characters, which would end the
            ' method here through the empty Catch.
            wdrNotify.Text = txtLocation.Text & " " & txtTemp.Text
            wdrNotify.BalloonTipTitle = txtLocation.Text & " " & txtTemp.Text
            ' The timeout is in milliseconds, and Windows applies its own minimum display time.
            wdrNotify.ShowBalloonTip(3)
            wbrAd.Navigate("http://clothing-forecast.example/wdr/ads/?wdr=" & txtLocation.Text)

        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Symbols 1 to 8, except 4, get a "d" suffix, and numbers below 10 get a leading "0": "3"
    ''' gives "03d.png", "4" gives "04.png", "9" gives "09.png" and "15" gives "15.png". A
    ''' non-numeric symbol makes CDbl throw, which reaches the caller.
    ''' </summary>
    Function getWdrImg(ByVal myImg As String, ByVal myTime As String)
        Dim myTimeTag As String = "d"
        If CDbl(myImg) > 0 And CDbl(myImg) < 9 And CDbl(myImg) <> 4 Then
            myTimeTag = "d"

        Else
            myTimeTag = ""

        End If
        If CDbl(myImg) < 10 Then
            Return "0" & myImg & myTimeTag & ".png"

        Else
            Return myImg & myTimeTag & ".png"

        End If

    End Function
    ''' <summary>
    ''' Items are "^"-separated, and fields within an item are "|"-separated: 1 is the image, 2 the
    ''' title and 3 the description. Items without an image take no slot, and an item with fewer
    ''' than four fields throws, so the items after it are not loaded. Text of ten characters or
    ''' fewer changes nothing, and lblInfo keeps "Loading list...".
    ''' </summary>
    Private Sub AddClothingItems(ByVal wdrItems As String)
        Dim myClotheItem, strImgItem, strTitleItem, strDescrItem As String
        lblInfo.Text = "Loading list..."
        Dim intItem As Integer
        Try
            If wdrItems.Length > 10 Then
                Dim myArrWdrClotheItem() As String = wdrItems.Split("^")
                For Each myClotheItem In myArrWdrClotheItem
                    If myClotheItem <> "" Then
                        Dim myWdrItem() As String = myClotheItem.Split("|")
                        strImgItem = myWdrItem(1)
                        strTitleItem = myWdrItem(2)
                        strDescrItem = myWdrItem(3)
                        If strImgItem <> "" Then
                            intItem = intItem + 1
                            cmdFillClothes(CStr(intItem), itemImgDomain & "clothes/" & strImgItem, strTitleItem, strDescrItem)
                        End If

                    End If
                Next
                ' Fills the unused slots up to 6 with a blank image: four loaded items give
                ' intItem 5, which fills slots 5 and 6. With more than six items, slots above 6
                ' are ignored by cmdFillClothes, and this loop starts past 6 and does nothing.
                intItem = intItem + 1
                For intItem = intItem To 6

                    cmdFillClothes(CStr(intItem), itemImgDomain & "clothes/_blank.png", "", "")
                Next
                ' Month name, two-digit day, year and a 24-hour clock without a padded hour.
                lblInfo.Text = " last update " & Date.Now.ToString("MMMM dd, yyyy H:mm")
            End If
        Catch ex As Exception
            lblInfo.Text = "Issues..." & ex.Message

        End Try


    End Sub
    ''' <summary>
    ''' i is text, compared with integer cases through implicit conversion, so "1" matches Case 1;
    ''' any other value does nothing. Download errors reach AddClothingItems' Catch.
    ''' </summary>
    Function cmdFillClothes(ByVal i As String, ByVal imgSrc As String, ByVal txtTitleVal As String, ByVal txtDescrVal As String)
        Select Case i

            Case 1
                LoadImageFromUrl(imgSrc, picWdr1)
                txtWdrTitle1.Text = txtTitleVal
                txtWdrDet1.Text = txtDescrVal
            Case 2
                LoadImageFromUrl(imgSrc, picWdr2)
                txtWdrTitle2.Text = txtTitleVal
                txtWdrDet2.Text = txtDescrVal
            Case 3
                LoadImageFromUrl(imgSrc, picWdr3)
                txtWdrTitle3.Text = txtTitleVal
                txtWdrDet3.Text = txtDescrVal
            Case 4
                LoadImageFromUrl(imgSrc, picWdr4)
                txtWdrTitle4.Text = txtTitleVal
                txtWdrDet4.Text = txtDescrVal
            Case 5
                LoadImageFromUrl(imgSrc, picWdr5)
                txtWdrTitle5.Text = txtTitleVal
                txtWdrDet5.Text = txtDescrVal
            Case 6
                LoadImageFromUrl(imgSrc, picWdr6)
                txtWdrTitle6.Text = txtTitleVal
                txtWdrDet6.Text = txtDescrVal
        End Select
    End Function

    ''' <summary>
    ''' "/" divides as Double, and CInt rounds to the nearest integer: 21 gives 37.8 + 32 = 69.8,
    ''' which becomes 70, and -3 gives 26.6, which becomes 27.
    ''' </summary>
    Function toFarh(ByVal cVal As Integer)
        Try
            Return CInt((cVal * 9) / 5 + 32)
        Catch ex As Exception

        End Try

    End Function

    Private Sub txtLocation_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocation.GotFocus
        txtLocation.Focus()
        ' Selecting everything on focus lets typing replace the old location.
        txtLocation.SelectAll()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The first tick comes after the designer interval, and every later one is an hour
        ' (3,600,000 ms) apart.
        Timer1.Interval = 3600000
        Timer1.Enabled = True
        updateWdr()
    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dim response As MsgBoxResult = MsgBox("Quit WeatherDress.me?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Close application")
        ' No hides the form to the tray and cancels the close, and Yes lets it close.
        If response = MsgBoxResult.No Then
            Me.Visible = False
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Refreshes from the tray menu, then hides the window again.
    ''' </summary>
    Private Sub updateWdr_me_Click(sender As System.Object, e As System.EventArgs) Handles updateWdr_me.Click
        updateWdr()
        wdrNotify.ShowBalloonTip(4)

        Me.Visible = False
    End Sub

    Private Sub wdrNotify_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles wdrNotify.MouseDoubleClick
        Me.Show()
        Me.Focus()
        Me.WindowState = FormWindowState.Normal
        Me.Visible = True
    End Sub

    Private Sub showMeWdr_Click(sender As System.Object, e As System.EventArgs) Handles showMeWdr.Click
        Me.Show()
        Me.Focus()
        Me.WindowState = FormWindowState.Normal
        Me.Visible = True
    End Sub

    Private Sub cbxRunStart_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbxRunStart.CheckedChanged
        myStartup("yes")
    End Sub
    ''' <summary>
    ''' When checked, it writes the entry assembly's path under the current user's Run key, so
    ''' Windows starts the program at logon; when unchecked, it deletes that value.
    ''' </summary>
    Sub myStartup(ByVal start As String)
        If cbxRunStart.Checked = True Then

            AddCurrentKey("WeatherDress.me (SyvoTia)", System.Reflection.Assembly.GetEntryAssembly.Location)

        Else

            RemoveCurrentKey("WeatherDress.me (SyvoTia)")
        End If
        If start = "start" Then

        End If
    End Sub
    Private Sub AddCurrentKey(ByVal name As String, ByVal path As String)
        Dim rk As RegistryKey = _
        Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' OpenSubKey was asked for write access, which SetValue needs.
        rk.SetValue(name, path)
        rk.Close()

    End Sub

    Private Sub RemoveCurrentKey(ByVal name As String)
        Dim rk As RegistryKey = _
        Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' False means a missing value is not an error.
        rk.DeleteValue(name, False)
        rk.Close()
    End Sub

    Private Sub VisitWdr_Click(sender As System.Object, e As System.EventArgs) Handles VisitWdr.Click
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("http://www.clothing-forecast.example")

        p.Start()
    End Sub

    ''' <summary>
    ''' Only saves the unit; the lists keep their old units until updateWdr runs again.
    ''' </summary>
    Private Sub ddlTemp_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ddlTemp.SelectedIndexChanged
        My.Computer.Registry.SetValue(myRegPath, "tempSetting", ddlTemp.SelectedIndex.ToString)

    End Sub

    ''' <summary>
    ''' Clothing depends on the gender index, so the whole forecast is refreshed.
    ''' </summary>
    Private Sub ddlGender_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ddlGender.SelectedIndexChanged
        My.Computer.Registry.SetValue(myRegPath, "genderSetting", ddlGender.SelectedIndex.ToString)
        updateWdr()

    End Sub

    Private Sub btnWeatherDress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("http://short-link.example/")
        p.Start()
        Me.Visible = False
    End Sub



    Private Sub btnWallPaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWallPaper.Click
        ' Each click opens another non-modal wallpaper window.
        Dim myWP As New WallpaperForm
        myWP.Show()
    End Sub


    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Process.Start("http://www.yr.no/soek/soek.aspx?sted=" & txtLocation.Text)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Process.Start("http://www.outfit-advice.example")

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Process.Start("http://www.software-studio.example")

    End Sub

    Private Sub btnForecastMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForecastMe.Click
        Try
            Dim twitt As New WebServices.WeatherDressService

            ' Sends only when the report has more than 5 characters and the name more than 1; Mid
            ' cuts the name and city to 50 characters and the report to 300.
            If (txtTwittReport.Text.Length > 5 And txtName.Text.Length > 1) Then
                Dim myName As String = Mid(txtName.Text, 1, 50)
                Dim myReport As String = Mid(txtTwittReport.Text, 1, 300)
                Dim myCity As String = Mid(txtLocation.Text, 1, 50)
                twitt.addReportItems(myCity, myReport, myName)
                ' Clearing the box raises txtTwittReport_TextChanged, which disables the button
                ' again.
                txtTwittReport.Text = ""
                GroupBox2.Text = "Thanks for the update the weather local report for  " & txtLocation.Text

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' UTF-8 bytes to Base64: "hi" gives "aGk=".
    ''' </summary>
    Public Function base64Encode(ByVal data As String) As String
        Dim encData_byte(data.Length - 1) As Byte
        encData_byte = System.Text.Encoding.UTF8.GetBytes(data)
        Return Convert.ToBase64String(encData_byte)
    End Function

    ''' <summary>
    ''' Convert.FromBase64String throws on malformed input; the decoder counts the characters first
    ''' and then fills an array of exactly that size, so "aGk=" returns "hi".
    ''' </summary>
    Public Function base64Decode(ByVal data As String) As String
        Dim encoder As New System.Text.UTF8Encoding()
        Dim utf8Decode As System.Text.Decoder = encoder.GetDecoder()

        Dim todecode_byte() As Byte = _
            Convert.FromBase64String(data)
        Dim charCount As Integer = _
            utf8Decode.GetCharCount(todecode_byte, _
            0, todecode_byte.Length)
        Dim decoded_char(charCount - 1) As Char
        utf8Decode.GetChars(todecode_byte, 0, _
            todecode_byte.Length, decoded_char, 0)
        Return New String(decoded_char)
    End Function

    Private Sub txtTwittReport_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTwittReport.TextChanged
        ' The same threshold the click handler checks before sending.
        If txtTwittReport.Text.Length > 5 Then
            btnForecastMe.Enabled = True
        Else
            btnForecastMe.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        pnlUserReports.Visible = False
    End Sub

    Private Sub btnTwitter_Click(sender As System.Object, e As System.EventArgs) Handles btnTwitter.Click
        pnlUserReports.Visible = True
        Dim twitt As New WebServices.WeatherDressService
        Dim myCity As String = Mid(txtLocation.Text, 1, 50)
        Dim twittItems As String = twitt.getReportItems(myCity)
        ' "^" separates reports and becomes a new line, and "|" separates fields and becomes a
        ' space.
        RichTextBox1.Text = twittItems.Replace("^", vbNewLine).Replace("|", " ")

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        getMap()


    End Sub
    ''' <summary>
    ''' Repeats the location lookup from updateWdr to set myLat and myLong, then builds a Bing Maps
    ''' page centred on them at zoom 8 with a draggable pushpin. The coordinates go into the script
    ''' as they are, so they must be valid JavaScript numbers. Dropping the pin only changes the
    ''' script's url variable inside the page.
    ''' </summary>
    Public Sub getMap()
        pnlMap.Visible = True
        pnlMap.Left = 12

        Dim myMapScript As String
        Dim myApiKey As String = "YOUR_BING_MAPS_KEY"
        Dim myLcInfo As String
        Dim myLcDetails(), myLcCoordinates() As String
        myLcInfo = myWdr.getLocationDetails(txtLocation.Text)
        myLcDetails = myLcInfo.Split(",")

        myLcCoordinates = myLcDetails(3).Split("|")
        myLat = myLcCoordinates(0)
        myLong = myLcCoordinates(1)

        myMapScript = "<script type='text/javascript' src='http://ecn.dev.virtualearth.net/mapcontrol/mapcontrol.ashx?v=7.0'></script>" & _
        "<script type='text/javascript'>  var map = null; var domain='http://clothing-forecast.example/';" & vbTab & "var wIcon=domain+'images/yr/';" & vbTab & "var url=domain+'json.aspx?lat=21&lng=21&days=1';   function GetMap() " & _
            " { map = new Microsoft.Maps.Map(document.getElementById('mapDiv'), { credentials: '" & myApiKey & "', center: new Microsoft.Maps.Location(" & myLat & ", " & myLong & "), zoom: 8}); " & _
            "  }function addPin() { if(map.getCenter()) { var pin = new Microsoft.Maps.Pushpin(map.getCenter(), {draggable: true});  " & _
            " Microsoft.Maps.Events.addHandler(pin, 'mouseup', DisplayLoc);  " & _
            " map.entities.push(pin); " & _
            " } }function DisplayLoc(e){ if (e.targetType == 'pushpin'){  var pinLoc = e.target.getLocation(); " & _
            " url=domain+'json.aspx?lat='+pinLoc.latitude+'&lng='+pinLoc.longitude+'&days=1' ; " & _
            " } }function setInfoBoxHTMLContent(myURL){ " & _
            "  var infoboxOptions = {title:'Infobox Title', description:'Infobox '+myURL+' description'}; " & _
            " var defaultInfobox = new Microsoft.Maps.Infobox(map.getCenter(), infoboxOptions );   " & _
            "  map.entities.push(defaultInfobox);  " & _
            " }</script> "

        ' onload runs GetMap before addPin, since addPin reads the map's centre.
        DisplayHtml(WebBrowser1, "<!DOCTYPE html>" & myStyle & _
                    myMapScript & " <body onload='GetMap();addPin();'>" & _
                    " <div id='mapDiv' style='position:relative; width:984px; height:456px;'></div>" & myjQuery & myjQueryAction & "</body></html>")


    End Sub
    ''' <summary>
    ''' Sets DocumentText only after a blank page and an empty Document exist, so the new HTML
    ''' replaces whatever the browser showed before.
    ''' </summary>
    Private Sub DisplayHtml(myBrowser As WebBrowser, ByVal html As String)
        myBrowser.Navigate("about:blank") 'ensure previous page is unloaded
        If myBrowser.Document IsNot Nothing Then
            myBrowser.Document.Write(String.Empty) 'create a Document Object for use below
        End If
        myBrowser.DocumentText = html
        myBrowser.Update()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' While the panel is hidden, updateWdr no longer rebuilds the map.
        pnlMap.Visible = False
    End Sub

End Class
