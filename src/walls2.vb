Partial Public Class walls2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method of this partial class handle these controls' events through a
    ''' Handles clause, and assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents CBW8Stack As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CboW8Size As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtW7Lf As System.Windows.Forms.TextBox
    Friend WithEvents TxtW6HBar As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The OleDb commands come in two sets, numbered 1 and 2, each with its own select, insert,
    ''' update and delete command.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TxtW7HBar As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TxtW8HBar As System.Windows.Forms.TextBox
    Friend WithEvents CboW7Size As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TxtW6Lf As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CboW6VBar As System.Windows.Forms.ComboBox
    Friend WithEvents CboW7VBar As System.Windows.Forms.ComboBox
    Friend WithEvents CboW8VBar As System.Windows.Forms.ComboBox
    Friend WithEvents CboW6Size As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls, because until then every
    ''' WithEvents field is still Nothing.
    ''' </summary>
    Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and other managed objects must
        ' not be touched, so components is released only when disposing is True.
        If disposing Then
            ' This check keeps Dispose from throwing when components was never assigned.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's own resources are released whatever
        ' disposing is.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
