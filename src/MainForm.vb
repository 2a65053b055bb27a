Imports System.Data.OleDb

''' <summary>
''' The main form: its menu shows the program's forms, one instance each for the program's life;
''' the job number box and the commands drive the data forms through their public methods.
''' </summary>
Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each data form is built together with the main form, before any menu click, so the job
    ''' commands below act on these instances whether or not they have been shown.
    ''' </summary>
    Friend AboutForm As New About
    Friend CustomersForm As New Customers
    Friend WallsForm As New Walls1
    Friend Walls2Form As New walls2
    Friend SlabForm As New Slab
    Friend FootingForm As New Footing

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach each click handler to these menu items and
    ''' buttons.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuForms As System.Windows.Forms.MenuItem
    Friend WithEvents MenuWalls As System.Windows.Forms.MenuItem
    Friend WithEvents MenuWalls2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSlab As System.Windows.Forms.MenuItem
    Friend WithEvents MenuFooting As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCustomers As System.Windows.Forms.MenuItem
    Friend WithEvents MenuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuReports As System.Windows.Forms.MenuItem
    Friend WithEvents MenuWallsReport As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtJobNumber As System.Windows.Forms.TextBox
    Friend WithEvents BtnLoad As System.Windows.Forms.Button
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents BtnPrevious As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; Application.Run keeps the
    ''' program running until the main form closes.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        Application.Run(New MainForm)
    End Sub

    Public Sub New()
        MyBase.New()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuForms = New System.Windows.Forms.MenuItem("&Forms")
        Me.MenuWalls = New System.Windows.Forms.MenuItem("&Walls")
        Me.MenuWalls2 = New System.Windows.Forms.MenuItem("Walls &6-8")
        Me.MenuSlab = New System.Windows.Forms.MenuItem("&Slab")
        Me.MenuFooting = New System.Windows.Forms.MenuItem("&Footing")
        Me.MenuCustomers = New System.Windows.Forms.MenuItem("&Customers")
        Me.MenuAbout = New System.Windows.Forms.MenuItem("&About")
        Me.MenuForms.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuWalls, Me.MenuWalls2, Me.MenuSlab, Me.MenuFooting, Me.MenuCustomers, Me.MenuAbout})
        Me.MenuReports = New System.Windows.Forms.MenuItem("&Reports")
        Me.MenuWallsReport = New System.Windows.Forms.MenuItem("&Walls")
        Me.MenuReports.MenuItems.Add(Me.MenuWallsReport)
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuForms, Me.MenuReports})
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "Job number"
        Me.TxtJobNumber = New System.Windows.Forms.TextBox
        Me.TxtJobNumber.Location = New System.Drawing.Point(105, 12)
        Me.TxtJobNumber.Size = New System.Drawing.Size(100, 22)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtJobNumber})
        ' The second argument is the button's slot from the left, so slots 0 to 6 put Load
        ' leftmost and Save rightmost.
        Me.BtnLoad = AddCommand("Load", 0)
        Me.BtnSearch = AddCommand("Search", 1)
        Me.BtnPrevious = AddCommand("Previous", 2)
        Me.BtnNext = AddCommand("Next", 3)
        Me.BtnClear = AddCommand("Clear", 4)
        Me.BtnNew = AddCommand("New", 5)
        Me.BtnSave = AddCommand("Save", 6)
        ' The width fits the seven commands: slot 6 starts at 12 + 6 * 78 = 480 and, being 72
        ' wide, ends at 552, leaving 8 pixels of margin.
        Me.ClientSize = New System.Drawing.Size(560, 90)
        Me.Menu = Me.MainMenu1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foundation Estimator"
    End Sub

    Private Function AddCommand(ByVal text As String, ByVal place As Integer) As System.Windows.Forms.Button
        Dim command As New System.Windows.Forms.Button
        command.Location = New System.Drawing.Point(12 + place * 78, 48)
        command.Size = New System.Drawing.Size(72, 28)
        command.Text = text
        Me.Controls.Add(command)
        Return command
    End Function

    ''' <summary>
    ''' Show brings back the one kept instance, with whatever rows and entries it already holds.
    ''' </summary>
    Private Sub MenuWalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuWalls.Click
        Me.WallsForm.Show()
    End Sub

    Private Sub MenuWalls2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuWalls2.Click
        Me.Walls2Form.Show()
    End Sub

    Private Sub MenuSlab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSlab.Click
        Me.SlabForm.Show()
    End Sub

    Private Sub MenuFooting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFooting.Click
        Me.FootingForm.Show()
    End Sub

    Private Sub MenuCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCustomers.Click
        Me.CustomersForm.Show()
    End Sub

    Private Sub MenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        Me.AboutForm.Show()
    End Sub

    ''' <summary>Makes the walls report on the Walls form's data and prints it.</summary>
    Private Sub MenuWallsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuWallsReport.Click
        ' A new report is made on each click and bound to the Walls form's dataset, so it prints
        ' the rows that form holds at that moment, as left by Load, Search or New; the arguments
        ' ask for one uncollated copy, and pages 0 to 0 mean all pages.
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = New CachedWallReport().CreateReport()
        report.SetDataSource(Me.WallsForm.DataSet11)
        report.PrintToPrinter(1, False, 0, 0)
    End Sub

    ''' <summary>The job number box as a number; a message and False when it is not one, or is past the Integer range.</summary>
    Private Function JobNumber(ByRef IdNumber As Integer) As Boolean
        ' The range is checked on a Double first because converting "3000000000" straight to
        ' Integer would throw; that text is numeric but exceeds 2147483647, so it gets the
        ' message, and an empty box fails IsNumeric.
        If Not IsNumeric(TxtJobNumber.Text) OrElse Math.Abs(CType(TxtJobNumber.Text, Double)) > Integer.MaxValue Then
            MsgBox("Please use numbers only...", MsgBoxStyle.Critical, "ERROR")
            Return False
        End If
        ' A fraction that passes is rounded to even by the conversion: "12.5" gives 12 and "13.5"
        ' gives 14.
        IdNumber = CType(TxtJobNumber.Text, Integer)
        Return True
    End Function

    ''' <summary>
    ''' Load takes no job number; each form fetches its own data through its own method, one after
    ''' another, and an exception in one stops the forms after it.
    ''' </summary>
    Private Sub BtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        Me.WallsForm.LoadWallsData()
        Me.Walls2Form.LoadWalls2Data()
        Me.SlabForm.LoadSlabData()
        Me.FootingForm.LoadFootingData()
    End Sub

    ''' <summary>
    ''' The number is checked once and the same value goes to all four forms, so a bad entry leaves
    ''' every form as it was.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Dim IdNumber As Integer
        If Not JobNumber(IdNumber) Then Exit Sub
        Me.WallsForm.SearchLoad(IdNumber)
        Me.Walls2Form.Walls2SearchLoad(IdNumber)
        Me.SlabForm.SearchLoad(IdNumber)
        Me.FootingForm.SearchLoad(IdNumber)
    End Sub

    ''' <summary>
    ''' Next and Previous keep no position here; each form moves through its own data, in the order
    ''' Walls, Walls 6-8, Slab, Footing.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        Me.WallsForm.Forward()
        Me.Walls2Form.Forward()
        Me.SlabForm.Forward()
        Me.FootingForm.Forward()
    End Sub

    Private Sub BtnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrevious.Click
        Me.WallsForm.Reverse()
        Me.Walls2Form.Reverse()
        Me.SlabForm.Reverse()
        Me.FootingForm.Reverse()
    End Sub

    ''' <summary>
    ''' Clear needs no job number, and the Customers form is not among the forms it calls.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Me.WallsForm.ClearText()
        Me.Walls2Form.ClearText()
        Me.SlabForm.ClearText()
        Me.FootingForm.ClearText()
    End Sub

    ''' <summary>
    ''' Each table gets a row for the same job number; since IdNumber is each table's unique key, a
    ''' number a table already holds makes Rows.Add throw ConstraintException there, and the tables
    ''' earlier in this order keep the rows just added to them.
    ''' </summary>
    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        Dim IdNumber As Integer
        If Not JobNumber(IdNumber) Then Exit Sub
        ' These table and data member pairs are the ones BtnSave_Click uses; a change to one call
        ' needs the same change there.
        NewJob(Me.WallsForm, Me.WallsForm.DataSet11.DataWall, "Datawall", IdNumber)
        NewJob(Me.Walls2Form, Me.Walls2Form.DataSet11.DataWalls2, "Datawalls2", IdNumber)
        NewJob(Me.SlabForm, Me.SlabForm.DataSet11.DataSlab, "dataslab", IdNumber)
        NewJob(Me.FootingForm, Me.FootingForm.DataSet11.DataFtg, "dataftg", IdNumber)
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' The forms are written one after another; if one update throws, the later forms are not
        ' saved while the earlier ones already are.
        SaveJob(Me.WallsForm, Me.WallsForm.DataSet11.DataWall, "Datawall", Me.WallsForm.OleDbDataAdapter1)
        SaveJob(Me.Walls2Form, Me.Walls2Form.DataSet11.DataWalls2, "Datawalls2", Me.Walls2Form.OleDbDataAdapter1)
        SaveJob(Me.SlabForm, Me.SlabForm.DataSet11.DataSlab, "dataslab", Me.SlabForm.OleDbDataAdapter1)
        SaveJob(Me.FootingForm, Me.FootingForm.DataSet11.DataFtg, "dataftg", Me.FootingForm.OleDbDataAdapter1)
    End Sub

    ' The data member is the one that the form's Forward and Reverse name: Mono's BindingContext
    ' tells data members apart by case.

    ''' <summary>Adds a row with the job number to a data form's table and moves its bound controls to it.</summary>
    Private Sub NewJob(ByVal form As System.Windows.Forms.Form, ByVal table As DataTable, ByVal member As String, ByVal IdNumber As Integer)
        ' IdNumber is set before Rows.Add, which is where the unique key is checked.
        Dim row As DataRow = table.NewRow()
        row("IdNumber") = IdNumber
        ' The adapters' SQL finds a row by its Yes/No and Currency columns with no null check, as
        ' Jet keeps them: a new job starts them at No and 0.
        For Each column As DataColumn In table.Columns
            If column.DataType Is GetType(Boolean) Then row(column) = False
            If column.DataType Is GetType(Decimal) Then row(column) = 0D
        Next
        table.Rows.Add(row)
        ' This manager is the one the form's bound controls follow; with no sort on its list the
        ' new row is the last item, so with three rows already there Count is 4 and Position
        ' becomes 3, showing the new job.
        With form.BindingContext(table.DataSet, member)
            .Position = .Count - 1
        End With
    End Sub

    ''' <summary>Ends the current edit of a data form and writes its table's rows back through its adapter.</summary>
    Private Sub SaveJob(ByVal form As System.Windows.Forms.Form, ByVal table As DataTable, ByVal member As String, ByVal adapter As OleDbDataAdapter)
        ' The same data source and member give back the manager that NewJob moved, so the row
        ' written is the one the form shows.
        With form.BindingContext(table.DataSet, member)
            ' Mono's EndCurrentEdit does not take the controls' values itself: each binding writes its own.
            For Each bound As System.Windows.Forms.Binding In .Bindings
                bound.WriteValue()
            Next
            ' EndCurrentEdit commits the current row's edit, so its new values are the ones Update
            ' sees as added or modified.
            .EndCurrentEdit()
        End With
        ' Update sends each added, changed or deleted row through the adapter's matching insert,
        ' update or delete command and, on success, accepts the changes so the next Save does not
        ' send them again.
        adapter.Update(table)
    End Sub
End Class
