' Loads wall records into the typed dataset DataSet11 through two OleDb adapters, moves one shared
' binding cursor over its DataWall rows, resets the form's input controls, and checks that the
' length, bar and window text boxes of walls one to five hold numbers when focus leaves them.
' LoadWallsData fills the dataset through adapter 2. SearchLoad narrows DataWall to one IdNumber
' through adapter 1, and Forward and Reverse then move through the loaded rows. WallReport names
' an embedded Crystal Reports layout and exposes five of its sections. CachedWallReport is a
' cacheable component that builds a new WallReport on request.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class Walls1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Hiding the form does not dispose it, so the same instance and its filled DataSet11 remain
    ''' available and can be shown again without a reload.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Fill does not clear the dataset first. A second call adds rows to those already present, or
    ''' refreshes matching rows where a table has a primary key.
    ''' </summary>
    Sub LoadWallsData()

        '*Fast start
        Me.OleDbDataAdapter2.Fill(Me.DataSet11)
        '____________________________________________________________________

    End Sub
    ''' <summary>
    ''' The select command's parameter is looked up by the name "IdNumber", so it must exist under
    ''' that name. Its value is set before the table is cleared and filled, so the query runs with
    ''' the new id.
    ''' </summary>
    Sub SearchLoad(ByVal IdNumber As Integer)
        '______________________________________________________________________

        '*Sets query value, finds the index item
        '_________________________________________________________________________
        Me.OleDbDataAdapter1.SelectCommand.Parameters.Item("IdNumber").Value = IdNumber

        ' Clearing first leaves DataWall holding only the rows for this IdNumber. Without it, Fill
        ' would add them to rows kept from LoadWallsData or an earlier search.
        Me.DataSet11.DataWall.Clear()

        ' If no row matches the id, DataWall stays empty after the Clear above.
        Me.OleDbDataAdapter1.Fill(Me.DataSet11.DataWall)

        '________________________________________________________________________
    End Sub
    ''' <summary>
    ''' The binding manager keeps Position between zero and the last row. With three rows at
    ''' position 2, adding 1 asks for 3 and the position stays at 2, so pressing Forward at the end
    ''' does nothing.
    ''' </summary>
    Sub Forward()
        '_________________________________________________________________________
        '*Moves forward the binding manager
        Me.BindingContext(Me.DataSet11, "Datawall").Position += 1
        '_________________________________________________________________________
    End Sub
    ''' <summary>
    ''' Uses the same binding manager as Forward, so both move a single shared cursor.
    ''' </summary>
    Sub Reverse()
        ' The data member is written as in Forward: Mono's BindingContext tells members apart by
        ' case. Stepping back from the first row leaves the position at zero.
        Me.BindingContext(Me.DataSet11, "Datawall").Position -= 1
    End Sub
    ''' <summary>
    ''' Resets only the controls and does not touch DataSet11. Each combo gets both an empty Text
    ''' and SelectedIndex -1, so neither typed text nor a selected list item is left over. The
    ''' checkboxes go back to unchecked.
    ''' </summary>
    Sub ClearText()
        Me.CboW1Size.Text = ""
        Me.CboW1Size.SelectedIndex = -1
        Me.TxtW1Lf.Text = ""
        Me.TxtW1Wind.Text = ""
        Me.TxtW1HBar.Text = ""
        Me.CboW1VBar.Text = ""
        Me.CboW1VBar.SelectedIndex = -1
        Me.CboW1BarSize.Text = ""
        Me.CboW1BarSize.SelectedIndex = -1
        Me.CbW1Stack.Checked = False
        Me.CbW1Shoe.Checked = False
        Me.TxtW1TC.Text = ""
        Me.CboW2Size.Text = ""
        Me.CboW2Size.SelectedIndex = -1
        Me.TxtW2Lf.Text = ""
        Me.TxtW2Wind.Text = ""
        Me.TxtW2HBar.Text = ""
        Me.CboW2VBar.Text = ""
        Me.CboW2VBar.SelectedIndex = -1
        Me.CboW2BarSize.Text = ""
        Me.CboW2BarSize.SelectedIndex = -1
        Me.CbW2Stack.Checked = False
        Me.CbW2Shoe.Checked = False
        Me.TxtW2TC.Text = ""
        Me.CboW3Size.Text = ""
        Me.CboW3Size.SelectedIndex = -1
        Me.TxtW3Lf.Text = ""
        Me.TxtW3Wind.Text = ""
        Me.TxtW3HBar.Text = ""
        Me.CboW3VBar.Text = ""
        Me.CboW3VBar.SelectedIndex = -1
        Me.CboW3BarSize.Text = ""
        Me.CboW3BarSize.SelectedIndex = -1
        Me.CbW3Stack.Checked = False
        Me.CbW3Shoe.Checked = False
        Me.TxtW3TC.Text = ""
        Me.CboW4Size.Text = ""
        Me.CboW4Size.SelectedIndex = -1
        Me.TxtW4Lf.Text = ""
        Me.TxtW4Wind.Text = ""
        Me.TxtW4HBar.Text = ""
        Me.CboW4VBar.Text = ""
        Me.CboW4VBar.SelectedIndex = -1
        Me.CboW4BarSize.Text = ""
        Me.CboW4BarSize.SelectedIndex = -1
        Me.CbW4Stack.Checked = False
        Me.CbW4Shoe.Checked = False
        Me.TxtW4TC.Text = ""
        Me.CboW5Size.Text = ""
        Me.CboW5Size.SelectedIndex = -1
        Me.TxtW5Lf.Text = ""
        Me.TxtW5Wind.Text = ""
        Me.TxtW5HBar.Text = ""
        Me.CboW5VBar.Text = ""
        Me.CboW5VBar.SelectedIndex = -1
        Me.CboW5BarSize.Text = ""
        Me.CboW5BarSize.SelectedIndex = -1
        Me.CbW5Stack.Checked = False
        Me.CbW5Shoe.Checked = False
        Me.TxtW5TC.Text = ""
        Me.CBWFive8.Checked = False
        Me.CbWallPump.Checked = False
        Me.CbWallAddReBar.Checked = False
        Me.CbWallHW.Checked = False
        Me.CbWallCalcium.Checked = False
        Me.CbWallHiStren.Checked = False
        Me.TxtWTotConc.Text = ""
        Me.TxtWTotBar3.Text = ""
        Me.TxtWTotBar4.Text = ""
        Me.TxtWTotBar5.Text = ""
        Me.TxtWTotBar6.Text = ""

        'clears hidden textboxes
        Me.TextBox1.Text = ""
        Me.TextBox2.Text = ""
        ' The per-wall Wind2 boxes are cleared together with their total in Txtwind2tot further
        ' down, so no stale total is left beside blank inputs.
        Me.TxtW1Wind2.Text = ""
        Me.TxtW2Wind2.Text = ""
        Me.TxtW3Wind2.Text = ""
        Me.TxtW4Wind2.Text = ""
        Me.TxtW5Wind2.Text = ""
        Me.CBW1Insul.Checked = False
        Me.CbW2Insul.Checked = False
        Me.CbW3Insul.Checked = False
        Me.CBW4Insul.Checked = False
        Me.CBW5Insul.Checked = False
        Me.CBW1Drain.Checked = False
        Me.CBW2Drain.Checked = False
        Me.CBW3Drain.Checked = False
        Me.CBW4Drain.Checked = False
        Me.CBW5Drain.Checked = False
        ' Both edge-insulation boxes are cleared here, which is a state the click handlers below
        ' also allow: at most one checked, possibly none.
        Me.CB2Insul.Checked = False
        Me.CB4Insul.Checked = False
        Me.Txtwind2tot.Text = ""
        Me.Txttotledge.Text = ""
        Me.TxtEdgeInsul.Text = ""
        Me.TxtDrainTot.Text = ""
        Me.CBWindAddl.Checked = False
    End Sub

    ''' <summary>
    ''' An empty box is accepted as blank. Otherwise IsNumeric decides: "12.5" or " 40 " pass, while
    ''' "12ft" shows the error and the box is emptied. Leave has already fired by then, so the user
    ''' is not prompted again and may move on with the box blank.
    ''' </summary>
    Private Sub TxtW1Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW1Lf.Leave
        If Me.TxtW1Lf.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW1Lf.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW1Lf.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the length box: blank passes, and text that is not numeric is reported and
    ''' erased.
    ''' </summary>
    Private Sub TxtW1HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW1HBar.Leave
        If Me.TxtW1HBar.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW1HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW1HBar.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW1Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW1Wind.Leave
        If Me.TxtW1Wind.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW1Wind.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW1Wind.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Wall 2's horizontal-bar box follows the blank-or-numeric rule used by every Leave handler in
    ''' this form.
    ''' </summary>
    Private Sub TxtW2HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW2HBar.Leave
        If Me.TxtW2HBar.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW2HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW2HBar.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW2Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW2Wind.Leave
        If Me.TxtW2Wind.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW2Wind.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW2Wind.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW2Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW2Lf.Leave
        If Me.TxtW2Lf.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW2Lf.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW2Lf.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Wall 3 horizontal-bar box: a value such as "abc" is cleared rather than kept, so later code
    ''' reading this box sees either a number or nothing.
    ''' </summary>
    Private Sub TxtW3HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW3HBar.Leave
        If Me.TxtW3HBar.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW3HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW3HBar.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW3Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW3Wind.Leave
        If Me.TxtW3Wind.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW3Wind.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW3Wind.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW3Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW3Lf.Leave
        If Me.TxtW3Lf.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW3Lf.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW3Lf.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Wall 4 horizontal-bar box: blank or numeric, otherwise the message is shown and the box is
    ''' emptied.
    ''' </summary>
    Private Sub TxtW4HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW4HBar.Leave
        If Me.TxtW4HBar.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW4HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW4HBar.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW4Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW4Wind.Leave
        If Me.TxtW4Wind.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW4Wind.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW4Wind.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW4Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW4Lf.Leave
        If Me.TxtW4Lf.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW4Lf.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW4Lf.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Wall 5 horizontal-bar box, checked the same way as walls 1 to 4.
    ''' </summary>
    Private Sub TxtW5HBar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW5HBar.Leave
        If Me.TxtW5HBar.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW5HBar.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW5HBar.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub TxtW5Wind_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW5Wind.Leave
        If Me.TxtW5Wind.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW5Wind.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW5Wind.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' This is the last of the fifteen Leave handlers, three for each of walls one to five.
    ''' </summary>
    Private Sub TxtW5Lf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtW5Lf.Leave
        If Me.TxtW5Lf.Text = "" Then
            Exit Sub
        Else : End If
        If IsNumeric(Me.TxtW5Lf.Text) Then
            Exit Sub
        Else
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Me.TxtW5Lf.Text = ""
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Click is raised after the box has toggled. Checking CB2Insul while CB4Insul is checked
    ''' unchecks CB4Insul. Setting Checked in code does not raise CB4Insul's Click, so the two
    ''' handlers do not trigger each other.
    ''' </summary>
    Private Sub CB2Insul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB2Insul.Click
        'this subroutine checks to make sure only one edge insul is checked
        If Me.CB4Insul.Checked Then
            Me.CB4Insul.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of CB2Insul_Click: checking this box clears CB2Insul, and unchecking it leaves both
    ''' unchecked.
    ''' </summary>
    Private Sub CB4Insul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB4Insul.Click
        'this subroutine checks to make sure only one edge insul is checked
        If Me.CB2Insul.Checked Then
            Me.CB2Insul.Checked = False
        End If
    End Sub

End Class

    ''' <summary>
    ''' Crystal Reports class bound to a fixed embedded layout. ResourceName always returns
    ''' "WallReport.rpt" and its setter discards any value assigned.
    ''' </summary>
    Public Class WallReport
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides Property ResourceName() As String
            Get
                Return "WallReport.rpt"
            End Get
            Set(ByVal value As String)
                ' do nothing
            End Set
        End Property


        ''' <summary>
        ''' Section1 through Section5 return sections 0 to 4 of the loaded layout, so the layout
        ''' must have at least five sections or the index fails. The attributes hide these
        ''' properties from the property grid and from designer-generated code.
        ''' </summary>
        <Browsable(False)> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
            Get
                Return Me.ReportDefinition.Sections(0)
            End Get
        End Property

        <Browsable(False)> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
            Get
                Return Me.ReportDefinition.Sections(1)
            End Get
        End Property

        <Browsable(False)> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
            Get
                Return Me.ReportDefinition.Sections(2)
            End Get
        End Property

        <Browsable(False)> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
            Get
                Return Me.ReportDefinition.Sections(3)
            End Get
        End Property

        <Browsable(False)> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
            Get
                Return Me.ReportDefinition.Sections(4)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Implements ICachedReport so a report cache can ask this component for WallReport instances.
    ''' Every setter below discards its value, so the caching settings cannot be changed from
    ''' outside.
    ''' </summary>
    <ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
    Public Class CachedWallReport
        Inherits Component
        Implements CrystalDecisions.ReportSource.ICachedReport

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Always reports that the report can be cached.
        ''' </summary>
        Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
            Get
                Return True
            End Get
            Set(ByVal Value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' Always false, so cached copies do not share database logon information.
        ''' </summary>
        Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
            Get
                Return False
            End Get
            Set(ByVal Value As Boolean)

            End Set
        End Property

        ''' <summary>
        ''' Always returns the library's default cache timeout.
        ''' </summary>
        Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
            Get
                Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
            End Get
            Set(ByVal Value As TimeSpan)

            End Set
        End Property

        ''' <summary>
        ''' Each call builds a new WallReport and gives it this component's Site, so the report
        ''' belongs to the same container as the component.
        ''' </summary>
        Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
            Dim rpt As New WallReport()
            rpt.Site = Me.Site
            Return rpt
        End Function

        ''' <summary>
        ''' Returns Nothing for every request and does not use the request argument.
        ''' </summary>
        Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
            Dim key As String = Nothing

            Return key
        End Function

    End Class
