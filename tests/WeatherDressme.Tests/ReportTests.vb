''' <summary>
''' Checks the report flow. The send button stays disabled for "Windy" and enables for "Windy and
''' wet". Sending clears the box, and the reports panel then lists the text after the name. The list
''' for another place, here Bergen, leaves it out.
''' </summary>
Public Class ReportTests

    <Test>
    Public Sub ASentReportShowsForItsPlaceOnly()
        Using form = ShowNewForm()
            form.txtName.Text = "Kari"
            form.txtTwittReport.Text = "Windy"
            Assert.IsFalse(form.btnForecastMe.Enabled)
            form.txtTwittReport.Text = "Windy and wet"
            Assert.IsTrue(form.btnForecastMe.Enabled)
            form.btnForecastMe.PerformClick()
            Assert.AreEqual("", form.txtTwittReport.Text)

            form.btnTwitter.PerformClick()
            Assert.IsTrue(form.pnlUserReports.Visible)
            StringAssert.Contains(" Kari Windy and wet", form.RichTextBox1.Text)

            form.txtLocation.Text = "Bergen"
            form.btnTwitter.PerformClick()
            StringAssert.DoesNotContain("Windy and wet", form.RichTextBox1.Text)
        End Using
    End Sub

End Class
