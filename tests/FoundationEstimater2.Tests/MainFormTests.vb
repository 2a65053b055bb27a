<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above turns off parallel runs, so these tests run one after another and
''' never share forms or dialogs with each other.
''' </summary>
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

    <Fact>
    Public Sub CustomersKeepsItsTextOverCloseAndASecondShowing()
        Using main As New FoundationEstimater2.MainForm
            main.Show()
            main.MenuCustomers.PerformClick()
            Assert.True(main.CustomersForm.Visible)
            ' The close button must sit wholly inside the form's client area, so it is not clipped
            ' off the window.
            Assert.True(main.CustomersForm.ClientRectangle.Contains(main.CustomersForm.BtnClose.Bounds))
            ' Text typed before Close must still be there on the second showing. The test
            ' therefore expects Close to hide CustomersForm and the menu to show that same
            ' instance again.
            main.CustomersForm.TxtHPhone.Text = "555-0100"
            main.CustomersForm.BtnClose.PerformClick()
            Assert.False(main.CustomersForm.Visible)
            main.MenuCustomers.PerformClick()
            Assert.True(main.CustomersForm.Visible)
            Assert.Equal("555-0100", main.CustomersForm.TxtHPhone.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AJobNumberThatIsNotANumberGetsTheMessage()
        Using main As New FoundationEstimater2.MainForm
            main.Show()
            main.TxtJobNumber.Text = "12a"
            ' DialogsShownBy closes each modal dialog and returns its caption. For "12a", Search
            ' and New must each show exactly one dialog, captioned ERROR.
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() main.BtnSearch.PerformClick()).ToArray())
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() main.BtnNew.PerformClick()).ToArray())
            ' Eleven digits, all numeric, must still be refused like a non-number.
            main.TxtJobNumber.Text = "99999999999"
            Assert.Equal(New String() {"ERROR"}, DialogsShownBy(Sub() main.BtnSearch.PerformClick()).ToArray())
            ' None of the refused searches may have filled the slab table.
            Assert.Equal(0, main.SlabForm.DataSet11.DataSlab.Count)
        End Using
    End Sub
End Class
