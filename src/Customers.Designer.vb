<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Customers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtNotes As System.Windows.Forms.TextBox
    Friend WithEvents TxtCell As System.Windows.Forms.TextBox
    Friend WithEvents TxtHPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtHCity As System.Windows.Forms.TextBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents TxtHAddress As System.Windows.Forms.TextBox
    Friend WithEvents TxtBCity As System.Windows.Forms.TextBox
    Friend WithEvents TxtBAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DataSet11 As DataSet1
    Friend WithEvents Label8 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtNotes = New System.Windows.Forms.TextBox
        Me.DataSet11 = New FoundationEstimater2.DataSet1
        Me.TxtCell = New System.Windows.Forms.TextBox
        Me.TxtHPhone = New System.Windows.Forms.TextBox
        Me.TxtHCity = New System.Windows.Forms.TextBox
        Me.TxtHAddress = New System.Windows.Forms.TextBox
        Me.TxtBCity = New System.Windows.Forms.TextBox
        Me.TxtBAddress = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.BtnClose = New System.Windows.Forms.Button
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(240, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 15)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "Notes / Directions"
        '
        'TxtNotes
        '
        Me.TxtNotes.CausesValidation = False
        Me.TxtNotes.Location = New System.Drawing.Point(237, 9)
        Me.TxtNotes.Multiline = True
        Me.TxtNotes.Name = "TxtNotes"
        Me.TxtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtNotes.Size = New System.Drawing.Size(243, 144)
        Me.TxtNotes.TabIndex = 14
        Me.TxtNotes.Text = ""
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet11.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        '
        'TxtCell
        '
        Me.TxtCell.CausesValidation = False
        Me.TxtCell.Location = New System.Drawing.Point(100, 144)
        Me.TxtCell.Name = "TxtCell"
        Me.TxtCell.TabIndex = 7
        Me.TxtCell.Text = ""
        '
        'TxtHPhone
        '
        Me.TxtHPhone.CausesValidation = False
        Me.TxtHPhone.Location = New System.Drawing.Point(100, 120)
        Me.TxtHPhone.Name = "TxtHPhone"
        Me.TxtHPhone.TabIndex = 6
        Me.TxtHPhone.Text = ""
        '
        'TxtHCity
        '
        Me.TxtHCity.CausesValidation = False
        Me.TxtHCity.Location = New System.Drawing.Point(100, 33)
        Me.TxtHCity.Name = "TxtHCity"
        Me.TxtHCity.Size = New System.Drawing.Size(125, 20)
        Me.TxtHCity.TabIndex = 3
        Me.TxtHCity.Text = ""
        '
        'TxtHAddress
        '
        Me.TxtHAddress.CausesValidation = False
        Me.TxtHAddress.Location = New System.Drawing.Point(100, 9)
        Me.TxtHAddress.Name = "TxtHAddress"
        Me.TxtHAddress.Size = New System.Drawing.Size(125, 20)
        Me.TxtHAddress.TabIndex = 2
        Me.TxtHAddress.Text = ""
        '
        'TxtBCity
        '
        Me.TxtBCity.CausesValidation = False
        Me.TxtBCity.Location = New System.Drawing.Point(100, 90)
        Me.TxtBCity.Name = "TxtBCity"
        Me.TxtBCity.Size = New System.Drawing.Size(125, 20)
        Me.TxtBCity.TabIndex = 5
        Me.TxtBCity.Text = ""
        '
        'TxtBAddress
        '
        Me.TxtBAddress.CausesValidation = False
        Me.TxtBAddress.Location = New System.Drawing.Point(100, 66)
        Me.TxtBAddress.Name = "TxtBAddress"
        Me.TxtBAddress.Size = New System.Drawing.Size(125, 20)
        Me.TxtBAddress.TabIndex = 4
        Me.TxtBAddress.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(15, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 15)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Cell Phone"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Home Phone"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(5, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Building Address"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Home Address"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(417, 162)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(65, 20)
        Me.BtnClose.TabIndex = 15
        Me.BtnClose.Text = "Close"
        '
        'Customers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(491, 189)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnClose, Me.Label25, Me.TxtNotes, Me.TxtCell, Me.TxtHPhone, Me.TxtHCity, Me.TxtHAddress, Me.TxtBCity, Me.TxtBAddress, Me.Label14, Me.Label8, Me.Label6, Me.Label5})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Customers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Customers"
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
