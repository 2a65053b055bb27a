''' <summary>
''' The main form: its menu shows the program's forms, one instance each for the program's life.
''' </summary>
Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend AboutForm As New About
    Friend CustomersForm As New Customers

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuForms As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCustomers As System.Windows.Forms.MenuItem
    Friend WithEvents MenuAbout As System.Windows.Forms.MenuItem

    <System.STAThread()> Public Shared Sub Main()
        Application.Run(New MainForm)
    End Sub

    Public Sub New()
        MyBase.New()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuForms = New System.Windows.Forms.MenuItem("&Forms")
        Me.MenuCustomers = New System.Windows.Forms.MenuItem("&Customers")
        Me.MenuAbout = New System.Windows.Forms.MenuItem("&About")
        Me.MenuForms.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCustomers, Me.MenuAbout})
        Me.MainMenu1.MenuItems.Add(Me.MenuForms)
        Me.ClientSize = New System.Drawing.Size(560, 120)
        Me.Menu = Me.MainMenu1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foundation Estimator"
    End Sub

    Private Sub MenuCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCustomers.Click
        Me.CustomersForm.Show()
    End Sub

    Private Sub MenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        Me.AboutForm.Show()
    End Sub
End Class
