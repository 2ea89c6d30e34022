''' <summary>
''' Checks how Form1 fills its forecast list and six clothing slots after a place or choice changes,
''' splitting each list entry on spaces so that field 2 is the temperature and field 3 its unit. The
''' temperature and condition boxes must echo the chosen entry's fields. AssertClothing asks the
''' form's own myWdr client for that entry's items by band, condition code and gender, and expects
''' three to six of them in slot order, then blanks. Fahrenheit entries must equal CInt(c * 9 / 5 +
''' 32) of the Celsius ones, so 10 °C becomes 50. An unknown place must leave the list and label as
''' they were.
''' </summary>
Public Class WeatherTests

    Private Function Entries(form As Form1) As String()
        Return form.lstWeatherForecast.Items.Cast(Of ListViewItem).Select(Function(item) item.Text).ToArray()
    End Function

    Private Function UpdateFor(form As Form1, place As String) As String()
        form.txtLocation.Text = place
        form.btnWdr.PerformClick()
        Return Entries(form)
    End Function

    ' The six clothing slots hold the service's items for the shown weather and the gender, then blanks.
    Private Sub AssertClothing(form As Form1, entry As String, gender As String)
        Dim fields = entry.Split(" "c)
        Dim band = form.myWdr.getCodeTemp(CInt(fields(2)), fields(3)).ToString
        Dim items = form.myWdr.getWdrItems(band, form.myWdr.getCodeCondYr(CInt(fields(7))).ToString, gender).ToString.Split("^"c)
        Dim titles = {form.txtWdrTitle1, form.txtWdrTitle2, form.txtWdrTitle3, form.txtWdrTitle4, form.txtWdrTitle5, form.txtWdrTitle6}
        Dim texts = {form.txtWdrDet1, form.txtWdrDet2, form.txtWdrDet3, form.txtWdrDet4, form.txtWdrDet5, form.txtWdrDet6}
        Assert.That(items.Length, [Is].InRange(3, 6))
        For slot = 0 To 5
            Dim item = If(slot < items.Length, items(slot).Split("|"c), {"", "", "", ""})
            Assert.AreEqual(item(2), titles(slot).Text)
            Assert.AreEqual(item(3), texts(slot).Text)
        Next
    End Sub

    <Test>
    Public Sub UpdateForATypedPlaceShowsItsForecastAndClothing()
        Using form = ShowNewForm()
            Dim oslo = Entries(form)
            Dim forecast = UpdateFor(form, "bergen")
            Assert.AreEqual("Bergen", form.txtLocation.Text)
            Assert.AreEqual("Bergen", SavedSetting("location"))
            Assert.AreEqual("Bergen, Hordaland NO", form.Label1.Text)
            Assert.That(forecast(0), Does.StartWith(Date.Today.ToString("yyyy-MM-dd ")))
            Dim first = forecast(0).Split(" "c)
            Assert.AreEqual(first(2) & " °C", form.txtTemp.Text)
            Assert.AreEqual(first(6) & vbNewLine & first(5) & " " & first(4), form.txtCond.Text)
            AssertClothing(form, forecast(0), "0")

            ' An unknown place keeps what was shown.
            UpdateFor(form, "Atlantis")
            Assert.AreEqual("Bergen, Hordaland NO", form.Label1.Text)
            CollectionAssert.AreEqual(forecast, Entries(form))

            ' A system culture with a decimal comma reads the service's coordinates alike.
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("nb-NO")
            Try
                CollectionAssert.AreEqual(oslo, UpdateFor(form, "Oslo"))
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub

    <Test>
    Public Sub ALongerPeriodReachesItsLastDay()
        Using form = ShowNewForm()
            Dim shortForecast = Entries(form)
            form.lstForecast.SelectedIndex = 2
            Dim longForecast = Entries(form)
            Assert.Greater(longForecast.Length, shortForecast.Length)
            Assert.That(longForecast.Last(), Does.StartWith(Date.Today.AddDays(6).ToString("yyyy-MM-dd ")))
        End Using
    End Sub

    <Test>
    Public Sub FahrenheitShowsConvertedTemperaturesAndIsSaved()
        Using form = ShowNewForm()
            Dim celsius = Entries(form)
            form.ddlTemp.SelectedIndex = 1
            Dim fahrenheit = UpdateFor(form, "Oslo")
            Assert.AreEqual("1", SavedSetting("tempSetting"))
            For i = 0 To celsius.Length - 1
                Dim c = celsius(i).Split(" "c), f = fahrenheit(i).Split(" "c)
                Assert.AreEqual("°F", f(3))
                Assert.AreEqual(CInt(CInt(c(2)) * 9 / 5 + 32).ToString, f(2))
            Next
            Assert.AreEqual(fahrenheit(0).Split(" "c)(2) & " °F", form.txtTemp.Text)
            AssertClothing(form, celsius(0), "0")
        End Using
    End Sub

    <Test>
    Public Sub WomanGetsWomensClothingAndIsSaved()
        Using form = ShowNewForm()
            form.ddlGender.SelectedIndex = 1
            Assert.AreEqual("1", SavedSetting("genderSetting"))
            AssertClothing(form, Entries(form)(0), "1")
        End Using
    End Sub

    <Test>
    Public Sub ChoosingAnEntryShowsItsWeather()
        Using form = ShowNewForm()
            Dim chosen = form.lstWeatherForecast.Items(2)
            chosen.Selected = True
            Dim fields = chosen.Text.Split(" "c)
            Assert.AreEqual(fields(2) & " °C", form.txtTemp.Text)
            Assert.AreEqual(fields(6) & vbNewLine & fields(5) & " " & fields(4), form.txtCond.Text)
        End Using
    End Sub

End Class
