Partial Public Class Footing
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TxtFtgIdNumber = New System.Windows.Forms.TextBox
        Me.DataSet11 = New FoundationEstimater2.DataSet1
        Me.CbFtgAddRebar = New System.Windows.Forms.CheckBox
        Me.CbFtgHiStrength = New System.Windows.Forms.CheckBox
        Me.CbFtgPump = New System.Windows.Forms.CheckBox
        Me.CbFtgCalcium = New System.Windows.Forms.CheckBox
        Me.CbFtgHW = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TxtPierNo = New System.Windows.Forms.TextBox
        Me.CboPierSize = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TxtF2Waste = New System.Windows.Forms.TextBox
        Me.CboF2BarSize = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TxtF2HBar = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.CboF2Dowel = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TxtF2Bulk = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TxtF2Lf = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.CboF2Size = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.TxtF2TotBar = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.TxtF1TotBar = New System.Windows.Forms.TextBox
        Me.TxtFtgTotConc = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TxtF1Waste = New System.Windows.Forms.TextBox
        Me.CboF1BarSize = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TxtF1HBar = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.CboF1Dowel = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TxtF1Bulk = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TxtF1Lf = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.CboF1Size = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnClose = New System.Windows.Forms.Button
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox21.SuspendLayout()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtFtgIdNumber})
        Me.GroupBox21.Enabled = False
        Me.GroupBox21.Location = New System.Drawing.Point(13, 228)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(89, 50)
        Me.GroupBox21.TabIndex = 23
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "IdNumber"
        '
        'TxtFtgIdNumber
        '
        Me.TxtFtgIdNumber.AutoSize = False
        Me.TxtFtgIdNumber.Enabled = False
        Me.TxtFtgIdNumber.Location = New System.Drawing.Point(13, 19)
        Me.TxtFtgIdNumber.Name = "TxtFtgIdNumber"
        Me.TxtFtgIdNumber.ReadOnly = True
        Me.TxtFtgIdNumber.Size = New System.Drawing.Size(51, 24)
        Me.TxtFtgIdNumber.TabIndex = 0
        Me.TxtFtgIdNumber.TabStop = False
        Me.TxtFtgIdNumber.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtFtgIdNumber, "Customer Id ")
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet11.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        '
        'CbFtgAddRebar
        '
        Me.CbFtgAddRebar.CausesValidation = False
        Me.CbFtgAddRebar.Location = New System.Drawing.Point(294, 234)
        Me.CbFtgAddRebar.Name = "CbFtgAddRebar"
        Me.CbFtgAddRebar.Size = New System.Drawing.Size(192, 25)
        Me.CbFtgAddRebar.TabIndex = 19
        Me.CbFtgAddRebar.Text = "Re-Bar as additional cost"
        Me.ToolTip1.SetToolTip(Me.CbFtgAddRebar, "If you intend to add the re-bar price to the cost of your footing, then select thi" & _
                "s option.")
        '
        'CbFtgHiStrength
        '
        Me.CbFtgHiStrength.CausesValidation = False
        Me.CbFtgHiStrength.Location = New System.Drawing.Point(294, 259)
        Me.CbFtgHiStrength.Name = "CbFtgHiStrength"
        Me.CbFtgHiStrength.Size = New System.Drawing.Size(192, 25)
        Me.CbFtgHiStrength.TabIndex = 20
        Me.CbFtgHiStrength.Text = "High Strength Concrete"
        Me.ToolTip1.SetToolTip(Me.CbFtgHiStrength, "If you wish to add for high strength concrete to your footing price then select t" & _
                "his option...")
        '
        'CbFtgPump
        '
        Me.CbFtgPump.CausesValidation = False
        Me.CbFtgPump.Location = New System.Drawing.Point(294, 160)
        Me.CbFtgPump.Name = "CbFtgPump"
        Me.CbFtgPump.Size = New System.Drawing.Size(167, 25)
        Me.CbFtgPump.TabIndex = 16
        Me.CbFtgPump.Text = "Add for Pump Truck"
        Me.ToolTip1.SetToolTip(Me.CbFtgPump, "Add the cost of Pump Truck to your total footing price.")
        '
        'CbFtgCalcium
        '
        Me.CbFtgCalcium.CausesValidation = False
        Me.CbFtgCalcium.Location = New System.Drawing.Point(294, 210)
        Me.CbFtgCalcium.Name = "CbFtgCalcium"
        Me.CbFtgCalcium.Size = New System.Drawing.Size(167, 24)
        Me.CbFtgCalcium.TabIndex = 18
        Me.CbFtgCalcium.Text = "Add for Calcium"
        Me.ToolTip1.SetToolTip(Me.CbFtgCalcium, "Add the cost of calcium to your total footing price.")
        '
        'CbFtgHW
        '
        Me.CbFtgHW.CausesValidation = False
        Me.CbFtgHW.Location = New System.Drawing.Point(294, 185)
        Me.CbFtgHW.Name = "CbFtgHW"
        Me.CbFtgHW.Size = New System.Drawing.Size(154, 25)
        Me.CbFtgHW.TabIndex = 17
        Me.CbFtgHW.Text = "Add for Hot Water"
        Me.ToolTip1.SetToolTip(Me.CbFtgHW, "If you wish to add the cost of hot water to your footing then select this option." & _
                "..")
        '
        'GroupBox11
        '
        Me.GroupBox11.CausesValidation = False
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label43, Me.Label42, Me.TxtPierNo, Me.CboPierSize})
        Me.GroupBox11.Location = New System.Drawing.Point(109, 160)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(173, 118)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Piers"
        '
        'Label43
        '
        Me.Label43.CausesValidation = False
        Me.Label43.Location = New System.Drawing.Point(19, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 18)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Num of Piers"
        '
        'Label42
        '
        Me.Label42.CausesValidation = False
        Me.Label42.Location = New System.Drawing.Point(13, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 18)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Select Pier Size"
        '
        'TxtPierNo
        '
        Me.TxtPierNo.CausesValidation = False
        Me.TxtPierNo.Location = New System.Drawing.Point(128, 25)
        Me.TxtPierNo.Name = "TxtPierNo"
        Me.TxtPierNo.Size = New System.Drawing.Size(38, 22)
        Me.TxtPierNo.TabIndex = 14
        Me.TxtPierNo.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtPierNo, "Enter the number of footing piers. ""BE a little creative if I dont have your size" & _
                " listed."".....")
        '
        'CboPierSize
        '
        Me.CboPierSize.CausesValidation = False
        Me.CboPierSize.Items.AddRange(New Object() {"2'-0"" x 2'-0"" x 1'-0""", "2'-6"" x 2'-6"" x 1'-0""", "3'-0"" x 3'-0"" x 1'-0""", "3'-6"" x 3'-6"" x 1'-0"""})
        Me.CboPierSize.Location = New System.Drawing.Point(13, 80)
        Me.CboPierSize.Name = "CboPierSize"
        Me.CboPierSize.Size = New System.Drawing.Size(153, 24)
        Me.CboPierSize.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.CboPierSize, "Select a pier size. ")
        '
        'GroupBox10
        '
        Me.GroupBox10.CausesValidation = False
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label88, Me.TxtF2Waste, Me.CboF2BarSize, Me.Label36, Me.TxtF2HBar, Me.Label37, Me.CboF2Dowel, Me.Label38, Me.TxtF2Bulk, Me.Label39, Me.Label40, Me.TxtF2Lf, Me.Label41, Me.CboF2Size})
        Me.GroupBox10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox10.Location = New System.Drawing.Point(390, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(384, 148)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Footing TWO"
        '
        'Label88
        '
        Me.Label88.CausesValidation = False
        Me.Label88.Location = New System.Drawing.Point(307, 25)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(71, 18)
        Me.Label88.TabIndex = 13
        Me.Label88.Text = "% Waste"
        '
        'TxtF2Waste
        '
        Me.TxtF2Waste.CausesValidation = False
        Me.TxtF2Waste.Location = New System.Drawing.Point(307, 49)
        Me.TxtF2Waste.Name = "TxtF2Waste"
        Me.TxtF2Waste.Size = New System.Drawing.Size(58, 22)
        Me.TxtF2Waste.TabIndex = 10
        Me.TxtF2Waste.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF2Waste, "Enter the decimal equivelant for waste you intend to waste...")
        '
        'CboF2BarSize
        '
        Me.CboF2BarSize.CausesValidation = False
        Me.CboF2BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboF2BarSize.Location = New System.Drawing.Point(218, 111)
        Me.CboF2BarSize.Name = "CboF2BarSize"
        Me.CboF2BarSize.Size = New System.Drawing.Size(89, 24)
        Me.CboF2BarSize.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.CboF2BarSize, "Select the bar size.")
        '
        'Label36
        '
        Me.Label36.CausesValidation = False
        Me.Label36.Location = New System.Drawing.Point(218, 86)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 25)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "ReBar Size"
        '
        'TxtF2HBar
        '
        Me.TxtF2HBar.CausesValidation = False
        Me.TxtF2HBar.Location = New System.Drawing.Point(128, 111)
        Me.TxtF2HBar.Name = "TxtF2HBar"
        Me.TxtF2HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtF2HBar.TabIndex = 12
        Me.TxtF2HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF2HBar, "Enter the number of horizontal re-bar in the footing. ""Continuous Re-Bar""...")
        '
        'Label37
        '
        Me.Label37.CausesValidation = False
        Me.Label37.Location = New System.Drawing.Point(128, 86)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(83, 19)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "# of ReBar"
        '
        'CboF2Dowel
        '
        Me.CboF2Dowel.CausesValidation = False
        Me.CboF2Dowel.Items.AddRange(New Object() {"No Dowels", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboF2Dowel.Location = New System.Drawing.Point(13, 111)
        Me.CboF2Dowel.Name = "CboF2Dowel"
        Me.CboF2Dowel.Size = New System.Drawing.Size(102, 24)
        Me.CboF2Dowel.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.CboF2Dowel, "Select a spacing for your dowels.")
        '
        'Label38
        '
        Me.Label38.CausesValidation = False
        Me.Label38.Location = New System.Drawing.Point(19, 86)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 25)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Dowel Spacing"
        '
        'TxtF2Bulk
        '
        Me.TxtF2Bulk.CausesValidation = False
        Me.TxtF2Bulk.Location = New System.Drawing.Point(224, 49)
        Me.TxtF2Bulk.Name = "TxtF2Bulk"
        Me.TxtF2Bulk.Size = New System.Drawing.Size(45, 22)
        Me.TxtF2Bulk.TabIndex = 9
        Me.TxtF2Bulk.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF2Bulk, "Enter the number of bulk heads in this footing. BulkHeads are assumed to be 4' ta" & _
                "ll. ""Be creative if yours are a different size"".")
        '
        'Label39
        '
        Me.Label39.CausesValidation = False
        Me.Label39.Location = New System.Drawing.Point(224, 25)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 18)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Bulkheads"
        '
        'Label40
        '
        Me.Label40.CausesValidation = False
        Me.Label40.Location = New System.Drawing.Point(122, 25)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 18)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Linneal Feet"
        '
        'TxtF2Lf
        '
        Me.TxtF2Lf.CausesValidation = False
        Me.TxtF2Lf.Location = New System.Drawing.Point(122, 49)
        Me.TxtF2Lf.Name = "TxtF2Lf"
        Me.TxtF2Lf.Size = New System.Drawing.Size(64, 22)
        Me.TxtF2Lf.TabIndex = 8
        Me.TxtF2Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF2Lf, "Enter the total linneal footage for this footing.")
        '
        'Label41
        '
        Me.Label41.CausesValidation = False
        Me.Label41.Location = New System.Drawing.Point(19, 25)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(90, 18)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Select Size"
        '
        'CboF2Size
        '
        Me.CboF2Size.CausesValidation = False
        Me.CboF2Size.DropDownWidth = 85
        Me.CboF2Size.Items.AddRange(New Object() {"16"" x 8""", "20"" x 8""", "24"" x 8""", "20"" x 10""", "24"" x 10""", "28"" x 10""", "32"" x 10""", "24"" x 12""", "28"" x 12""", "32"" x 12""", "36"" x 12""", "42"" x 14""", "48"" x 14"""})
        Me.CboF2Size.Location = New System.Drawing.Point(13, 49)
        Me.CboF2Size.Name = "CboF2Size"
        Me.CboF2Size.Size = New System.Drawing.Size(102, 24)
        Me.CboF2Size.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CboF2Size, "Select a footing size.")
        '
        'GroupBox9
        '
        Me.GroupBox9.CausesValidation = False
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label86, Me.TxtF2TotBar, Me.Label30, Me.Label105, Me.Label104, Me.TxtF1TotBar, Me.TxtFtgTotConc, Me.Label32, Me.Label31})
        Me.GroupBox9.Location = New System.Drawing.Point(486, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(212, 124)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Footing Material Totals"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(179, 93)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(26, 24)
        Me.Label86.TabIndex = 8
        Me.Label86.Text = "LF"
        '
        'TxtF2TotBar
        '
        Me.TxtF2TotBar.BackColor = System.Drawing.Color.White
        Me.TxtF2TotBar.CausesValidation = False
        Me.TxtF2TotBar.ForeColor = System.Drawing.Color.Black
        Me.TxtF2TotBar.Location = New System.Drawing.Point(90, 93)
        Me.TxtF2TotBar.Name = "TxtF2TotBar"
        Me.TxtF2TotBar.ReadOnly = True
        Me.TxtF2TotBar.Size = New System.Drawing.Size(83, 22)
        Me.TxtF2TotBar.TabIndex = 7
        Me.TxtF2TotBar.TabStop = False
        Me.TxtF2TotBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF2TotBar, "This is how many linneal feet of rebar in footing 2.")
        '
        'Label30
        '
        Me.Label30.CausesValidation = False
        Me.Label30.Location = New System.Drawing.Point(13, 99)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 18)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Ftg2 Bar"
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(179, 62)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(26, 24)
        Me.Label105.TabIndex = 5
        Me.Label105.Text = "LF"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(179, 37)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(26, 19)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "CY"
        '
        'TxtF1TotBar
        '
        Me.TxtF1TotBar.BackColor = System.Drawing.Color.White
        Me.TxtF1TotBar.CausesValidation = False
        Me.TxtF1TotBar.ForeColor = System.Drawing.Color.Black
        Me.TxtF1TotBar.Location = New System.Drawing.Point(90, 62)
        Me.TxtF1TotBar.Name = "TxtF1TotBar"
        Me.TxtF1TotBar.ReadOnly = True
        Me.TxtF1TotBar.Size = New System.Drawing.Size(83, 22)
        Me.TxtF1TotBar.TabIndex = 3
        Me.TxtF1TotBar.TabStop = False
        Me.TxtF1TotBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF1TotBar, "This is how many linneal feet are in footing 1.")
        '
        'TxtFtgTotConc
        '
        Me.TxtFtgTotConc.BackColor = System.Drawing.SystemColors.Window
        Me.TxtFtgTotConc.CausesValidation = False
        Me.TxtFtgTotConc.ForeColor = System.Drawing.Color.Black
        Me.TxtFtgTotConc.Location = New System.Drawing.Point(90, 31)
        Me.TxtFtgTotConc.Name = "TxtFtgTotConc"
        Me.TxtFtgTotConc.ReadOnly = True
        Me.TxtFtgTotConc.Size = New System.Drawing.Size(83, 22)
        Me.TxtFtgTotConc.TabIndex = 2
        Me.TxtFtgTotConc.TabStop = False
        Me.TxtFtgTotConc.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtFtgTotConc, "This is total quantity of concrete there will be in the total footing.")
        '
        'Label32
        '
        Me.Label32.CausesValidation = False
        Me.Label32.Location = New System.Drawing.Point(13, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 18)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Ftg1 Bar"
        '
        'Label31
        '
        Me.Label31.CausesValidation = False
        Me.Label31.Location = New System.Drawing.Point(13, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 25)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Concrete"
        '
        'GroupBox7
        '
        Me.GroupBox7.CausesValidation = False
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label89, Me.TxtF1Waste, Me.CboF1BarSize, Me.Label35, Me.TxtF1HBar, Me.Label34, Me.CboF1Dowel, Me.Label33, Me.TxtF1Bulk, Me.Label29, Me.Label28, Me.TxtF1Lf, Me.Label27, Me.CboF1Size})
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox7.Location = New System.Drawing.Point(13, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(371, 148)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Footing ONE"
        '
        'Label89
        '
        Me.Label89.CausesValidation = False
        Me.Label89.Location = New System.Drawing.Point(294, 25)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(71, 18)
        Me.Label89.TabIndex = 13
        Me.Label89.Text = "% Waste"
        '
        'TxtF1Waste
        '
        Me.TxtF1Waste.CausesValidation = False
        Me.TxtF1Waste.Location = New System.Drawing.Point(294, 49)
        Me.TxtF1Waste.Name = "TxtF1Waste"
        Me.TxtF1Waste.Size = New System.Drawing.Size(52, 22)
        Me.TxtF1Waste.TabIndex = 3
        Me.TxtF1Waste.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF1Waste, "Enter the decimal equivelant for waste you intend to waste...")
        '
        'CboF1BarSize
        '
        Me.CboF1BarSize.CausesValidation = False
        Me.CboF1BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboF1BarSize.Location = New System.Drawing.Point(205, 111)
        Me.CboF1BarSize.Name = "CboF1BarSize"
        Me.CboF1BarSize.Size = New System.Drawing.Size(70, 24)
        Me.CboF1BarSize.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CboF1BarSize, "Select the bar size.")
        '
        'Label35
        '
        Me.Label35.CausesValidation = False
        Me.Label35.Location = New System.Drawing.Point(205, 86)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 25)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "ReBar Size"
        '
        'TxtF1HBar
        '
        Me.TxtF1HBar.CausesValidation = False
        Me.TxtF1HBar.Location = New System.Drawing.Point(122, 111)
        Me.TxtF1HBar.Name = "TxtF1HBar"
        Me.TxtF1HBar.Size = New System.Drawing.Size(57, 22)
        Me.TxtF1HBar.TabIndex = 5
        Me.TxtF1HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF1HBar, "Enter the number of horizontal re-bar in the footing. ""Continuous Re-Bar""...")
        '
        'Label34
        '
        Me.Label34.CausesValidation = False
        Me.Label34.Location = New System.Drawing.Point(122, 86)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 19)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "# of ReBar"
        '
        'CboF1Dowel
        '
        Me.CboF1Dowel.CausesValidation = False
        Me.CboF1Dowel.DropDownWidth = 89
        Me.CboF1Dowel.Items.AddRange(New Object() {"No Dowels", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboF1Dowel.Location = New System.Drawing.Point(13, 111)
        Me.CboF1Dowel.Name = "CboF1Dowel"
        Me.CboF1Dowel.Size = New System.Drawing.Size(102, 24)
        Me.CboF1Dowel.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CboF1Dowel, "Select a spacing for your dowels.")
        '
        'Label33
        '
        Me.Label33.CausesValidation = False
        Me.Label33.Location = New System.Drawing.Point(13, 86)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(102, 25)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Dowel Spacing"
        '
        'TxtF1Bulk
        '
        Me.TxtF1Bulk.CausesValidation = False
        Me.TxtF1Bulk.Location = New System.Drawing.Point(211, 49)
        Me.TxtF1Bulk.Name = "TxtF1Bulk"
        Me.TxtF1Bulk.Size = New System.Drawing.Size(45, 22)
        Me.TxtF1Bulk.TabIndex = 2
        Me.TxtF1Bulk.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF1Bulk, "Enter the number of bulk heads in this footing. BulkHeads are assumed to be 4' ta" & _
                "ll. ""Be creative if yours are a different size"".")
        '
        'Label29
        '
        Me.Label29.CausesValidation = False
        Me.Label29.Location = New System.Drawing.Point(211, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 18)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Bulkheads"
        '
        'Label28
        '
        Me.Label28.CausesValidation = False
        Me.Label28.Location = New System.Drawing.Point(115, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 18)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Linneal Feet"
        '
        'TxtF1Lf
        '
        Me.TxtF1Lf.CausesValidation = False
        Me.TxtF1Lf.Location = New System.Drawing.Point(115, 49)
        Me.TxtF1Lf.Name = "TxtF1Lf"
        Me.TxtF1Lf.Size = New System.Drawing.Size(71, 22)
        Me.TxtF1Lf.TabIndex = 1
        Me.TxtF1Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtF1Lf, "Enter the total linneal footage for this footing.")
        '
        'Label27
        '
        Me.Label27.CausesValidation = False
        Me.Label27.Location = New System.Drawing.Point(13, 25)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(83, 18)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Select Size"
        '
        'CboF1Size
        '
        Me.CboF1Size.CausesValidation = False
        Me.CboF1Size.DropDownWidth = 85
        Me.CboF1Size.Items.AddRange(New Object() {"16"" x 8""", "20"" x 8""", "24"" x 8""", "20"" x 10""", "24"" x 10""", "28"" x 10""", "32"" x 10""", "24"" x 12""", "28"" x 12""", "32"" x 12""", "36"" x 12""", "42"" x 14", "48"" x 14"""})
        Me.CboF1Size.Location = New System.Drawing.Point(13, 49)
        Me.CboF1Size.Name = "CboF1Size"
        Me.CboF1Size.Size = New System.Drawing.Size(96, 24)
        Me.CboF1Size.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CboF1Size, "Select a footing size.")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 70000
        Me.ToolTip1.InitialDelay = 20
        Me.ToolTip1.ReshowDelay = 10
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(704, 253)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(70, 25)
        Me.BtnClose.TabIndex = 21
        Me.BtnClose.Text = "Close"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataFtg", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Calcium", "Calcium"), New System.Data.Common.DataColumnMapping("F1Barsize", "F1Barsize"), New System.Data.Common.DataColumnMapping("F1Bulk", "F1Bulk"), New System.Data.Common.DataColumnMapping("F1Dowel", "F1Dowel"), New System.Data.Common.DataColumnMapping("F1Hbar", "F1Hbar"), New System.Data.Common.DataColumnMapping("F1LF", "F1LF"), New System.Data.Common.DataColumnMapping("F1PPCY", "F1PPCY"), New System.Data.Common.DataColumnMapping("F1PPFt", "F1PPFt"), New System.Data.Common.DataColumnMapping("F1Size", "F1Size"), New System.Data.Common.DataColumnMapping("F1Waste", "F1Waste"), New System.Data.Common.DataColumnMapping("F2Barsize", "F2Barsize"), New System.Data.Common.DataColumnMapping("F2Bulk", "F2Bulk"), New System.Data.Common.DataColumnMapping("F2Dowel", "F2Dowel"), New System.Data.Common.DataColumnMapping("F2HBar", "F2HBar"), New System.Data.Common.DataColumnMapping("F2LF", "F2LF"), New System.Data.Common.DataColumnMapping("F2PPCY", "F2PPCY"), New System.Data.Common.DataColumnMapping("F2PPFt", "F2PPFt"), New System.Data.Common.DataColumnMapping("F2Size", "F2Size"), New System.Data.Common.DataColumnMapping("F2Waste", "F2Waste"), New System.Data.Common.DataColumnMapping("FtgTotConc", "FtgTotConc"), New System.Data.Common.DataColumnMapping("HiStrength", "HiStrength"), New System.Data.Common.DataColumnMapping("HW", "HW"), New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("PierPriceEa", "PierPriceEa"), New System.Data.Common.DataColumnMapping("PierSize", "PierSize"), New System.Data.Common.DataColumnMapping("PiersNo", "PiersNo"), New System.Data.Common.DataColumnMapping("PierTotConc", "PierTotConc"), New System.Data.Common.DataColumnMapping("PierTotPrice", "PierTotPrice"), New System.Data.Common.DataColumnMapping("PumpTruck", "PumpTruck"), New System.Data.Common.DataColumnMapping("ReBarAddCost", "ReBarAddCost"), New System.Data.Common.DataColumnMapping("TotBar1", "TotBar1"), New System.Data.Common.DataColumnMapping("TotBar2", "TotBar2"), New System.Data.Common.DataColumnMapping("TotConc", "TotConc"), New System.Data.Common.DataColumnMapping("Var1", "Var1"), New System.Data.Common.DataColumnMapping("Var2", "Var2"), New System.Data.Common.DataColumnMapping("Var3", "Var3"), New System.Data.Common.DataColumnMapping("Var4", "Var4"), New System.Data.Common.DataColumnMapping("Var5", "Var5"), New System.Data.Common.DataColumnMapping("Var6", "Var6")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM DataFtg WHERE (IdNumber = ?) AND (Calcium = ?) AND (F1Barsize = ? OR " & _
            "? IS NULL AND F1Barsize IS NULL) AND (F1Bulk = ? OR ? IS NULL AND F1Bulk IS NULL" & _
            ") AND (F1Dowel = ? OR ? IS NULL AND F1Dowel IS NULL) AND (F1Hbar = ? OR ? IS NUL" & _
            "L AND F1Hbar IS NULL) AND (F1LF = ? OR ? IS NULL AND F1LF IS NULL) AND (F1PPCY =" & _
            " ? OR ? IS NULL AND F1PPCY IS NULL) AND (F1PPFt = ? OR ? IS NULL AND F1PPFt IS NU" & _
            "LL) AND (F1Size = ? OR ? IS NULL AND F1Size IS NULL) AND (F1Waste = ? OR ? IS NU" & _
            "LL AND F1Waste IS NULL) AND (F2Barsize = ? OR ? IS NULL AND F2Barsize IS NULL) A" & _
            "ND (F2Bulk = ? OR ? IS NULL AND F2Bulk IS NULL) AND (F2Dowel = ? OR ? IS NULL AN" & _
            "D F2Dowel IS NULL) AND (F2HBar = ? OR ? IS NULL AND F2HBar IS NULL) AND (F2LF = " & _
            "? OR ? IS NULL AND F2LF IS NULL) AND (F2PPCY = ? OR ? IS NULL AND F2PPCY IS NULL)" & _
            " AND (F2PPFt = ? OR ? IS NULL AND F2PPFt IS NULL) AND (F2Size = ? OR ? IS NULL AN" & _
            "D F2Size IS NULL) AND (F2Waste = ? OR ? IS NULL AND F2Waste IS NULL) AND (FtgTotC" & _
            "onc = ? OR ? IS NULL AND FtgTotConc IS NULL) AND (HW = ?) AND (HiStrength = ?) AN" & _
            "D (PierPriceEa = ? OR ? IS NULL AND PierPriceEa IS NULL) AND (PierSize = ? OR ? I" & _
            "S NULL AND PierSize IS NULL) AND (PierTotConc = ? OR ? IS NULL AND PierTotConc IS" & _
            " NULL) AND (PierTotPrice = ? OR ? IS NULL AND PierTotPrice IS NULL) AND (PiersNo " & _
            "= ? OR ? IS NULL AND PiersNo IS NULL) AND (PumpTruck = ?) AND (ReBarAddCost = ?) " & _
            "AND (TotBar1 = ? OR ? IS NULL AND TotBar1 IS NULL) AND (TotBar2 = ? OR ? IS NULL " & _
            "AND TotBar2 IS NULL) AND (TotConc = ? OR ? IS NULL AND TotConc IS NULL) AND (Var1" & _
            " = ? OR ? IS NULL AND Var1 IS NULL) AND (Var2 = ? OR ? IS NULL AND Var2 IS NULL)" & _
            " AND (Var3 = ? OR ? IS NULL AND Var3 IS NULL) AND (Var4 = ? OR ? IS NULL AND Var4" & _
            " IS NULL) AND (Var5 = ? OR ? IS NULL AND Var5 IS NULL) AND (Var6 = ? OR ? IS NUL" & _
            "L AND Var6 IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calcium", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HW", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HW", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HiStrength", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiStrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PumpTruck", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddCost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var5", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var51", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var6", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var61", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
            ";User ID=Admin;Data Source=C:\Program Files\TelteNexDB\Concrete.mdb;Mode=Share Deny" & _
            " None;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry P" & _
            "ath="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Databas" & _
            "e Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transa" & _
            "ctions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Create System Database=Fa" & _
            "lse;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=Fals" & _
            "e;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO DataFtg(Calcium, F1Barsize, F1Bulk, F1Dowel, F1Hbar, F1LF, F1PPCY, F1" & _
            "PPFt, F1Size, F1Waste, F2Barsize, F2Bulk, F2Dowel, F2HBar, F2LF, F2PPCY, F2PPFt, " & _
            "F2Size, F2Waste, FtgTotConc, HiStrength, HW, IdNumber, PierPriceEa, PierSize, Pi" & _
            "ersNo, PierTotConc, PierTotPrice, PumpTruck, ReBarAddCost, TotBar1, TotBar2, TotC" & _
            "onc, Var1, Var2, Var3, Var4, Var5, Var6) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calcium", System.Data.OleDb.OleDbType.Currency, 2, "Calcium"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Barsize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Bulk"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Dowel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Hbar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F1LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPCY"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPFt"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Waste"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Barsize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Bulk"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Dowel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "F2HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F2LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPCY"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPFt"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Waste"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "FtgTotConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HiStrength", System.Data.OleDb.OleDbType.Currency, 2, "HiStrength"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HW", System.Data.OleDb.OleDbType.Currency, 2, "HW"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, "PierPriceEa"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, "PierSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, "PiersNo"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotPrice"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, "PumpTruck"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, "ReBarAddCost"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "TotConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var1", System.Data.OleDb.OleDbType.VarWChar, 50, "Var1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var2", System.Data.OleDb.OleDbType.VarWChar, 50, "Var2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var3", System.Data.OleDb.OleDbType.VarWChar, 50, "Var3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var4", System.Data.OleDb.OleDbType.VarWChar, 50, "Var4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var5", System.Data.OleDb.OleDbType.VarWChar, 50, "Var5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var6", System.Data.OleDb.OleDbType.VarWChar, 50, "Var6"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Calcium, F1Barsize, F1Bulk, F1Dowel, F1Hbar, F1LF, F1PPCY, F1PPFt, F1Size," & _
            " F1Waste, F2Barsize, F2Bulk, F2Dowel, F2HBar, F2LF, F2PPCY, F2PPFt, F2Size, F2Was" & _
            "te, FtgTotConc, HiStrength, HW, IdNumber, PierPriceEa, PierSize, PiersNo, PierTot" & _
            "Conc, PierTotPrice, PumpTruck, ReBarAddCost, TotBar1, TotBar2, TotConc, Var1, Var" & _
            "2, Var3, Var4, Var5, Var6 FROM DataFtg WHERE (IdNumber = ?)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE DataFtg SET Calcium = ?, F1Barsize = ?, F1Bulk = ?, F1Dowel = ?, F1Hbar = ?" & _
            ", F1LF = ?, F1PPCY = ?, F1PPFt = ?, F1Size = ?, F1Waste = ?, F2Barsize = ?, F2Bul" & _
            "k = ?, F2Dowel = ?, F2HBar = ?, F2LF = ?, F2PPCY = ?, F2PPFt = ?, F2Size = ?, F2W" & _
            "aste = ?, FtgTotConc = ?, HiStrength = ?, HW = ?, IdNumber = ?, PierPriceEa = ?, " & _
            "PierSize = ?, PiersNo = ?, PierTotConc = ?, PierTotPrice = ?, PumpTruck = ?, ReBa" & _
            "rAddCost = ?, TotBar1 = ?, TotBar2 = ?, TotConc = ?, Var1 = ?, Var2 = ?, Var3 = " & _
            "?, Var4 = ?, Var5 = ?, Var6 = ? WHERE (IdNumber = ?) AND (Calcium = ?) AND (F1Bar" & _
            "size = ? OR ? IS NULL AND F1Barsize IS NULL) AND (F1Bulk = ? OR ? IS NULL AND F1" & _
            "Bulk IS NULL) AND (F1Dowel = ? OR ? IS NULL AND F1Dowel IS NULL) AND (F1Hbar = ?" & _
            " OR ? IS NULL AND F1Hbar IS NULL) AND (F1LF = ? OR ? IS NULL AND F1LF IS NULL) AN" & _
            "D (F1PPCY = ? OR ? IS NULL AND F1PPCY IS NULL) AND (F1PPFt = ? OR ? IS NULL AND " & _
            "F1PPFt IS NULL) AND (F1Size = ? OR ? IS NULL AND F1Size IS NULL) AND (F1Waste = ?" & _
            " OR ? IS NULL AND F1Waste IS NULL) AND (F2Barsize = ? OR ? IS NULL AND F2Barsize " & _
            "IS NULL) AND (F2Bulk = ? OR ? IS NULL AND F2Bulk IS NULL) AND (F2Dowel = ? OR ? I" & _
            "S NULL AND F2Dowel IS NULL) AND (F2HBar = ? OR ? IS NULL AND F2HBar IS NULL) AND " & _
            "(F2LF = ? OR ? IS NULL AND F2LF IS NULL) AND (F2PPCY = ? OR ? IS NULL AND F2PPCY " & _
            "IS NULL) AND (F2PPFt = ? OR ? IS NULL AND F2PPFt IS NULL) AND (F2Size = ? OR ? IS" & _
            " NULL AND F2Size IS NULL) AND (F2Waste = ? OR ? IS NULL AND F2Waste IS NULL) AND " & _
            "(FtgTotConc = ? OR ? IS NULL AND FtgTotConc IS NULL) AND (HW = ?) AND (HiStrength" & _
            " = ?) AND (PierPriceEa = ? OR ? IS NULL AND PierPriceEa IS NULL) AND (PierSize = " & _
            "? OR ? IS NULL AND PierSize IS NULL) AND (PierTotConc = ? OR ? IS NULL AND PierTo" & _
            "tConc IS NULL) AND (PierTotPrice = ? OR ? IS NULL AND PierTotPrice IS NULL) AND (" & _
            "PiersNo = ? OR ? IS NULL AND PiersNo IS NULL) AND (PumpTruck = ?) AND (ReBarAddCo" & _
            "st = ?) AND (TotBar1 = ? OR ? IS NULL AND TotBar1 IS NULL) AND (TotBar2 = ? OR ? " & _
            "IS NULL AND TotBar2 IS NULL) AND (TotConc = ? OR ? IS NULL AND TotConc IS NULL) A" & _
            "ND (Var1 = ? OR ? IS NULL AND Var1 IS NULL) AND (Var2 = ? OR ? IS NULL AND Var2 " & _
            "IS NULL) AND (Var3 = ? OR ? IS NULL AND Var3 IS NULL) AND (Var4 = ? OR ? IS NULL " & _
            "AND Var4 IS NULL) AND (Var5 = ? OR ? IS NULL AND Var5 IS NULL) AND (Var6 = ? OR " & _
            "? IS NULL AND Var6 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calcium", System.Data.OleDb.OleDbType.Currency, 2, "Calcium"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Barsize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Bulk"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Dowel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Hbar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F1LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPCY"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPFt"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Waste"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Barsize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Bulk"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Dowel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "F2HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F2LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPCY"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPFt"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Waste"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "FtgTotConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HiStrength", System.Data.OleDb.OleDbType.Currency, 2, "HiStrength"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HW", System.Data.OleDb.OleDbType.Currency, 2, "HW"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, "PierPriceEa"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, "PierSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, "PiersNo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotPrice"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, "PumpTruck"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, "ReBarAddCost"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "TotConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var1", System.Data.OleDb.OleDbType.VarWChar, 50, "Var1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var2", System.Data.OleDb.OleDbType.VarWChar, 50, "Var2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var3", System.Data.OleDb.OleDbType.VarWChar, 50, "Var3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var4", System.Data.OleDb.OleDbType.VarWChar, 50, "Var4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var5", System.Data.OleDb.OleDbType.VarWChar, 50, "Var5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var6", System.Data.OleDb.OleDbType.VarWChar, 50, "Var6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calcium", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HW", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HW", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HiStrength", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiStrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PumpTruck", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddCost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var5", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var51", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var6", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var61", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataFtg", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Calcium", "Calcium"), New System.Data.Common.DataColumnMapping("F1Barsize", "F1Barsize"), New System.Data.Common.DataColumnMapping("F1Bulk", "F1Bulk"), New System.Data.Common.DataColumnMapping("F1Dowel", "F1Dowel"), New System.Data.Common.DataColumnMapping("F1Hbar", "F1Hbar"), New System.Data.Common.DataColumnMapping("F1LF", "F1LF"), New System.Data.Common.DataColumnMapping("F1PPCY", "F1PPCY"), New System.Data.Common.DataColumnMapping("F1PPFt", "F1PPFt"), New System.Data.Common.DataColumnMapping("F1Size", "F1Size"), New System.Data.Common.DataColumnMapping("F1Waste", "F1Waste"), New System.Data.Common.DataColumnMapping("F2Barsize", "F2Barsize"), New System.Data.Common.DataColumnMapping("F2Bulk", "F2Bulk"), New System.Data.Common.DataColumnMapping("F2Dowel", "F2Dowel"), New System.Data.Common.DataColumnMapping("F2HBar", "F2HBar"), New System.Data.Common.DataColumnMapping("F2LF", "F2LF"), New System.Data.Common.DataColumnMapping("F2PPCY", "F2PPCY"), New System.Data.Common.DataColumnMapping("F2PPFt", "F2PPFt"), New System.Data.Common.DataColumnMapping("F2Size", "F2Size"), New System.Data.Common.DataColumnMapping("F2Waste", "F2Waste"), New System.Data.Common.DataColumnMapping("FtgTotConc", "FtgTotConc"), New System.Data.Common.DataColumnMapping("HiStrength", "HiStrength"), New System.Data.Common.DataColumnMapping("HW", "HW"), New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("PierPriceEa", "PierPriceEa"), New System.Data.Common.DataColumnMapping("PierSize", "PierSize"), New System.Data.Common.DataColumnMapping("PiersNo", "PiersNo"), New System.Data.Common.DataColumnMapping("PierTotConc", "PierTotConc"), New System.Data.Common.DataColumnMapping("PierTotPrice", "PierTotPrice"), New System.Data.Common.DataColumnMapping("PumpTruck", "PumpTruck"), New System.Data.Common.DataColumnMapping("ReBarAddCost", "ReBarAddCost"), New System.Data.Common.DataColumnMapping("TotBar1", "TotBar1"), New System.Data.Common.DataColumnMapping("TotBar2", "TotBar2"), New System.Data.Common.DataColumnMapping("TotConc", "TotConc"), New System.Data.Common.DataColumnMapping("Var1", "Var1"), New System.Data.Common.DataColumnMapping("Var2", "Var2"), New System.Data.Common.DataColumnMapping("Var3", "Var3"), New System.Data.Common.DataColumnMapping("Var4", "Var4"), New System.Data.Common.DataColumnMapping("Var5", "Var5"), New System.Data.Common.DataColumnMapping("Var6", "Var6")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM DataFtg WHERE (IdNumber = ?) AND (Calcium = ?) AND (F1Barsize = ? OR " & _
            "? IS NULL AND F1Barsize IS NULL) AND (F1Bulk = ? OR ? IS NULL AND F1Bulk IS NULL" & _
            ") AND (F1Dowel = ? OR ? IS NULL AND F1Dowel IS NULL) AND (F1Hbar = ? OR ? IS NUL" & _
            "L AND F1Hbar IS NULL) AND (F1LF = ? OR ? IS NULL AND F1LF IS NULL) AND (F1PPCY =" & _
            " ? OR ? IS NULL AND F1PPCY IS NULL) AND (F1PPFt = ? OR ? IS NULL AND F1PPFt IS NU" & _
            "LL) AND (F1Size = ? OR ? IS NULL AND F1Size IS NULL) AND (F1Waste = ? OR ? IS NU" & _
            "LL AND F1Waste IS NULL) AND (F2Barsize = ? OR ? IS NULL AND F2Barsize IS NULL) A" & _
            "ND (F2Bulk = ? OR ? IS NULL AND F2Bulk IS NULL) AND (F2Dowel = ? OR ? IS NULL AN" & _
            "D F2Dowel IS NULL) AND (F2HBar = ? OR ? IS NULL AND F2HBar IS NULL) AND (F2LF = " & _
            "? OR ? IS NULL AND F2LF IS NULL) AND (F2PPCY = ? OR ? IS NULL AND F2PPCY IS NULL)" & _
            " AND (F2PPFt = ? OR ? IS NULL AND F2PPFt IS NULL) AND (F2Size = ? OR ? IS NULL AN" & _
            "D F2Size IS NULL) AND (F2Waste = ? OR ? IS NULL AND F2Waste IS NULL) AND (FtgTotC" & _
            "onc = ? OR ? IS NULL AND FtgTotConc IS NULL) AND (HW = ?) AND (HiStrength = ?) AN" & _
            "D (PierPriceEa = ? OR ? IS NULL AND PierPriceEa IS NULL) AND (PierSize = ? OR ? I" & _
            "S NULL AND PierSize IS NULL) AND (PierTotConc = ? OR ? IS NULL AND PierTotConc IS" & _
            " NULL) AND (PierTotPrice = ? OR ? IS NULL AND PierTotPrice IS NULL) AND (PiersNo " & _
            "= ? OR ? IS NULL AND PiersNo IS NULL) AND (PumpTruck = ?) AND (ReBarAddCost = ?) " & _
            "AND (TotBar1 = ? OR ? IS NULL AND TotBar1 IS NULL) AND (TotBar2 = ? OR ? IS NULL " & _
            "AND TotBar2 IS NULL) AND (TotConc = ? OR ? IS NULL AND TotConc IS NULL) AND (Var1" & _
            " = ? OR ? IS NULL AND Var1 IS NULL) AND (Var2 = ? OR ? IS NULL AND Var2 IS NULL)" & _
            " AND (Var3 = ? OR ? IS NULL AND Var3 IS NULL) AND (Var4 = ? OR ? IS NULL AND Var4" & _
            " IS NULL) AND (Var5 = ? OR ? IS NULL AND Var5 IS NULL) AND (Var6 = ? OR ? IS NUL" & _
            "L AND Var6 IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calcium", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HW", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HW", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HiStrength", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiStrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PumpTruck", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddCost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var5", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var51", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var6", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var61", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO DataFtg(Calcium, F1Barsize, F1Bulk, F1Dowel, F1Hbar, F1LF, F1PPCY, F1" & _
            "PPFt, F1Size, F1Waste, F2Barsize, F2Bulk, F2Dowel, F2HBar, F2LF, F2PPCY, F2PPFt, " & _
            "F2Size, F2Waste, FtgTotConc, HiStrength, HW, IdNumber, PierPriceEa, PierSize, Pi" & _
            "ersNo, PierTotConc, PierTotPrice, PumpTruck, ReBarAddCost, TotBar1, TotBar2, TotC" & _
            "onc, Var1, Var2, Var3, Var4, Var5, Var6) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calcium", System.Data.OleDb.OleDbType.Currency, 2, "Calcium"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Barsize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Bulk"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Dowel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Hbar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F1LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPCY"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPFt"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Waste"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Barsize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Bulk"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Dowel"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "F2HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F2LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPCY"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPFt"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Waste"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "FtgTotConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HiStrength", System.Data.OleDb.OleDbType.Currency, 2, "HiStrength"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HW", System.Data.OleDb.OleDbType.Currency, 2, "HW"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, "PierPriceEa"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, "PierSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, "PiersNo"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotPrice"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, "PumpTruck"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, "ReBarAddCost"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "TotConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var1", System.Data.OleDb.OleDbType.VarWChar, 50, "Var1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var2", System.Data.OleDb.OleDbType.VarWChar, 50, "Var2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var3", System.Data.OleDb.OleDbType.VarWChar, 50, "Var3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var4", System.Data.OleDb.OleDbType.VarWChar, 50, "Var4"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var5", System.Data.OleDb.OleDbType.VarWChar, 50, "Var5"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var6", System.Data.OleDb.OleDbType.VarWChar, 50, "Var6"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT Calcium, F1Barsize, F1Bulk, F1Dowel, F1Hbar, F1LF, F1PPCY, F1PPFt, F1Size," & _
            " F1Waste, F2Barsize, F2Bulk, F2Dowel, F2HBar, F2LF, F2PPCY, F2PPFt, F2Size, F2Was" & _
            "te, FtgTotConc, HiStrength, HW, IdNumber, PierPriceEa, PierSize, PiersNo, PierTot" & _
            "Conc, PierTotPrice, PumpTruck, ReBarAddCost, TotBar1, TotBar2, TotConc, Var1, Var" & _
            "2, Var3, Var4, Var5, Var6 FROM DataFtg"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE DataFtg SET Calcium = ?, F1Barsize = ?, F1Bulk = ?, F1Dowel = ?, F1Hbar = ?" & _
            ", F1LF = ?, F1PPCY = ?, F1PPFt = ?, F1Size = ?, F1Waste = ?, F2Barsize = ?, F2Bul" & _
            "k = ?, F2Dowel = ?, F2HBar = ?, F2LF = ?, F2PPCY = ?, F2PPFt = ?, F2Size = ?, F2W" & _
            "aste = ?, FtgTotConc = ?, HiStrength = ?, HW = ?, IdNumber = ?, PierPriceEa = ?, " & _
            "PierSize = ?, PiersNo = ?, PierTotConc = ?, PierTotPrice = ?, PumpTruck = ?, ReBa" & _
            "rAddCost = ?, TotBar1 = ?, TotBar2 = ?, TotConc = ?, Var1 = ?, Var2 = ?, Var3 = " & _
            "?, Var4 = ?, Var5 = ?, Var6 = ? WHERE (IdNumber = ?) AND (Calcium = ?) AND (F1Bar" & _
            "size = ? OR ? IS NULL AND F1Barsize IS NULL) AND (F1Bulk = ? OR ? IS NULL AND F1" & _
            "Bulk IS NULL) AND (F1Dowel = ? OR ? IS NULL AND F1Dowel IS NULL) AND (F1Hbar = ?" & _
            " OR ? IS NULL AND F1Hbar IS NULL) AND (F1LF = ? OR ? IS NULL AND F1LF IS NULL) AN" & _
            "D (F1PPCY = ? OR ? IS NULL AND F1PPCY IS NULL) AND (F1PPFt = ? OR ? IS NULL AND " & _
            "F1PPFt IS NULL) AND (F1Size = ? OR ? IS NULL AND F1Size IS NULL) AND (F1Waste = ?" & _
            " OR ? IS NULL AND F1Waste IS NULL) AND (F2Barsize = ? OR ? IS NULL AND F2Barsize " & _
            "IS NULL) AND (F2Bulk = ? OR ? IS NULL AND F2Bulk IS NULL) AND (F2Dowel = ? OR ? I" & _
            "S NULL AND F2Dowel IS NULL) AND (F2HBar = ? OR ? IS NULL AND F2HBar IS NULL) AND " & _
            "(F2LF = ? OR ? IS NULL AND F2LF IS NULL) AND (F2PPCY = ? OR ? IS NULL AND F2PPCY " & _
            "IS NULL) AND (F2PPFt = ? OR ? IS NULL AND F2PPFt IS NULL) AND (F2Size = ? OR ? IS" & _
            " NULL AND F2Size IS NULL) AND (F2Waste = ? OR ? IS NULL AND F2Waste IS NULL) AND " & _
            "(FtgTotConc = ? OR ? IS NULL AND FtgTotConc IS NULL) AND (HW = ?) AND (HiStrength" & _
            " = ?) AND (PierPriceEa = ? OR ? IS NULL AND PierPriceEa IS NULL) AND (PierSize = " & _
            "? OR ? IS NULL AND PierSize IS NULL) AND (PierTotConc = ? OR ? IS NULL AND PierTo" & _
            "tConc IS NULL) AND (PierTotPrice = ? OR ? IS NULL AND PierTotPrice IS NULL) AND (" & _
            "PiersNo = ? OR ? IS NULL AND PiersNo IS NULL) AND (PumpTruck = ?) AND (ReBarAddCo" & _
            "st = ?) AND (TotBar1 = ? OR ? IS NULL AND TotBar1 IS NULL) AND (TotBar2 = ? OR ? " & _
            "IS NULL AND TotBar2 IS NULL) AND (TotConc = ? OR ? IS NULL AND TotConc IS NULL) A" & _
            "ND (Var1 = ? OR ? IS NULL AND Var1 IS NULL) AND (Var2 = ? OR ? IS NULL AND Var2 " & _
            "IS NULL) AND (Var3 = ? OR ? IS NULL AND Var3 IS NULL) AND (Var4 = ? OR ? IS NULL " & _
            "AND Var4 IS NULL) AND (Var5 = ? OR ? IS NULL AND Var5 IS NULL) AND (Var6 = ? OR " & _
            "? IS NULL AND Var6 IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Calcium", System.Data.OleDb.OleDbType.Currency, 2, "Calcium"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Barsize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Bulk"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Dowel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Hbar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F1LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPCY"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F1PPFt"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F1Waste"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Barsize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Bulk"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Dowel"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "F2HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "F2LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPCY"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, "F2PPFt"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, "F2Waste"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "FtgTotConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HiStrength", System.Data.OleDb.OleDbType.Currency, 2, "HiStrength"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("HW", System.Data.OleDb.OleDbType.Currency, 2, "HW"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, "PierPriceEa"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, "PierSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, "PiersNo"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, "PierTotPrice"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, "PumpTruck"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, "ReBarAddCost"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, "TotBar2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, "TotConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var1", System.Data.OleDb.OleDbType.VarWChar, 50, "Var1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var2", System.Data.OleDb.OleDbType.VarWChar, 50, "Var2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var3", System.Data.OleDb.OleDbType.VarWChar, 50, "Var3"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var4", System.Data.OleDb.OleDbType.VarWChar, 50, "Var4"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var5", System.Data.OleDb.OleDbType.VarWChar, 50, "Var5"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Var6", System.Data.OleDb.OleDbType.VarWChar, 50, "Var6"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Calcium", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Calcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Hbar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Hbar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F1Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F1Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Barsize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Barsize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Bulk1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Bulk", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Dowel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Dowel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPCY1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPCY", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2PPFt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2PPFt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_F2Waste1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "F2Waste", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FtgTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FtgTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HW", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HW", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HiStrength", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiStrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierPriceEa1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierPriceEa", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PierTotPrice1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PierTotPrice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PiersNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PiersNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PumpTruck", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PumpTruck", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddCost", System.Data.OleDb.OleDbType.Currency, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddCost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotBar21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotBar2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var5", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var51", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var6", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Var61", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Var6", System.Data.DataRowVersion.Original, Nothing))
        '
        'Footing
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(780, 288)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnClose, Me.GroupBox21, Me.CbFtgAddRebar, Me.CbFtgHiStrength, Me.CbFtgPump, Me.CbFtgCalcium, Me.CbFtgHW, Me.GroupBox11, Me.GroupBox10, Me.GroupBox9, Me.GroupBox7})
        Me.Name = "Footing"
        Me.Text = "Footing"
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
