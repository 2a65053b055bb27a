' A form that shows footing records held in DataSet11, loaded either whole by LoadFootingData or
' filtered to a single id by SearchLoad. Forward and Reverse move through the DataFtg rows with
' the form's binding manager for that table. ClearText blanks every input, and the Leave handlers
' clear any non-numeric entry in the numeric text boxes. Closing only hides the form, so the
' instance and its loaded data stay available to be shown again.
Partial Public Class Footing
    Inherits System.Windows.Forms.Form

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' Hiding rather than closing keeps the form from being disposed, so the caller can reuse
        ' the same instance.
        Me.Visible = False
    End Sub

    Public Sub LoadFootingData()
        ' Unlike SearchLoad, this does not clear DataSet11 first, so rows already loaded are kept.
        OleDbDataAdapter2.Fill(DataSet11)
    End Sub

    Public Sub SearchLoad(ByVal IdNumber As Integer)
        ' The select command must define a parameter named "IdNumber", otherwise this lookup
        ' throws before any fill.
        OleDbDataAdapter1.SelectCommand.Parameters.Item("IdNumber").Value = IdNumber
        ' Emptying every table first leaves only the rows for this id; without it, rows from
        ' earlier loads or searches would remain beside the result.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11.DataFtg)
    End Sub


    Public Sub Forward()
        ' The manager comes from the same dataset and member pair that bound controls use, so
        ' changing its position moves every bound control together.
        Dim currencyManager1 As BindingManagerBase = Me.BindingContext(DataSet11, "dataftg")
        ' The Position setter clamps to the last row: with 5 rows at position 4, adding 1 leaves
        ' it at 4.
        currencyManager1.Position += 1
    End Sub

    Public Sub Reverse()
        Dim currencyManager1 As BindingManagerBase = Me.BindingContext(DataSet11, "dataftg")
        ' At the first row, position 0 minus 1 is clamped back to 0.
        currencyManager1.Position -= 1
    End Sub

    Public Sub ClearText()
        TxtFtgIdNumber.Text = ""
        CboF1Size.Text = ""
        ' Text and SelectedIndex are both reset so that neither typed text nor a selected list
        ' item remains in the combo box.
        CboF1Size.SelectedIndex = -1
        TxtF1Lf.Text = ""
        TxtF1Bulk.Text = ""
        TxtF1Waste.Text = ""
        CboF1BarSize.Text = ""
        CboF1BarSize.SelectedIndex = -1
        TxtF1HBar.Text = ""
        CboF1Dowel.Text = ""
        CboF1Dowel.SelectedIndex = -1
        CboF2Size.Text = ""
        CboF2Size.SelectedIndex = -1
        TxtF2Lf.Text = ""
        TxtF2Bulk.Text = ""
        TxtF2Waste.Text = ""
        CboF2BarSize.Text = ""
        CboF2BarSize.SelectedIndex = -1
        TxtF2HBar.Text = ""
        CboF2Dowel.Text = ""
        CboF2Dowel.SelectedIndex = -1
        TxtPierNo.Text = ""
        CboPierSize.Text = ""
        CboPierSize.SelectedIndex = -1
        TxtFtgTotConc.Text = ""
        TxtF1TotBar.Text = ""
        TxtF2TotBar.Text = ""
        ' Every option check box is unchecked as well.
        CbFtgHW.Checked = False
        CbFtgCalcium.Checked = False
        CbFtgPump.Checked = False
        CbFtgHiStrength.Checked = False
        CbFtgAddRebar.Checked = False

    End Sub

#Region "Data Input Validation"

    ''' <summary>
    ''' Blank or numeric text is accepted and left alone. Otherwise the user is warned and the
    ''' field is emptied, while focus still moves on. Every Leave handler below follows this same
    ''' pattern for its own text box.
    ''' </summary>
    Private Sub TxtF2Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF2Waste.Leave
        ' IsNumeric accepts decimals, so "12.5" is kept while "12ft" is cleared.
        If TxtF2Waste.Text = "" Then Exit Sub
        If IsNumeric(TxtF2Waste.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF2Waste.Text = ""
    End Sub


    Private Sub TxtPierNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPierNo.Leave
        If TxtPierNo.Text = "" Then Exit Sub
        ' A decimal such as "2.5" also passes here, because IsNumeric does not require a whole
        ' number.
        If IsNumeric(TxtPierNo.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtPierNo.Text = ""
    End Sub

    Private Sub TxtF2HBar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF2HBar.Leave
        If TxtF2HBar.Text = "" Then Exit Sub
        If IsNumeric(TxtF2HBar.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF2HBar.Text = ""
    End Sub

    Private Sub TxtF2Bulk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF2Bulk.Leave
        If TxtF2Bulk.Text = "" Then Exit Sub
        If IsNumeric(TxtF2Bulk.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF2Bulk.Text = ""
    End Sub

    Private Sub TxtF2Lf_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF2Lf.Leave
        If TxtF2Lf.Text = "" Then Exit Sub
        If IsNumeric(TxtF2Lf.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF2Lf.Text = ""
    End Sub


    Private Sub TxtF1Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF1Waste.Leave
        If TxtF1Waste.Text = "" Then Exit Sub
        If IsNumeric(TxtF1Waste.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF1Waste.Text = ""
    End Sub

    Private Sub TxtF1HBar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF1HBar.Leave
        If TxtF1HBar.Text = "" Then Exit Sub
        If IsNumeric(TxtF1HBar.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF1HBar.Text = ""
    End Sub

    Private Sub TxtF1Bulk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF1Bulk.Leave
        If TxtF1Bulk.Text = "" Then Exit Sub
        If IsNumeric(TxtF1Bulk.Text) Then Exit Sub

        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF1Bulk.Text = ""
    End Sub

    Private Sub TxtF1Lf_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtF1Lf.Leave
        If TxtF1Lf.Text = "" Then Exit Sub
        If IsNumeric(TxtF1Lf.Text) Then Exit Sub

        ' The message box is modal, so the field is emptied only after the user dismisses it.
        MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
        TxtF1Lf.Text = ""
    End Sub


#End Region

End Class
