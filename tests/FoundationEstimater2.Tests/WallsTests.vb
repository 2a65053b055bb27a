Imports FoundationEstimater2

''' <summary>
''' Covers the view opened by MenuWalls and held in WallsForm. Anything saved is checked from a
''' second MainForm, after the first has been disposed.
''' </summary>
Public Class WallsTests
    ''' <summary>
    ''' Saves a job with the given length, CboW5Size typed as free text, and the shoe box checked.
    ''' The job number goes in before New.
    ''' </summary>
    Private Shared Sub SaveJob(ByVal main As MainForm, ByVal job As String, ByVal length As String)
        main.MenuWalls.PerformClick()
        main.TxtJobNumber.Text = job
        main.BtnNew.PerformClick()
        main.WallsForm.TxtW1Lf.Text = length
        main.WallsForm.CboW5Size.Text = "8"" x 8'"
        main.WallsForm.CbW3Shoe.Checked = True
        main.BtnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedJobIsFoundBySearchAfterARestart()
        UseFreshDatabase()
        Using main As New MainForm
            main.Show()
            SaveJob(main, "301", "64")
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuWalls.PerformClick()
            main.TxtJobNumber.Text = "301"
            main.BtnSearch.PerformClick()
            ' TextBox2 is expected to show the job number that was found.
            Assert.Equal("301", main.WallsForm.TextBox2.Text)
            Assert.Equal("64", main.WallsForm.TxtW1Lf.Text)
            Assert.Equal("8"" x 8'", main.WallsForm.CboW5Size.Text)
            Assert.True(main.WallsForm.CbW3Shoe.Checked)
            main.TxtJobNumber.Text = "302"
            main.BtnSearch.PerformClick()
            ' Job 302 was never saved, so the search must leave DataWall empty.
            Assert.Equal(0, main.WallsForm.DataSet11.DataWall.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedJobTakesAnotherEditAndSave()
        UseFreshDatabase()
        Using main As New MainForm
            main.Show()
            SaveJob(main, "303", "64")
            main.WallsForm.TxtW1Lf.Text = "70"
            main.BtnSave.PerformClick()
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuWalls.PerformClick()
            main.TxtJobNumber.Text = "303"
            main.BtnSearch.PerformClick()
            Assert.Equal("70", main.WallsForm.TxtW1Lf.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadBringsAllJobsAndNextAndPreviousStopAtTheEnds()
        UseFreshDatabase()
        Using main As New MainForm
            main.Show()
            SaveJob(main, "1", "100")
            SaveJob(main, "2", "200")
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuWalls.PerformClick()
            ' Previous straight after Load stays at 100. Two Nexts stop at 200, and one Previous
            ' goes back, which TextBox2 shows as job 1.
            main.BtnLoad.PerformClick()
            main.BtnPrevious.PerformClick()
            Assert.Equal("100", main.WallsForm.TxtW1Lf.Text)
            main.BtnNext.PerformClick()
            main.BtnNext.PerformClick()
            Assert.Equal("200", main.WallsForm.TxtW1Lf.Text)
            main.BtnPrevious.PerformClick()
            Assert.Equal("1", main.WallsForm.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEntries()
        Using main As New MainForm
            main.Show()
            ' Clear must empty a text box, a combo's free text and the pump check box.
            main.WallsForm.TxtW4HBar.Text = "3"
            main.WallsForm.CboW2VBar.Text = "24"""
            main.WallsForm.CbWallPump.Checked = True
            main.BtnClear.PerformClick()
            Assert.Equal("", main.WallsForm.TxtW4HBar.Text)
            Assert.Equal("", main.WallsForm.CboW2VBar.Text)
            Assert.False(main.WallsForm.CbWallPump.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub LeaveRefusesWhatIsNotANumberAndPassesABlank()
        ' Walls1 is built alone and never shown. A non-number empties TxtW1Lf with one ERROR
        ' dialog, and a second Leave on the blank box shows none.
        Using form As New Walls1
            form.TxtW1Lf.Text = "ten"
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() UserEvent(form.TxtW1Lf, "Leave")).ToArray())
            Assert.Equal("", form.TxtW1Lf.Text)
            Assert.Empty(DialogsShownBy(Sub() UserEvent(form.TxtW1Lf, "Leave")))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyOneEdgeInsulationStaysChecked()
        Using form As New Walls1
            form.Show()
            ' UserEvent raises Click through OnClick. Checking CB2Insul must uncheck CB4Insul, and
            ' the reverse, so only one of the two stays checked.
            UserEvent(form.CB4Insul, "Click")
            UserEvent(form.CB2Insul, "Click")
            Assert.True(form.CB2Insul.Checked)
            Assert.False(form.CB4Insul.Checked)
            UserEvent(form.CB4Insul, "Click")
            Assert.True(form.CB4Insul.Checked)
            Assert.False(form.CB2Insul.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub WallReportHasTheFiveSectionsAndPrintsFromTheMainWindow()
        ' CachedWallReport must create a WallReport. Its five named sections must be the same
        ' objects as the definition's sections, in the same order.
        Dim report As WallReport = CType(New CachedWallReport().CreateReport(), WallReport)
        Dim sections = report.ReportDefinition.Sections
        Assert.Equal(5, sections.Count)
        Assert.Equal(New Object() {sections(0), sections(1), sections(2), sections(3), sections(4)},
                     New Object() {report.Section1, report.Section2, report.Section3, report.Section4, report.Section5})
        ' The menu item is only clicked, with no assertion after it. The test passes as long as
        ' printing the wall report from a fresh MainForm throws nothing.
        Using main As New MainForm
            main.MenuWallsReport.PerformClick()
        End Using
    End Sub
End Class
