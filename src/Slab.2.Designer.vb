Partial Class Slab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CboS1BarSize = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtS1HBar = New System.Windows.Forms.TextBox()
        Me.TxtS1HLF = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CboS1Haunch = New System.Windows.Forms.ComboBox()
        Me.TxtS1TCY = New System.Windows.Forms.TextBox()
        Me.TxtS1Waste = New System.Windows.Forms.TextBox()
        Me.TxtS1T = New System.Windows.Forms.TextBox()
        Me.TxtS1SF = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataSet11 = New FoundationEstimater2.DataSet1()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CboS2HBarSize = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TxtS2HBar = New System.Windows.Forms.TextBox()
        Me.TxtS2HLF = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CboS2Haunch = New System.Windows.Forms.ComboBox()
        Me.TxtS2TCY = New System.Windows.Forms.TextBox()
        Me.TxtS2Waste = New System.Windows.Forms.TextBox()
        Me.TxtS2T = New System.Windows.Forms.TextBox()
        Me.TxtS2SF = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CboS3HBarSize = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtS3HBar = New System.Windows.Forms.TextBox()
        Me.TxtS3HLF = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CboS3Haunch = New System.Windows.Forms.ComboBox()
        Me.TxtS3TCY = New System.Windows.Forms.TextBox()
        Me.TxtS3Waste = New System.Windows.Forms.TextBox()
        Me.TxtS3T = New System.Windows.Forms.TextBox()
        Me.TxtS3SF = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TxtWTCY = New System.Windows.Forms.TextBox()
        Me.TxtWWaste = New System.Windows.Forms.TextBox()
        Me.TxtWT = New System.Windows.Forms.TextBox()
        Me.TxtWSF = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TxtBTTCY = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CboBT2 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtBT2Depth = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CboBT1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtBTDepth = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TxtSPTCY = New System.Windows.Forms.TextBox()
        Me.TxtPW = New System.Windows.Forms.TextBox()
        Me.TxtPT = New System.Windows.Forms.TextBox()
        Me.TxtPSF = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GBMaterial = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txt6BarTot = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Txt5BarTot = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Txt4BarTot = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Txt3bartot = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TxtTotPoly = New System.Windows.Forms.TextBox()
        Me.TxtTotWire = New System.Windows.Forms.TextBox()
        Me.TxtSlabTotConc = New System.Windows.Forms.TextBox()
        Me.CbSlabCalcium = New System.Windows.Forms.CheckBox()
        Me.CbSlabHighStren = New System.Windows.Forms.CheckBox()
        Me.CbSlabPump = New System.Windows.Forms.CheckBox()
        Me.CbSlabHW = New System.Windows.Forms.CheckBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CbSlabBarAddl = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.CBWireAddl = New System.Windows.Forms.CheckBox()
        Me.CBPolyaddl = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GBMaterial.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label30, Me.CboS1BarSize, Me.Label32, Me.TxtS1HBar, Me.TxtS1HLF, Me.Label25, Me.Label23, Me.CboS1Haunch, Me.TxtS1TCY, Me.TxtS1Waste, Me.TxtS1T, Me.TxtS1SF, Me.Label2, Me.Label1, Me.Label3})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(207, 257)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Slab 1"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(16, 208)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 19)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Bar Size"
        '
        'CboS1BarSize
        '
        Me.CboS1BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboS1BarSize.Location = New System.Drawing.Point(112, 200)
        Me.CboS1BarSize.Name = "CboS1BarSize"
        Me.CboS1BarSize.Size = New System.Drawing.Size(99, 24)
        Me.CboS1BarSize.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CboS1BarSize, "Select the bar size you're using in the haunch.")
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 176)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 19)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "# of ReBar"
        '
        'TxtS1HBar
        '
        Me.TxtS1HBar.Location = New System.Drawing.Point(112, 168)
        Me.TxtS1HBar.Name = "TxtS1HBar"
        Me.TxtS1HBar.Size = New System.Drawing.Size(92, 22)
        Me.TxtS1HBar.TabIndex = 5
        Me.TxtS1HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS1HBar, "Enter the number of horizontal rebar in the haunch, if there are any.")
        '
        'TxtS1HLF
        '
        Me.TxtS1HLF.Location = New System.Drawing.Point(112, 144)
        Me.TxtS1HLF.Name = "TxtS1HLF"
        Me.TxtS1HLF.Size = New System.Drawing.Size(92, 22)
        Me.TxtS1HLF.TabIndex = 4
        Me.TxtS1HLF.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS1HLF, "Enter the total linneal feet of the haunch.")
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 144)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 19)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "LF of Haunch"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 18)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Haunch Size"
        '
        'CboS1Haunch
        '
        Me.CboS1Haunch.DropDownWidth = 100
        Me.CboS1Haunch.Items.AddRange(New Object() {"No Haunch", "12"" x 8""", "16"" x 8""", "20"" x 8""", "24"" x 8""", "16"" x 12""", "20"" x 12""", "24"" x 12""", "30"" x 12""", "36"" x 12"""})
        Me.CboS1Haunch.Location = New System.Drawing.Point(112, 112)
        Me.CboS1Haunch.Name = "CboS1Haunch"
        Me.CboS1Haunch.Size = New System.Drawing.Size(92, 24)
        Me.CboS1Haunch.TabIndex = 3
        '
        'TxtS1TCY
        '
        Me.TxtS1TCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtS1TCY.Location = New System.Drawing.Point(128, 232)
        Me.TxtS1TCY.Name = "TxtS1TCY"
        Me.TxtS1TCY.ReadOnly = True
        Me.TxtS1TCY.Size = New System.Drawing.Size(73, 15)
        Me.TxtS1TCY.TabIndex = 12
        Me.TxtS1TCY.TabStop = False
        Me.TxtS1TCY.Text = ""
        Me.TxtS1TCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtS1TCY, "Total Yards for this slab.")
        '
        'TxtS1Waste
        '
        Me.TxtS1Waste.Location = New System.Drawing.Point(112, 80)
        Me.TxtS1Waste.Name = "TxtS1Waste"
        Me.TxtS1Waste.Size = New System.Drawing.Size(92, 22)
        Me.TxtS1Waste.TabIndex = 2
        Me.TxtS1Waste.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS1Waste, "Enter the decimal equivelant of waste. Eg.  25%  = .25, Enter   .25    Dont enter" & _
                " the % sign.")
        '
        'TxtS1T
        '
        Me.TxtS1T.Location = New System.Drawing.Point(112, 48)
        Me.TxtS1T.Name = "TxtS1T"
        Me.TxtS1T.Size = New System.Drawing.Size(92, 22)
        Me.TxtS1T.TabIndex = 1
        Me.TxtS1T.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS1T, "Enter the thickness of this slab. This measurement is in INCHES. Enter form 2 inc" & _
                "hes to 8 inches. Portions of inches will be disreguarded.")
        '
        'TxtS1SF
        '
        Me.TxtS1SF.Location = New System.Drawing.Point(112, 24)
        Me.TxtS1SF.Name = "TxtS1SF"
        Me.TxtS1SF.Size = New System.Drawing.Size(92, 22)
        Me.TxtS1SF.TabIndex = 0
        Me.TxtS1SF.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS1SF, "Enter the total square feet of slab. Enter numbers only.")
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Waste"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Square feet"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Thickness"
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet11.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label31, Me.CboS2HBarSize, Me.Label33, Me.TxtS2HBar, Me.TxtS2HLF, Me.Label26, Me.Label27, Me.CboS2Haunch, Me.TxtS2TCY, Me.TxtS2Waste, Me.TxtS2T, Me.TxtS2SF, Me.Label4, Me.Label5, Me.Label6})
        Me.GroupBox2.Location = New System.Drawing.Point(223, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 257)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Slab 2"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(92, 18)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "Bar Size"
        '
        'CboS2HBarSize
        '
        Me.CboS2HBarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboS2HBarSize.Location = New System.Drawing.Point(112, 200)
        Me.CboS2HBarSize.Name = "CboS2HBarSize"
        Me.CboS2HBarSize.Size = New System.Drawing.Size(89, 24)
        Me.CboS2HBarSize.TabIndex = 13
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 176)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 19)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "# of ReBar"
        '
        'TxtS2HBar
        '
        Me.TxtS2HBar.Location = New System.Drawing.Point(112, 176)
        Me.TxtS2HBar.Name = "TxtS2HBar"
        Me.TxtS2HBar.Size = New System.Drawing.Size(89, 22)
        Me.TxtS2HBar.TabIndex = 12
        Me.TxtS2HBar.Text = ""
        '
        'TxtS2HLF
        '
        Me.TxtS2HLF.Location = New System.Drawing.Point(112, 136)
        Me.TxtS2HLF.Name = "TxtS2HLF"
        Me.TxtS2HLF.Size = New System.Drawing.Size(89, 22)
        Me.TxtS2HLF.TabIndex = 11
        Me.TxtS2HLF.Text = ""
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 144)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 18)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "LF of Haunch"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 112)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 19)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Haunch Size"
        '
        'CboS2Haunch
        '
        Me.CboS2Haunch.DropDownWidth = 100
        Me.CboS2Haunch.Items.AddRange(New Object() {"No Haunch", "12"" x 8""", "16"" x 8""", "20"" x 8""", "24"" x 8""", "16"" x 12""", "20"" x 12""", "24"" x 12""", "30"" x 12""", "36"" x 12"""})
        Me.CboS2Haunch.Location = New System.Drawing.Point(112, 112)
        Me.CboS2Haunch.Name = "CboS2Haunch"
        Me.CboS2Haunch.Size = New System.Drawing.Size(89, 24)
        Me.CboS2Haunch.TabIndex = 10
        '
        'TxtS2TCY
        '
        Me.TxtS2TCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtS2TCY.Location = New System.Drawing.Point(136, 240)
        Me.TxtS2TCY.Name = "TxtS2TCY"
        Me.TxtS2TCY.ReadOnly = True
        Me.TxtS2TCY.Size = New System.Drawing.Size(69, 15)
        Me.TxtS2TCY.TabIndex = 23
        Me.TxtS2TCY.TabStop = False
        Me.TxtS2TCY.Text = ""
        Me.TxtS2TCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtS2Waste
        '
        Me.TxtS2Waste.Location = New System.Drawing.Point(112, 80)
        Me.TxtS2Waste.Name = "TxtS2Waste"
        Me.TxtS2Waste.Size = New System.Drawing.Size(89, 22)
        Me.TxtS2Waste.TabIndex = 9
        Me.TxtS2Waste.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS2Waste, "Enter the decimal equivelant of waste. Eg.  25%  = .25, 2% = .02. Dont enter the %" & _
                " sign.")
        '
        'TxtS2T
        '
        Me.TxtS2T.Location = New System.Drawing.Point(112, 56)
        Me.TxtS2T.Name = "TxtS2T"
        Me.TxtS2T.Size = New System.Drawing.Size(89, 22)
        Me.TxtS2T.TabIndex = 8
        Me.TxtS2T.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS2T, "Enter the thickness of this slab. This measurement is in INCHES. Enter form 2 inc" & _
                "hes to 8 inches. Portions of inches will be disreguarded.")
        '
        'TxtS2SF
        '
        Me.TxtS2SF.Location = New System.Drawing.Point(112, 24)
        Me.TxtS2SF.Name = "TxtS2SF"
        Me.TxtS2SF.Size = New System.Drawing.Size(89, 22)
        Me.TxtS2SF.TabIndex = 7
        Me.TxtS2SF.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS2SF, "Enter the total square feet of slab. Enter numbers only.")
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 18)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Waste"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 19)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Square feet"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 18)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Thickness"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label35, Me.CboS3HBarSize, Me.Label34, Me.TxtS3HBar, Me.TxtS3HLF, Me.Label28, Me.Label29, Me.CboS3Haunch, Me.TxtS3TCY, Me.TxtS3Waste, Me.TxtS3T, Me.TxtS3SF, Me.Label7, Me.Label8, Me.Label9})
        Me.GroupBox3.Location = New System.Drawing.Point(442, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(206, 257)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Slab 3"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(12, 208)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(92, 18)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "Bar Size"
        '
        'CboS3HBarSize
        '
        Me.CboS3HBarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboS3HBarSize.Location = New System.Drawing.Point(111, 200)
        Me.CboS3HBarSize.Name = "CboS3HBarSize"
        Me.CboS3HBarSize.Size = New System.Drawing.Size(93, 24)
        Me.CboS3HBarSize.TabIndex = 20
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(12, 176)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(92, 19)
        Me.Label34.TabIndex = 29
        Me.Label34.Text = "# of ReBar"
        '
        'TxtS3HBar
        '
        Me.TxtS3HBar.Location = New System.Drawing.Point(111, 168)
        Me.TxtS3HBar.Name = "TxtS3HBar"
        Me.TxtS3HBar.Size = New System.Drawing.Size(89, 22)
        Me.TxtS3HBar.TabIndex = 19
        Me.TxtS3HBar.Text = ""
        '
        'TxtS3HLF
        '
        Me.TxtS3HLF.Location = New System.Drawing.Point(111, 144)
        Me.TxtS3HLF.Name = "TxtS3HLF"
        Me.TxtS3HLF.Size = New System.Drawing.Size(89, 22)
        Me.TxtS3HLF.TabIndex = 18
        Me.TxtS3HLF.Text = ""
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(12, 144)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 19)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "LF of Haunch"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(12, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 18)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "Haunch Size"
        '
        'CboS3Haunch
        '
        Me.CboS3Haunch.DropDownWidth = 100
        Me.CboS3Haunch.Items.AddRange(New Object() {"No Haunch", "12"" x 8""", "16"" x 8""", "20"" x 8""", "24"" x 8""", "16"" x 12""", "20"" x 12""", "24"" x 12""", "30"" x 12""", "36"" x 12"""})
        Me.CboS3Haunch.Location = New System.Drawing.Point(111, 112)
        Me.CboS3Haunch.Name = "CboS3Haunch"
        Me.CboS3Haunch.Size = New System.Drawing.Size(89, 24)
        Me.CboS3Haunch.TabIndex = 17
        '
        'TxtS3TCY
        '
        Me.TxtS3TCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtS3TCY.Location = New System.Drawing.Point(120, 232)
        Me.TxtS3TCY.Name = "TxtS3TCY"
        Me.TxtS3TCY.ReadOnly = True
        Me.TxtS3TCY.Size = New System.Drawing.Size(73, 15)
        Me.TxtS3TCY.TabIndex = 23
        Me.TxtS3TCY.TabStop = False
        Me.TxtS3TCY.Text = ""
        Me.TxtS3TCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtS3Waste
        '
        Me.TxtS3Waste.Location = New System.Drawing.Point(111, 80)
        Me.TxtS3Waste.Name = "TxtS3Waste"
        Me.TxtS3Waste.Size = New System.Drawing.Size(89, 22)
        Me.TxtS3Waste.TabIndex = 16
        Me.TxtS3Waste.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS3Waste, "Enter the decimal equivelant of waste. Eg.  25%  = .25, 2% = .02. Dont enter the %" & _
                " sign.")
        '
        'TxtS3T
        '
        Me.TxtS3T.Location = New System.Drawing.Point(111, 56)
        Me.TxtS3T.Name = "TxtS3T"
        Me.TxtS3T.Size = New System.Drawing.Size(89, 22)
        Me.TxtS3T.TabIndex = 15
        Me.TxtS3T.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS3T, "Enter the thickness of this slab. This measurement is in INCHES. Enter form 2 inc" & _
                "hes to 8 inches. Portions of inches will be disreguarded.")
        '
        'TxtS3SF
        '
        Me.TxtS3SF.Location = New System.Drawing.Point(111, 24)
        Me.TxtS3SF.Name = "TxtS3SF"
        Me.TxtS3SF.Size = New System.Drawing.Size(89, 22)
        Me.TxtS3SF.TabIndex = 14
        Me.TxtS3SF.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtS3SF, "Enter the total square feet of slab. Enter numbers only.")
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 19)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Waste"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 19)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Square feet"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 18)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Thickness"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox7, Me.GroupBox6, Me.GroupBox5})
        Me.GroupBox4.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(629, 272)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Miscellenous concrete"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtWTCY, Me.TxtWWaste, Me.TxtWT, Me.TxtWSF, Me.Label13, Me.Label14, Me.Label15})
        Me.GroupBox7.Location = New System.Drawing.Point(224, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(195, 159)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Walk Ways"
        '
        'TxtWTCY
        '
        Me.TxtWTCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtWTCY.Location = New System.Drawing.Point(111, 130)
        Me.TxtWTCY.Name = "TxtWTCY"
        Me.TxtWTCY.ReadOnly = True
        Me.TxtWTCY.Size = New System.Drawing.Size(73, 15)
        Me.TxtWTCY.TabIndex = 23
        Me.TxtWTCY.TabStop = False
        Me.TxtWTCY.Text = ""
        Me.TxtWTCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtWWaste
        '
        Me.TxtWWaste.Location = New System.Drawing.Point(104, 89)
        Me.TxtWWaste.Name = "TxtWWaste"
        Me.TxtWWaste.Size = New System.Drawing.Size(80, 22)
        Me.TxtWWaste.TabIndex = 26
        Me.TxtWWaste.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWWaste, "Enter the decimal equivelant of waste. Eg.  25%  = .25, 2% = .02. Dont enter the %" & _
                " sign.")
        '
        'TxtWT
        '
        Me.TxtWT.Location = New System.Drawing.Point(104, 59)
        Me.TxtWT.Name = "TxtWT"
        Me.TxtWT.Size = New System.Drawing.Size(80, 22)
        Me.TxtWT.TabIndex = 25
        Me.TxtWT.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWT, "Enter the thickness of this slab. This measurement is in INCHES. Enter form 2 inc" & _
                "hes to 8 inches. Portions of inches will be disreguarded.")
        '
        'TxtWSF
        '
        Me.TxtWSF.Location = New System.Drawing.Point(104, 30)
        Me.TxtWSF.Name = "TxtWSF"
        Me.TxtWSF.Size = New System.Drawing.Size(80, 22)
        Me.TxtWSF.TabIndex = 24
        Me.TxtWSF.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWSF, "Enter the total square feet of slab. Enter numbers only.")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 18)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Waste"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 19)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Square feet"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 18)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Thickness"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtBTTCY, Me.GroupBox9, Me.GroupBox8})
        Me.GroupBox6.Location = New System.Drawing.Point(426, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(192, 244)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Builder Tubes"
        '
        'TxtBTTCY
        '
        Me.TxtBTTCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBTTCY.Location = New System.Drawing.Point(108, 222)
        Me.TxtBTTCY.Name = "TxtBTTCY"
        Me.TxtBTTCY.ReadOnly = True
        Me.TxtBTTCY.Size = New System.Drawing.Size(72, 15)
        Me.TxtBTTCY.TabIndex = 24
        Me.TxtBTTCY.TabStop = False
        Me.TxtBTTCY.Text = ""
        Me.TxtBTTCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.CboBT2, Me.Label18, Me.TxtBT2Depth, Me.Label19})
        Me.GroupBox9.Location = New System.Drawing.Point(15, 122)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 100)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tube Size 2"
        '
        'CboBT2
        '
        Me.CboBT2.DropDownWidth = 80
        Me.CboBT2.Items.AddRange(New Object() {"0", "8""   Diameter", "10"" Diameter", "12""", "16""", "20""", "24""", "28""", "32""", "36""", "40""", "44""", "48"""})
        Me.CboBT2.Location = New System.Drawing.Point(92, 30)
        Me.CboBT2.Name = "CboBT2"
        Me.CboBT2.Size = New System.Drawing.Size(58, 24)
        Me.CboBT2.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.CboBT2, "Select the diamiter of the tube you are using. If you have multiple tubes of the " & _
                "same diameter, total the length together and enter the total number of feet for " & _
                "the tubes.")
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(15, 63)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 18)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Depth"
        '
        'TxtBT2Depth
        '
        Me.TxtBT2Depth.Location = New System.Drawing.Point(92, 59)
        Me.TxtBT2Depth.Name = "TxtBT2Depth"
        Me.TxtBT2Depth.Size = New System.Drawing.Size(58, 22)
        Me.TxtBT2Depth.TabIndex = 30
        Me.TxtBT2Depth.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtBT2Depth, "Enter the total depth of all the tubes of the same sze, enter this number as feet" & _
                ". enter only the number, no sign for feet.")
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(15, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 23)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Diameter"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.CboBT1, Me.Label17, Me.TxtBTDepth, Me.Label16})
        Me.GroupBox8.Location = New System.Drawing.Point(15, 22)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(165, 96)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tube Size 1"
        '
        'CboBT1
        '
        Me.CboBT1.DropDownWidth = 80
        Me.CboBT1.Items.AddRange(New Object() {"0", "8""  Diameter", "10""Diameter", "12""", "16""", "20""", "24""", "28""", "32""", "36""", "40""", "44""", "48"""})
        Me.CboBT1.Location = New System.Drawing.Point(88, 30)
        Me.CboBT1.Name = "CboBT1"
        Me.CboBT1.Size = New System.Drawing.Size(66, 24)
        Me.CboBT1.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.CboBT1, "Select the diamiter of the tube you are using. If you have multiple tubes of the " & _
                "same diameter, total the length together and enter the total number of feet for " & _
                "the tubes.")
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 18)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Depth"
        '
        'TxtBTDepth
        '
        Me.TxtBTDepth.Location = New System.Drawing.Point(88, 59)
        Me.TxtBTDepth.Name = "TxtBTDepth"
        Me.TxtBTDepth.Size = New System.Drawing.Size(66, 22)
        Me.TxtBTDepth.TabIndex = 28
        Me.TxtBTDepth.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtBTDepth, "Enter the total depth of all the tubes of the same sze, enter this number as feet" & _
                ". enter only the number, no sign for feet.")
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 23)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Diameter"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtSPTCY, Me.TxtPW, Me.TxtPT, Me.TxtPSF, Me.Label10, Me.Label11, Me.Label12})
        Me.GroupBox5.Location = New System.Drawing.Point(19, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 159)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Patios"
        '
        'TxtSPTCY
        '
        Me.TxtSPTCY.BorderStyle = System.Windows.Forms.BorderStyle.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
