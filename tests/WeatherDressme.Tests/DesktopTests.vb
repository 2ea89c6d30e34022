''' <summary>
''' Checks Form1's ties to the desktop, each test starting from ShowNewForm so that no saved
''' settings carry over. Ticking cbxRunStart must write the entry assembly's path under the current
''' user's Run key, and unticking it must remove that value. The test uses the real registry of the
''' machine that runs it. The tray menu's update item must show the place found for the typed text,
''' after which the form is not visible, and showMeWdr must reveal the form again. Button2 must show
''' pnlMap at left 12 with myLat "59.913", and Button3 must hide it.
''' </summary>
Public Class DesktopTests

    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    <Test>
    Public Sub StartWithTheSystemWritesAndRemovesTheRunValue()
        ' Windows always has the Run key; Mono's registry gets it made, as the start command does.
        Registry.CurrentUser.CreateSubKey(RunKey).Close()
        Using form = ShowNewForm()
            form.cbxRunStart.Checked = True
            Using key = Registry.CurrentUser.OpenSubKey(RunKey)
                Assert.AreEqual(Reflection.Assembly.GetEntryAssembly.Location, key.GetValue("WeatherDress.me (SyvoTia)"))
            End Using
            form.cbxRunStart.Checked = False
            Using key = Registry.CurrentUser.OpenSubKey(RunKey)
                Assert.IsNull(key.GetValue("WeatherDress.me (SyvoTia)"))
            End Using
        End Using
    End Sub

    <Test>
    Public Sub TrayMenuUpdatesAndHidesThenShows()
        Using form = ShowNewForm()
            form.txtLocation.Text = "Cairo"
            form.updateWdr_me.PerformClick()
            Assert.AreEqual("Cairo, Cairo EG", form.Label1.Text)
            Assert.IsFalse(form.Visible)
            form.showMeWdr.PerformClick()
            Assert.IsTrue(form.Visible)
        End Using
    End Sub

    <Test>
    Public Sub MapOpensAtTheLeftAndHides()
        Using form = ShowNewForm()
            form.Button2.PerformClick()
            Assert.IsTrue(form.pnlMap.Visible)
            Assert.AreEqual(12, form.pnlMap.Left)
            Assert.AreEqual("59.913", form.myLat)
            form.Button3.PerformClick()
            Assert.IsFalse(form.pnlMap.Visible)
        End Using
    End Sub

End Class
