' Checks numeric entries on this form as focus leaves each box, and provides routines that another
' form calls to load, step through, search and blank slab records. The five thickness boxes are
' rounded and must fall between 2 and 8, while every other checked box only has to be numeric. A
' failed check shows a message and empties the box, and an empty box is always left alone. The
' record routines share DataSet11.DataSlab: two OleDbDataAdapters fill it, and the BindingContext
' for "dataslab" moves the current row. SearchLoad clears the data set before filling it, but
' LoadSlabData does not.
Partial Public Class Slab
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hides the form rather than closing it, so the instance, its entries and DataSet11 stay
    ''' alive, and the public routines below can still be called on it while it is hidden.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        With Me
            .Visible = False
        End With
    End Sub


    ''' <summary>
    ''' Validates the first thickness box when focus leaves it: blank passes, non-numeric text is
    ''' rejected, and numeric text is rounded and then checked against the 2 to 8 range.
    ''' </summary>
    Private Sub TxtS1T_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS1T.Leave
        Dim x As Double

        ' The blank test comes first so that tabbing through an untouched box raises no message.
        If TxtS1T.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(TxtS1T.Text) Then
            ' The IsNumeric test must run before the CType conversion below, which would throw on
            ' text such as "abc".
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS1T.Text = ""
            Exit Sub
        Else
            ' Math.Round rounds to the nearest whole number, with halves going to the even
            ' neighbour, before the range test. So "1.5" becomes 2 and "8.5" becomes 8, and both
            ' pass. "8.6" becomes 9 and is rejected, as is any larger number. The text in the box
            ' is left exactly as typed.
            x = Math.Round(CType(TxtS1T.Text, Double))
        End If

        ' A rounded value below 2 fails, so "1.4" (rounded to 1), "0" and any negative number are
        ' all rejected and the box is emptied.
        If x < 2 Then
            MsgBox("You need to select a thickness at least 2 inches thick")
            TxtS1T.Text = ""
            Exit Sub
        End If
        ' A value that fails either range test is wiped, so the user has to retype it rather than
        ' edit it.
        If x > 8 Then
            MsgBox("you need to select a thickness no greater than 8 inches.")
            TxtS1T.Text = ""
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same rules as TxtS1T_Leave, applied to the second thickness box.
    ''' </summary>
    Private Sub TxtS2T_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS2T.Leave
        Dim x As Double

        If TxtS2T.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(TxtS2T.Text) Then
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS2T.Text = ""
            Exit Sub
        Else
            ' Halves round to the even neighbour here too, so "2.5" becomes 2 and is accepted.
            x = Math.Round(CType(TxtS2T.Text, Double))
        End If

        If x < 2 Then
            MsgBox("You need to select a thickness at least 2 inches thick")
            TxtS2T.Text = ""
            Exit Sub
        End If
        If x > 8 Then
            MsgBox("you need to select a thickness no greater than 8 inches.")
            TxtS2T.Text = ""
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Same blank, numeric and 2 to 8 range checks, applied to the third thickness box.
    ''' </summary>
    Private Sub TxtS3T_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS3T.Leave
        Dim x As Double

        If TxtS3T.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(TxtS3T.Text) Then
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS3T.Text = ""
            Exit Sub
        Else
            x = Math.Round(CType(TxtS3T.Text, Double))
        End If

        If x < 2 Then
            MsgBox("You need to select a thickness at least 2 inches thick")
            TxtS3T.Text = ""
            Exit Sub
        End If
        If x > 8 Then
            MsgBox("you need to select a thickness no greater than 8 inches.")
            TxtS3T.Text = ""
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Same thickness checks for TxtPT: "9" is rejected, while "7.4" rounds to 7 and stays in the
    ''' box as typed.
    ''' </summary>
    Private Sub TxtPT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPT.Leave
        Dim x As Double

        If TxtPT.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(TxtPT.Text) Then
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtPT.Text = ""
            Exit Sub
        Else
            x = Math.Round(CType(TxtPT.Text, Double))
        End If

        If x < 2 Then
            MsgBox("You need to select a thickness at least 2 inches thick")
            TxtPT.Text = ""
            Exit Sub
        End If
        If x > 8 Then
            MsgBox("you need to select a thickness no greater than 8 inches.")
            TxtPT.Text = ""
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Same thickness checks for TxtWT, with the same messages and clearing.
    ''' </summary>
    Private Sub TxtWT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtWT.Leave
        Dim x As Double

        If TxtWT.Text = "" Then
            Exit Sub
        ElseIf Not IsNumeric(TxtWT.Text) Then
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtWT.Text = ""
            Exit Sub
        Else
            x = Math.Round(CType(TxtWT.Text, Double))
        End If

        If x < 2 Then
            MsgBox("You need to select a thickness at least 2 inches thick")
            TxtWT.Text = ""
            Exit Sub
        End If
        If x > 8 Then
            MsgBox("you need to select a thickness no greater than 8 inches.")
            TxtWT.Text = ""
            Exit Sub
        End If
    End Sub

#Region "Functions"
    ''' <summary>
    ''' Fill does not empty DataSlab first, so rows already loaded stay. Whether a second call
    ''' duplicates them depends on the table's key, which is not set here.
    ''' </summary>
    Public Sub LoadSlabData()
        'Called from the slab to load the data of the current records to the binds
        OleDbDataAdapter2.Fill(DataSet11.DataSlab)
    End Sub
    Public Sub Forward()
        'called from the main form to move the forward the current record
        With Me.BindingContext(DataSet11, "dataslab")
            ' No bounds check is made here, so at the last row the outcome depends on how the
            ' binding manager treats a position past the end.
            .Position = .Position + 1
        End With
    End Sub
    Public Sub Reverse()
        'Calle from the main from to move the bindings back one record
        With Me.BindingContext(DataSet11, "dataslab")
            ' Likewise, nothing here stops the position from going below zero on the first row.
            .Position = .Position - 1
        End With
    End Sub
    ''' <summary>
    ''' Uses OleDbDataAdapter1, not the adapter in LoadSlabData, so its query is filtered by the
    ''' IdNumber parameter.
    ''' </summary>
    Public Sub SearchLoad(ByVal IdNumber As Integer)
        'Called to bring back the selected record from a search in the main form
        Me.OleDbDataAdapter1.SelectCommand.Parameters("IdNumber").Value = IdNumber
        ' Clear removes the rows from every table in DataSet11, so after the search only the rows
        ' returned for this IdNumber remain.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11.DataSlab)

    End Sub
    ''' <summary>
    ''' Blanks only what the controls show; no row in DataSet11 is touched by this routine itself.
    ''' </summary>
    Public Sub ClearText()
        TxtS1SF.Text = ""
        TxtS1T.Text = ""
        TxtS1Waste.Text = ""
        ' Text clears any typed entry and SelectedIndex -1 drops any list selection, so setting
        ' both leaves the combo blank however its value was chosen.
        CboS1Haunch.Text = ""
        CboS1Haunch.SelectedIndex = -1
        TxtS1HLF.Text = ""
        TxtS1HBar.Text = ""
        CboS1BarSize.Text = ""
        CboS1BarSize.SelectedIndex = -1
        TxtS1TCY.Text = ""
        TxtS2SF.Text = ""
        TxtS2T.Text = ""
        TxtS2Waste.Text = ""
        CboS2Haunch.Text = ""
        CboS2Haunch.SelectedIndex = -1
        TxtS2HLF.Text = ""
        TxtS2HBar.Text = ""
        CboS2HBarSize.Text = ""
        CboS2HBarSize.SelectedIndex = -1
        TxtS2TCY.Text = ""
        TxtS3SF.Text = ""
        TxtS3T.Text = ""
        TxtS3Waste.Text = ""
        CboS3Haunch.Text = ""
        CboS3Haunch.SelectedIndex = -1
        TxtS3HLF.Text = ""
        TxtS3HBar.Text = ""
        CboS3HBarSize.Text = ""
        CboS3HBarSize.SelectedIndex = -1
        TxtS3TCY.Text = ""
        TxtSlabTotConc.Text = ""
        TxtTotWire.Text = ""
        TxtTotPoly.Text = ""
        Txt3bartot.Text = ""
        Txt4BarTot.Text = ""
        Txt5BarTot.Text = ""
        Txt6BarTot.Text = ""
        TxtPSF.Text = ""
        TxtPT.Text = ""
        TxtPW.Text = ""
        TxtWSF.Text = ""
        TxtWT.Text = ""
        TxtWWaste.Text = ""
        TextBox1.Text = ""
        CboBT1.Text = ""
        CboBT1.SelectedIndex = -1
        CboBT2.Text = ""
        CboBT2.SelectedIndex = -1
        TxtBTDepth.Text = ""
        TxtBT2Depth.Text = ""

        'Check boxes
        CbSlabPump.Checked = False
        ' Every option box ends unchecked, whatever its state was before.
        CbSlabCalcium.Checked = False
        CbSlabHW.Checked = False
        CbSlabHighStren.Checked = False
        CbSlabBarAddl.Checked = False
        CBWireAddl.Checked = False
        CBPolyaddl.Checked = False
    End Sub

#End Region



    ''' <summary>
    ''' Allows a blank box and rejects non-numeric text; unlike the thickness boxes, the value is
    ''' not rounded.
    ''' </summary>
    Private Sub TxtS1SF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS1SF.Leave
        If TxtS1SF.Text = "" Then
            Exit Sub
        End If

        ' There is no range check here: negative and decimal values such as "-3" or "2.75" are
        ' accepted as typed.
        If IsNumeric(TxtS1SF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS1SF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Numeric-only check for the first waste box; a figure such as "12.5" is kept exactly as
    ''' typed.
    ''' </summary>
    Private Sub TxtS1Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS1Waste.Leave
        If TxtS1Waste.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS1Waste.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS1Waste.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same numeric-only check as TxtS1Waste_Leave.
    ''' </summary>
    Private Sub TxtS2Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS2Waste.Leave
        If TxtS2Waste.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS2Waste.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS2Waste.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same check as TxtS1SF_Leave, with no range limit.
    ''' </summary>
    Private Sub TxtS2SF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS2SF.Leave
        If TxtS2SF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS2SF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS2SF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same numeric-only check, applied to the third waste box.
    ''' </summary>
    Private Sub TxtS3Waste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS3Waste.Leave
        If TxtS3Waste.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS3Waste.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS3Waste.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same check as TxtS1SF_Leave, applied to the third area box.
    ''' </summary>
    Private Sub TxtS3SF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS3SF.Leave
        If TxtS3SF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS3SF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS3SF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Numeric-only check for TxtPSF; failing text is cleared after the message.
    ''' </summary>
    Private Sub TxtPSF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPSF.Leave
        If TxtPSF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtPSF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtPSF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Numeric-only check for TxtPW; a blank box passes without a message.
    ''' </summary>
    Private Sub TxtPW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPW.Leave
        If TxtPW.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtPW.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtPW.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same numeric-only check; a negative entry such as "-5" is accepted.
    ''' </summary>
    Private Sub TxtWWaste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtWWaste.Leave
        If TxtWWaste.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtWWaste.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtWWaste.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Numeric-only check for TxtWSF, with no limits on size or sign.
    ''' </summary>
    Private Sub TxtWSF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtWSF.Leave
        If TxtWSF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtWSF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtWSF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Numeric-only check for the first depth box; decimals such as "3.25" pass.
    ''' </summary>
    Private Sub TxtBTDepth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBTDepth.Leave
        If TxtBTDepth.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtBTDepth.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtBTDepth.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same numeric-only check, applied to the second depth box.
    ''' </summary>
    Private Sub TxtBT2Depth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBT2Depth.Leave
        If TxtBT2Depth.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtBT2Depth.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtBT2Depth.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Numeric-only check for TxtS1HLF; a blank box is allowed.
    ''' </summary>
    Private Sub TxtS1HLF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS1HLF.Leave
        If TxtS1HLF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS1HLF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS1HLF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same check as TxtS1HLF_Leave.
    ''' </summary>
    Private Sub TxtS2HLF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS2HLF.Leave
        If TxtS2HLF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS2HLF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS2HLF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same check as TxtS1HLF_Leave, applied to the third of these boxes.
    ''' </summary>
    Private Sub TxtS3HLF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS3HLF.Leave
        If TxtS3HLF.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS3HLF.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS3HLF.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Only the numeric test applies, so a decimal such as "3.5" passes unchanged.
    ''' </summary>
    Private Sub TxtS1HBar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS1HBar.Leave
        If TxtS1HBar.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS1HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS1HBar.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same check as TxtS1HBar_Leave.
    ''' </summary>
    Private Sub TxtS2HBar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS2HBar.Leave
        If TxtS2HBar.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS2HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS2HBar.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same check as TxtS1HBar_Leave. Failing text is cleared, so the user has to retype it.
    ''' </summary>
    Private Sub TxtS3HBar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtS3HBar.Leave
        If TxtS3HBar.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TxtS3HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtS3HBar.Text = ""
        End If

    End Sub
End Class
