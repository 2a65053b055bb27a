Public Class MainFormTests
    <Fact>
    Public Sub MenuOpensAboutAndItsOkHidesIt()
        Using main As New FoundationEstimater2.MainForm
            main.Show()
            main.MenuAbout.PerformClick()
            Assert.True(main.AboutForm.Visible)
            main.AboutForm.Button1.PerformClick()
            Assert.False(main.AboutForm.Visible)
        End Using
    End Sub
End Class
