Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Partial Public Class Slab
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each control field is Friend and WithEvents, so code anywhere in the assembly can reach it,
    ''' and any method of Slab can bind to its events with a Handles clause. Assigning a new object
    ''' to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' The S1, S2 and S3 prefixes each have the same four fields: a Haunch combo box and HLF, T and
    ''' SF text boxes, so the three sets line up by name.
    ''' </summary>
    Friend WithEvents CboS3Haunch As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtS3HLF As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CboS2Haunch As System.Windows.Forms.ComboBox
    Friend WithEvents TxtS2HLF As System.Windows.Forms.TextBox
    Friend WithEvents TxtS1HLF As System.Windows.Forms.TextBox
    Friend WithEvents CboS1Haunch As System.Windows.Forms.ComboBox
    Friend WithEvents CboBT2 As System.Windows.Forms.ComboBox
    Friend WithEvents CboBT1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TxtWSF As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TxtPSF As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtS3SF As System.Windows.Forms.TextBox
    Friend WithEvents TxtS3T As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This command is a component field rather than a control, and WithEvents lets Handles bind to
    ''' events it inherits, such as Disposed.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TxtS2SF As System.Windows.Forms.TextBox
    Friend WithEvents TxtS2T As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TxtS1T As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TxtS1SF As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    ''' <summary>
    ''' The field is typed as FoundationEstimater2.DataSet1, so its tables and columns come from
    ''' that typed data set rather than a plain DataSet.
    ''' </summary>
    Friend WithEvents DataSet11 As FoundationEstimater2.DataSet1
    ''' <summary>
    ''' The field is Private and not WithEvents, and as an IContainer it can group components so
    ''' that disposing the container disposes them together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

End Class
