Imports System.Data.OleDb

Partial Public Class Footing
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Each numbered group of OleDb select, insert, update and delete commands forms one set, and
    ''' there are two such sets. Declaring them WithEvents lets methods in any part of this partial
    ''' class handle their events through Handles clauses.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CboF1Size As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Controls prefixed F1 mirror those prefixed F2: each prefix has size, bar size and dowel
    ''' combo boxes plus total bar, Lf, bulk, horizontal bar and waste text boxes, so a change to
    ''' one set usually needs the same change to the other.
    ''' </summary>
    Friend WithEvents TxtF1TotBar As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents TxtF1Lf As System.Windows.Forms.TextBox
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TxtF1Bulk As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CboF1Dowel As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TxtF1HBar As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CboF1BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtF1Waste As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TxtF2TotBar As System.Windows.Forms.TextBox
    Friend WithEvents CboF2Size As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is an instance of the typed DataSet1 held by the form, so any binding or fill goes
    ''' through this one object.
    ''' </summary>
    Friend WithEvents DataSet11 As DataSet1
    Friend WithEvents TxtF2Lf As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TxtF2Bulk As System.Windows.Forms.TextBox
    Friend WithEvents CboF2Dowel As System.Windows.Forms.ComboBox
    Friend WithEvents TxtF2HBar As System.Windows.Forms.TextBox
    Friend WithEvents CboF2BarSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtF2Waste As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The pier size combo box and pier number text box stand apart from the F1 and F2 sets.
    ''' </summary>
    Friend WithEvents CboPierSize As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPierNo As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These five check boxes are independent on/off options, and none of them excludes another.
    ''' </summary>
    Friend WithEvents CbFtgHW As System.Windows.Forms.CheckBox
    Friend WithEvents CbFtgCalcium As System.Windows.Forms.CheckBox
    Friend WithEvents CbFtgPump As System.Windows.Forms.CheckBox
    Friend WithEvents CbFtgHiStrength As System.Windows.Forms.CheckBox
    Friend WithEvents CbFtgAddRebar As System.Windows.Forms.CheckBox
    Friend WithEvents TxtFtgIdNumber As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
#End Region

    ''' <summary>
    ''' Unlike the designer fields above, this is private and not WithEvents, and Visual Basic
    ''' starts it at zero until code assigns it.
    ''' </summary>
    Private LeaveV1 As Integer

End Class
