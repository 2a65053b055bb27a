Imports FoundationEstimater2

''' <summary>
''' Each save happens in one MainForm that is then disposed. Checks run in a second MainForm, so
''' what they find has come back through the database file.
''' </summary>
Public Class SlabTests
    ''' <summary>
    ''' Enters one job as a user would: open the slab view, type the job number, press New, set an
    ''' area and the pump box, then Save. The job number goes in before New, and the entries after
    ''' it.
    ''' </summary>
    Private Shared Sub SaveJob(ByVal main As MainForm, ByVal job As String, ByVal squareFeet As String)
        main.MenuSlab.PerformClick()
        main.TxtJobNumber.Text = job
        main.BtnNew.PerformClick()
        main.SlabForm.TxtS1SF.Text = squareFeet
        main.SlabForm.CbSlabPump.Checked = True
        main.BtnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedJobIsFoundBySearchAfterARestart()
        ' A new temporary file name for each test keeps jobs saved by other tests out of these
        ' searches.
        UseFreshDatabase()
        Using main As New MainForm
            main.Show()
            SaveJob(main, "101", "1200")
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuSlab.PerformClick()
            main.TxtJobNumber.Text = "101"
            main.BtnSearch.PerformClick()
            ' TextBox1 is expected to show the job number that was found.
            Assert.Equal("101", main.SlabForm.TextBox1.Text)
            Assert.Equal("1200", main.SlabForm.TxtS1SF.Text)
            Assert.True(main.SlabForm.CbSlabPump.Checked)
            ' Job 102 was never saved, so this search must leave the slab table empty.
            main.TxtJobNumber.Text = "102"
            main.BtnSearch.PerformClick()
            Assert.Equal(0, main.SlabForm.DataSet11.DataSlab.Count)
        End Using
    End Sub

    <Fact>
    Public Sub LoadBringsAllJobsAndNextAndPreviousStopAtTheEnds()
        UseFreshDatabase()
        Using main As New MainForm
            main.Show()
            ' Jobs 1 and 2 are saved in that order, with areas 100 and 200.
            SaveJob(main, "1", "100")
            SaveJob(main, "2", "200")
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuSlab.PerformClick()
            main.BtnLoad.PerformClick()
            ' Load is expected to land on the first job. Previous there stays at 100. Next moves
            ' to 200, and a second Next stays on job 2, so navigation stops at the ends and does
            ' not wrap.
            Assert.Equal("100", main.SlabForm.TxtS1SF.Text)
            main.BtnPrevious.PerformClick()
            Assert.Equal("100", main.SlabForm.TxtS1SF.Text)
            main.BtnNext.PerformClick()
            Assert.Equal("200", main.SlabForm.TxtS1SF.Text)
            main.BtnNext.PerformClick()
            Assert.Equal("2", main.SlabForm.TextBox1.Text)
            main.BtnPrevious.PerformClick()
            Assert.Equal("1", main.SlabForm.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEntries()
        Using main As New MainForm
            main.Show()
            ' The values go straight into SlabForm without opening the slab menu. Clear must empty
            ' plain text, combo text and check boxes alike.
            main.SlabForm.TxtS1SF.Text = "100"
            main.SlabForm.CboBT1.Text = "24"
            main.SlabForm.CbSlabHW.Checked = True
            main.BtnClear.PerformClick()
            Assert.Equal("", main.SlabForm.TxtS1SF.Text)
            Assert.Equal("", main.SlabForm.CboBT1.Text)
            Assert.False(main.SlabForm.CbSlabHW.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub LeaveRefusesWhatIsNotANumberAndPassesABlank()
        ' The Slab form is built alone and never shown. UserEvent calls the protected OnLeave, so
        ' the Leave check runs without moving focus.
        Using form As New Slab
            form.TxtS1SF.Text = "abc"
            ' A non-number brings one ERROR dialog and empties the box. Leaving the now-blank box
            ' again must show no dialog.
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() UserEvent(form.TxtS1SF, "Leave")).ToArray())
            Assert.Equal("", form.TxtS1SF.Text)
            Assert.Empty(DialogsShownBy(Sub() UserEvent(form.TxtS1SF, "Leave")))
        End Using
    End Sub

    <Fact>
    Public Sub ThicknessBoxesKeepWholeInchesFromTwoToEightAfterRounding()
        Using form As New Slab
            ' Every thickness box gets the same checks. 1.5 rounds to 2 and is kept as typed. 8.6
            ' rounds to 9 and 1 stays 1; both fall outside two to eight, so each brings one dialog
            ' and empties the box. Eleven nines are refused the same way.
            For Each box As TextBox In New TextBox() {form.TxtS1T, form.TxtS2T, form.TxtS3T, form.TxtPT, form.TxtWT}
                box.Text = "1.5"
                Assert.Empty(DialogsShownBy(Sub() UserEvent(box, "Leave")))
                Assert.Equal("1.5", box.Text)
                box.Text = "8.6"
                Assert.Single(DialogsShownBy(Sub() UserEvent(box, "Leave")))
                Assert.Equal("", box.Text)
                box.Text = "1"
                Assert.Single(DialogsShownBy(Sub() UserEvent(box, "Leave")))
                Assert.Equal("", box.Text)
                box.Text = "99999999999"
                Assert.Single(DialogsShownBy(Sub() UserEvent(box, "Leave")))
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub
End Class
