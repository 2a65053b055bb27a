' Moves data between three wall rows of entry controls (prefixes W6, W7 and W8) and the DataWalls2
' table held in the shared DataSet11. Walls2SearchLoad refills that table with the rows for one
' IdNumber through OleDbDataAdapter1, while LoadWalls2Data fills DataSet11 through
' OleDbDataAdapter2. Forward and Reverse then step the form's binding position over DataWalls2.
' ClearText blanks every input of the three rows, and the Leave handlers reject non-numeric text
' in the Lf, Wind and HBar boxes as focus leaves them.
Partial Public Class walls2
    Inherits System.Windows.Forms.Form

    Friend WithEvents CBW6Drain As System.Windows.Forms.CheckBox
    Friend WithEvents CBW7Drain As System.Windows.Forms.CheckBox
    Friend WithEvents CBW8Drain As System.Windows.Forms.CheckBox
    Friend WithEvents CBW8Shoe As System.Windows.Forms.CheckBox
    Friend WithEvents CBW6Foam As System.Windows.Forms.CheckBox
    Friend WithEvents CBW7Foam As System.Windows.Forms.CheckBox
    Friend WithEvents CbW7Shoe As System.Windows.Forms.CheckBox
    Friend WithEvents CBW8Foam As System.Windows.Forms.CheckBox
    Friend WithEvents CbW6Shoe As System.Windows.Forms.CheckBox
    Friend WithEvents CboW6BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents CboW7BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtW8Wind2 As System.Windows.Forms.TextBox
    Friend WithEvents CboW8BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtW7Wind2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW6Wind2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW8Wind As System.Windows.Forms.TextBox
    Friend WithEvents TxtW6TC As System.Windows.Forms.TextBox
    Friend WithEvents TxtW7TC As System.Windows.Forms.TextBox
    Friend WithEvents TxtW8TC As System.Windows.Forms.TextBox
    Friend WithEvents TxtW7Wind As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TxtW6Wind As System.Windows.Forms.TextBox
    Friend WithEvents DataSet11 As FoundationEstimater2.DataSet1
    Friend WithEvents CbW6Stack As System.Windows.Forms.CheckBox
    Friend WithEvents CbW7Stack As System.Windows.Forms.CheckBox
    Friend WithEvents TxtW8Lf As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Hiding instead of closing keeps this form object, its control values and DataSet11 alive, so
    ''' a later Show reuses them without reloading.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With Me
            .Visible = False
        End With
    End Sub
    ''' <summary>
    ''' Resets each row's Size, Lf, Wind, Wind2, HBar, VBar, BarSize, Stack, Shoe, TC, Foam and
    ''' Drain inputs to blank or unchecked; it changes the controls only and never touches DataSet11
    ''' directly.
    ''' </summary>
    Public Sub ClearText()
        CboW6Size.Text = ""
        ' Emptying Text alone can leave a list item selected, so SelectedIndex is set to -1 as
        ' well; the same pair is repeated for every combo box below.
        CboW6Size.SelectedIndex = -1
        TxtW6Lf.Text = ""
        TxtW6Wind.Text = ""
        TxtW6HBar.Text = ""
        CboW6VBar.Text = ""
        CboW6VBar.SelectedIndex = -1
        CboW6BarSize.Text = ""
        CboW6BarSize.SelectedIndex = -1
        CbW6Stack.Checked = False
        CbW6Shoe.Checked = False
        TxtW6TC.Text = ""

        CboW7Size.Text = ""
        CboW7Size.SelectedIndex = -1
        TxtW7Lf.Text = ""
        TxtW7Wind.Text = ""
        TxtW7HBar.Text = ""
        CboW7VBar.Text = ""
        CboW7VBar.SelectedIndex = -1
        CboW7BarSize.Text = ""
        CboW7BarSize.SelectedIndex = -1
        CbW7Stack.Checked = False
        CbW7Shoe.Checked = False
        TxtW7TC.Text = ""
        ' Row 8 follows the same pattern as rows 6 and 7; its Wind2, Foam and Drain inputs are
        ' cleared together with those of the other rows just below.
        CboW8Size.Text = ""
        CboW8Size.SelectedIndex = -1
        TxtW8Lf.Text = ""
        TxtW8Wind.Text = ""
        TxtW8HBar.Text = ""
        CboW8VBar.Text = ""
        CboW8VBar.SelectedIndex = -1
        CboW8BarSize.Text = ""
        CboW8BarSize.SelectedIndex = -1
        CBW8Stack.Checked = False
        CBW8Shoe.Checked = False
        TxtW8TC.Text = ""
        TxtW6Wind2.Text = ""
        TxtW7Wind2.Text = ""
        TxtW8Wind2.Text = ""
        CBW6Foam.Checked = False
        CBW7Foam.Checked = False
        CBW8Foam.Checked = False
        CBW6Drain.Checked = False
        CBW7Drain.Checked = False
        CBW8Drain.Checked = False
    End Sub

    Public Sub LoadWalls2Data()
        ' No Clear precedes this Fill, so calling it again adds to whatever DataSet11 already
        ' holds rather than replacing it.
        OleDbDataAdapter2.Fill(DataSet11)
    End Sub
    Public Sub Walls2SearchLoad(ByVal IdNumber As Integer)
        ' Lookup by name needs the select command to define a parameter called IdNumber; the value
        ' set here is used by every later Fill through this adapter until it is changed.
        OleDbDataAdapter1.SelectCommand.Parameters("IdNumber").Value = IdNumber
        ' Clearing first leaves only the rows for the new IdNumber, so rows from an earlier search
        ' cannot stay mixed in with these.
        DataSet11.DataWalls2.Clear()
        OleDbDataAdapter1.Fill(DataSet11.DataWalls2)
    End Sub
    Public Sub Forward()
        ' The binding manager keeps Position inside the row range, so Forward on the last row
        ' leaves the form there instead of failing.
        With Me.BindingContext(DataSet11, "Datawalls2")
            .Position = .Position + 1
        End With
    End Sub
    Public Sub Reverse()
        ' The data member is written as in Forward: Mono's BindingContext tells members apart by case.
        With Me.BindingContext(DataSet11, "Datawalls2")
            ' On the first row this asks for -1, which the binding manager holds at 0, so Reverse
            ' at the start has no effect.
            .Position = .Position - 1
        End With
    End Sub

    Private Sub TxtW6Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW6Lf.Leave
        Dim blnIsNumeric As Boolean
        ' An empty box is allowed so the field can be left blank; only text that is present gets
        ' checked.
        If TxtW6Lf.Text = "" Then
            Exit Sub
        Else
            ' IsNumeric accepts any text that can convert to a number, so "12.5" or "1,200"
            ' passes, while "12ft" or a lone space fails and is cleared.
            blnIsNumeric = IsNumeric(TxtW6Lf.Text)
        End If
        If blnIsNumeric Then
        Else
            ' The bad entry is wiped rather than corrected, and focus still moves on.
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW6Lf.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Applies the same empty-allowed, numbers-only check as the Lf handler above, here to the W6
    ''' HBar box.
    ''' </summary>
    Private Sub TxtW6HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW6HBar.Leave
        Dim blnIsNumeric As Boolean
        If TxtW6HBar.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW6HBar.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW6HBar.Text = ""
        End If
    End Sub
    Private Sub TxtW6Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW6Wind.Leave
        Dim blnIsNumeric As Boolean
        If TxtW6Wind.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW6Wind.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW6Wind.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' The W7 handlers repeat the W6 check for their own box; each handler reads and clears only
    ''' the control it is attached to.
    ''' </summary>
    Private Sub TxtW7HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW7HBar.Leave
        Dim blnIsNumeric As Boolean
        If TxtW7HBar.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW7HBar.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW7HBar.Text = ""
        End If
    End Sub
    Private Sub TxtW7Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW7Wind.Leave
        Dim blnIsNumeric As Boolean
        If TxtW7Wind.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW7Wind.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW7Wind.Text = ""
        End If
    End Sub
    Private Sub TxtW7Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW7Lf.Leave
        Dim blnIsNumeric As Boolean
        If TxtW7Lf.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW7Lf.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW7Lf.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Row 8 gets the same three checks, for HBar, Wind and Lf, each handled in its own copy of the
    ''' code.
    ''' </summary>
    Private Sub TxtW8HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW8HBar.Leave
        Dim blnIsNumeric As Boolean
        If TxtW8HBar.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW8HBar.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW8HBar.Text = ""
        End If
    End Sub
    Private Sub TxtW8Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW8Wind.Leave
        Dim blnIsNumeric As Boolean
        If TxtW8Wind.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW8Wind.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW8Wind.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' A failed check here shows the message and clears TxtW8Lf, so a non-numeric Lf value never
    ''' stays in the box after focus leaves it.
    ''' </summary>
    Private Sub TxtW8Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW8Lf.Leave
        Dim blnIsNumeric As Boolean
        If TxtW8Lf.Text = "" Then
            Exit Sub
        Else
            blnIsNumeric = IsNumeric(TxtW8Lf.Text)
        End If
        If blnIsNumeric Then
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            TxtW8Lf.Text = ""
        End If
    End Sub

End Class
