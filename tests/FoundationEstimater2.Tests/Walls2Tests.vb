Imports FoundationEstimater2

''' <summary>
''' Follows the slab pattern against walls2: save in one MainForm, then search or load in a second
''' one backed by the same database file.
''' </summary>
Public Class Walls2Tests
    ''' <summary>
    ''' Saves a job with the given length, bar size "#5" typed as combo text, and foam checked. The
    ''' job number is typed before New, and the entries after it.
    ''' </summary>
    Private Shared Sub SaveJob(ByVal main As MainForm, ByVal job As String, ByVal length As String)
        main.MenuWalls2.PerformClick()
        main.TxtJobNumber.Text = job
        main.BtnNew.PerformClick()
        main.Walls2Form.TxtW6Lf.Text = length
        main.Walls2Form.CboW8BarSize.Text = "#5"
        main.Walls2Form.CBW7Foam.Checked = True
        main.BtnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedJobIsFoundBySearchAfterARestart()
        UseFreshDatabase()
        Using main As New MainForm
            main.Show()
            SaveJob(main, "401", "48")
        End Using
        Using main As New MainForm
            main.Show()
            main.MenuWalls2.PerformClick()
            main.TxtJobNumber.Text = "401"
            ' Text, combo text and check state must all come back as SaveJob set them.
            main.BtnSearch.PerformClick()
            Assert.Equal("48", main.Walls2Form.TxtW6Lf.Text)
            Assert.Equal("#5", main.Walls2Form.CboW8BarSize.Text)
            Assert.True(main.Walls2Form.CBW7Foam.Checked)
            ' Job 402 was never saved, so DataWalls2 must end up empty.
            main.TxtJobNumber.Text = "402"
            main.BtnSearch.PerformClick()
            Assert.Equal(0, main.Walls2Form.DataSet11.DataWalls2.Count)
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
            main.MenuWalls2.PerformClick()
            ' Previous right after Load stays on the first job, 100. The first Next reaches 200
            ' and the second stays there. One Previous then goes back to 100.
            main.BtnLoad.PerformClick()
            main.BtnPrevious.PerformClick()
            Assert.Equal("100", main.Walls2Form.TxtW6Lf.Text)
            main.BtnNext.PerformClick()
            main.BtnNext.PerformClick()
            Assert.Equal("200", main.Walls2Form.TxtW6Lf.Text)
            main.BtnPrevious.PerformClick()
            Assert.Equal("100", main.Walls2Form.TxtW6Lf.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEntries()
        Using main As New MainForm
            main.Show()
            ' Clear must empty a text box, a combo's free text and a check box.
            main.Walls2Form.TxtW8Wind2.Text = "2"
            main.Walls2Form.CboW7Size.Text = "8"" x 4'"
            main.Walls2Form.CBW6Drain.Checked = True
            main.BtnClear.PerformClick()
            Assert.Equal("", main.Walls2Form.TxtW8Wind2.Text)
            Assert.Equal("", main.Walls2Form.CboW7Size.Text)
            Assert.False(main.Walls2Form.CBW6Drain.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub LeaveRefusesWhatIsNotANumberAndPassesABlank()
        ' The walls2 form is created alone and never shown. UserEvent raises Leave on it directly.
        Using form As New walls2
            form.TxtW7Lf.Text = "x"
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() UserEvent(form.TxtW7Lf, "Leave")).ToArray())
            Assert.Equal("", form.TxtW7Lf.Text)
            ' Once the box has been emptied, a second Leave must pass without any dialog.
            Assert.Empty(DialogsShownBy(Sub() UserEvent(form.TxtW7Lf, "Leave")))
        End Using
    End Sub
End Class
