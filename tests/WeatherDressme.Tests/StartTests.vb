''' <summary>
''' Checks the first start: after ShowNewForm clears the settings, Form1 must save location Oslo,
''' with temperature and gender settings "0", and show them. A second form must then show Bergen,
''' written straight into the settings key.
''' </summary>
Public Class StartTests

    <Test>
    Public Sub FirstStartWritesAndShowsDefaultsThenShowsTheSavedPlace()
        Using form = ShowNewForm()
            Assert.AreEqual("Oslo", SavedSetting("location"))
            Assert.AreEqual("0", SavedSetting("tempSetting"))
            Assert.AreEqual("0", SavedSetting("genderSetting"))
            Assert.AreEqual("Oslo", form.txtLocation.Text)
            Assert.AreEqual(0, form.ddlTemp.SelectedIndex)
            Assert.AreEqual(0, form.ddlGender.SelectedIndex)
        End Using

        Registry.SetValue("HKEY_CURRENT_USER\" & SettingsKey, "location", "Bergen")
        Using form As New Form1
            form.Show()
            Assert.AreEqual("Bergen", form.txtLocation.Text)
        End Using
    End Sub

End Class
