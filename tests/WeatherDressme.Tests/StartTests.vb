Public Class StartTests

    Private Const SettingsKey As String = "Software\Syvotia\WeatherDressMe\Settings"

    <Test>
    Public Sub FirstStartWritesAndShowsDefaultsThenShowsTheSavedPlace()
        Registry.CurrentUser.DeleteSubKeyTree("Software\Syvotia", False)
        Using form As New Form1
            form.Show()
            Using key = Registry.CurrentUser.OpenSubKey(SettingsKey)
                Assert.AreEqual("Oslo", key.GetValue("location"))
                Assert.AreEqual("0", key.GetValue("tempSetting").ToString)
                Assert.AreEqual("0", key.GetValue("genderSetting").ToString)
            End Using
            Assert.AreEqual("Oslo", form.txtLocation.Text)
            Assert.AreEqual(0, form.ddlTemp.SelectedIndex)
            Assert.AreEqual(0, form.ddlGender.SelectedIndex)
        End Using

        Registry.SetValue("HKEY_CURRENT_USER\" & SettingsKey, "location", "Tromsø")
        Using form As New Form1
            form.Show()
            Assert.AreEqual("Tromsø", form.txtLocation.Text)
        End Using
    End Sub

End Class
