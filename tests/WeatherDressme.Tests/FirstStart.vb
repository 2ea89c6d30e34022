Module FirstStart

    Public Const SettingsKey As String = "Software\Syvotia\WeatherDressMe\Settings"

    ' A new Form1, shown as on a first start: no settings saved yet.
    Public Function ShowNewForm() As Form1
        Registry.CurrentUser.DeleteSubKeyTree("Software\Syvotia", False)
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Public Function SavedSetting(name As String) As String
        Using key = Registry.CurrentUser.OpenSubKey(SettingsKey)
            Return key.GetValue(name).ToString
        End Using
    End Function

End Module
