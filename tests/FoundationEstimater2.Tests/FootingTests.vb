Imports FoundationEstimater2

Public Class FootingTests
    ''' <summary>
    ''' New comes before the entries, so the bound controls already sit on the job's new row when
    ''' Save writes them back; ticking the pump box sends a Boolean through the round trip.
    ''' </summary>
    Private Shared Sub SaveJob(ByVal main As MainForm, ByVal job As String, ByVal length As String)
        main.MenuFooting.PerformClick()
        main.TxtJobNumber.Text = job
        main.BtnNew.PerformClick()
        main.FootingForm.TxtF1Lf.Text = length
        main.FootingForm.CboF1Size.Text = "8x16"
        main.FootingForm.CbFtgPump.Checked = True
        main.BtnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedJobIsFoundBySearchAfterARestart()
        UseFreshDatabase()
        ' The first main form is disposed before the second is made, so the second sees only what
        ' Save put in the database.
        Using main As New MainForm
            main.Show()
            SaveJob(main, "201", "120")
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuFooting.PerformClick()
            main.TxtJobNumber.Text = "201"
            main.BtnSearch.PerformClick()
            Assert.Equal("201", main.FootingForm.TxtFtgIdNumber.Text)
            Assert.Equal("120", main.FootingForm.TxtF1Lf.Text)
            Assert.Equal("8x16", main.FootingForm.CboF1Size.Text)
            Assert.True(main.FootingForm.CbFtgPump.Checked)
            ' Job 202 was never saved, so searching for it leaves the footing table with no rows.
            main.TxtJobNumber.Text = "202"
            main.BtnSearch.PerformClick()
            Assert.Equal(0, main.FootingForm.DataSet11.DataFtg.Count)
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
            main.MenuFooting.PerformClick()
            main.BtnLoad.PerformClick()
            ' Previous at the first job stays there, showing its length of 100; two Nexts stop on
            ' job 2, the last, and one Previous returns to job 1.
            main.BtnPrevious.PerformClick()
            Assert.Equal("100", main.FootingForm.TxtF1Lf.Text)
            main.BtnNext.PerformClick()
            main.BtnNext.PerformClick()
            Assert.Equal("200", main.FootingForm.TxtF1Lf.Text)
            Assert.Equal("2", main.FootingForm.TxtFtgIdNumber.Text)
            main.BtnPrevious.PerformClick()
            Assert.Equal("1", main.FootingForm.TxtFtgIdNumber.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEntries()
        Using main As New MainForm
            main.Show()
            main.FootingForm.TxtPierNo.Text = "4"
            ' The doubled quote is Visual Basic's escape, so the box gets the text 24".
            main.FootingForm.CboF2Dowel.Text = "24"""
            main.FootingForm.CbFtgHW.Checked = True
            main.BtnClear.PerformClick()
            Assert.Equal("", main.FootingForm.TxtPierNo.Text)
            Assert.Equal("", main.FootingForm.CboF2Dowel.Text)
            Assert.False(main.FootingForm.CbFtgHW.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub LeaveRefusesWhatIsNotANumberAndPassesABlank()
        ' The form is made on its own, with no main form; leaving the box holding "four" shows one
        ' ERROR dialog and empties it, and leaving it blank shows none.
        Using form As New Footing
            form.TxtPierNo.Text = "four"
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() UserEvent(form.TxtPierNo, "Leave")).ToArray())
            Assert.Equal("", form.TxtPierNo.Text)
            Assert.Empty(DialogsShownBy(Sub() UserEvent(form.TxtPierNo, "Leave")))
        End Using
    End Sub
End Class
