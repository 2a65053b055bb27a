Partial Public Class Walls1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtW1TC = New System.Windows.Forms.TextBox()
        Me.CbW1Shoe = New System.Windows.Forms.CheckBox()
        Me.CboW1Size = New System.Windows.Forms.ComboBox()
        Me.CbW1Stack = New System.Windows.Forms.CheckBox()
        Me.CboW1VBar = New System.Windows.Forms.ComboBox()
        Me.TxtW1HBar = New System.Windows.Forms.TextBox()
        Me.TxtW1Wind = New System.Windows.Forms.TextBox()
        Me.TxtW1Lf = New System.Windows.Forms.TextBox()
        Me.TxtW2TC = New System.Windows.Forms.TextBox()
        Me.CbW2Shoe = New System.Windows.Forms.CheckBox()
        Me.CboW2Size = New System.Windows.Forms.ComboBox()
        Me.CbW2Stack = New System.Windows.Forms.CheckBox()
        Me.CboW2VBar = New System.Windows.Forms.ComboBox()
        Me.TxtW2HBar = New System.Windows.Forms.TextBox()
        Me.TxtW2Wind = New System.Windows.Forms.TextBox()
        Me.TxtW2Lf = New System.Windows.Forms.TextBox()
        Me.TxtW3TC = New System.Windows.Forms.TextBox()
        Me.CbW3Shoe = New System.Windows.Forms.CheckBox()
        Me.CboW3Size = New System.Windows.Forms.ComboBox()
        Me.CbW3Stack = New System.Windows.Forms.CheckBox()
        Me.CboW3VBar = New System.Windows.Forms.ComboBox()
        Me.TxtW3HBar = New System.Windows.Forms.TextBox()
        Me.TxtW3Wind = New System.Windows.Forms.TextBox()
        Me.TxtW3Lf = New System.Windows.Forms.TextBox()
        Me.TxtW4TC = New System.Windows.Forms.TextBox()
        Me.CbW4Shoe = New System.Windows.Forms.CheckBox()
        Me.CboW4Size = New System.Windows.Forms.ComboBox()
        Me.CbW4Stack = New System.Windows.Forms.CheckBox()
        Me.CboW4VBar = New System.Windows.Forms.ComboBox()
        Me.TxtW4HBar = New System.Windows.Forms.TextBox()
        Me.TxtW4Wind = New System.Windows.Forms.TextBox()
        Me.TxtW4Lf = New System.Windows.Forms.TextBox()
        Me.TxtW5TC = New System.Windows.Forms.TextBox()
        Me.CbW5Shoe = New System.Windows.Forms.CheckBox()
        Me.CboW5Size = New System.Windows.Forms.ComboBox()
        Me.CbW5Stack = New System.Windows.Forms.CheckBox()
        Me.CboW5VBar = New System.Windows.Forms.ComboBox()
        Me.TxtW5HBar = New System.Windows.Forms.TextBox()
        Me.TxtW5Wind = New System.Windows.Forms.TextBox()
        Me.TxtW5Lf = New System.Windows.Forms.TextBox()
        Me.CBWFive8 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TxtWTotBar6 = New System.Windows.Forms.TextBox()
        Me.TxtWTotBar5 = New System.Windows.Forms.TextBox()
        Me.TxtWTotBar4 = New System.Windows.Forms.TextBox()
        Me.TxtWTotBar3 = New System.Windows.Forms.TextBox()
        Me.TxtWTotConc = New System.Windows.Forms.TextBox()
        Me.CboW1BarSize = New System.Windows.Forms.ComboBox()
        Me.CboW2BarSize = New System.Windows.Forms.ComboBox()
        Me.CboW3BarSize = New System.Windows.Forms.ComboBox()
        Me.CboW4BarSize = New System.Windows.Forms.ComboBox()
        Me.CboW5BarSize = New System.Windows.Forms.ComboBox()
        Me.CbWallAddReBar = New System.Windows.Forms.CheckBox()
        Me.CbWallCalcium = New System.Windows.Forms.CheckBox()
        Me.CbWallPump = New System.Windows.Forms.CheckBox()
        Me.CbWallHW = New System.Windows.Forms.CheckBox()
        Me.Txtwind2tot = New System.Windows.Forms.TextBox()
        Me.TxtW1Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW2Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW3Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW4Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW5Wind2 = New System.Windows.Forms.TextBox()
        Me.CBW1Drain = New System.Windows.Forms.CheckBox()
        Me.CBW1Insul = New System.Windows.Forms.CheckBox()
        Me.CBW2Drain = New System.Windows.Forms.CheckBox()
        Me.CbW2Insul = New System.Windows.Forms.CheckBox()
        Me.CBW3Drain = New System.Windows.Forms.CheckBox()
        Me.CbW3Insul = New System.Windows.Forms.CheckBox()
        Me.CBW4Drain = New System.Windows.Forms.CheckBox()
        Me.CBW4Insul = New System.Windows.Forms.CheckBox()
        Me.CBW5Drain = New System.Windows.Forms.CheckBox()
        Me.CBW5Insul = New System.Windows.Forms.CheckBox()
        Me.TxtDrainTot = New System.Windows.Forms.TextBox()
        Me.TxtEdgeInsul = New System.Windows.Forms.TextBox()
        Me.Txttotledge = New System.Windows.Forms.TextBox()
        Me.CBWindAddl = New System.Windows.Forms.CheckBox()
        Me.DataSet11 = New FoundationEstimater2.DataSet1()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.GBW1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelSize = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CB4Insul = New System.Windows.Forms.CheckBox()
        Me.CB2Insul = New System.Windows.Forms.CheckBox()
        Me.CbWallHiStren = New System.Windows.Forms.CheckBox()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBW1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 90000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.ReshowDelay = 10
        '
        'TxtW1TC
        '
        Me.TxtW1TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW1TC.CausesValidation = False
        Me.TxtW1TC.Location = New System.Drawing.Point(160, 288)
        Me.TxtW1TC.Name = "TxtW1TC"
        Me.TxtW1TC.ReadOnly = True
        Me.TxtW1TC.Size = New System.Drawing.Size(54, 15)
        Me.TxtW1TC.TabIndex = 40
        Me.TxtW1TC.TabStop = False
        Me.TxtW1TC.Text = ""
        Me.TxtW1TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtW1TC, "Total Yards for this wall.")
        '
        'CbW1Shoe
        '
        Me.CbW1Shoe.CausesValidation = False
        Me.CbW1Shoe.Location = New System.Drawing.Point(8, 257)
        Me.CbW1Shoe.Name = "CbW1Shoe"
        Me.CbW1Shoe.Size = New System.Drawing.Size(107, 23)
        Me.CbW1Shoe.TabIndex = 7
        Me.CbW1Shoe.Text = "Ledge Form"
        Me.ToolTip1.SetToolTip(Me.CbW1Shoe, "Define your ""Shoe Block Effect"" charge in the price tables as a per linneal foot " & _
                "price.")
        '
        'CboW1Size
        '
        Me.CboW1Size.CausesValidation = False
        Me.CboW1Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW1Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW1Size.Name = "CboW1Size"
        Me.CboW1Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW1Size.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CboW1Size, "Select a wall size.")
        '
        'CbW1Stack
        '
        Me.CbW1Stack.CausesValidation = False
        Me.CbW1Stack.Location = New System.Drawing.Point(8, 222)
        Me.CbW1Stack.Name = "CbW1Stack"
        Me.CbW1Stack.Size = New System.Drawing.Size(161, 19)
        Me.CbW1Stack.TabIndex = 6
        Me.CbW1Stack.Text = "Stack Surcharge"
        Me.ToolTip1.SetToolTip(Me.CbW1Stack, "Define your stack charge in the price tables as a per linneal foot price.")
        '
        'CboW1VBar
        '
        Me.CboW1VBar.CausesValidation = False
        Me.CboW1VBar.DropDownWidth = 85
        Me.CboW1VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW1VBar.Location = New System.Drawing.Point(134, 163)
        Me.CboW1VBar.Name = "CboW1VBar"
        Me.CboW1VBar.Size = New System.Drawing.Size(81, 24)
        Me.CboW1VBar.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CboW1VBar, "Select the distance between your verticle bars in this wall section...If you dont" & _
                " see your spacing selected, BE Creative""...")
        '
        'TxtW1HBar
        '
        Me.TxtW1HBar.CausesValidation = False
        Me.TxtW1HBar.Location = New System.Drawing.Point(134, 137)
        Me.TxtW1HBar.Name = "TxtW1HBar"
        Me.TxtW1HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtW1HBar.TabIndex = 3
        Me.TxtW1HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW1HBar, "Enter the number of horizontal bars in this wall section...")
        '
        'TxtW1Wind
        '
        Me.TxtW1Wind.CausesValidation = False
        Me.TxtW1Wind.Location = New System.Drawing.Point(134, 79)
        Me.TxtW1Wind.Name = "TxtW1Wind"
        Me.TxtW1Wind.Size = New System.Drawing.Size(58, 22)
        Me.TxtW1Wind.TabIndex = 2
        Me.TxtW1Wind.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW1Wind, "Enter the number of windows size 1, in this wall section.")
        '
        'TxtW1Lf
        '
        Me.TxtW1Lf.CausesValidation = False
        Me.TxtW1Lf.Location = New System.Drawing.Point(134, 53)
        Me.TxtW1Lf.Name = "TxtW1Lf"
        Me.TxtW1Lf.Size = New System.Drawing.Size(58, 22)
        Me.TxtW1Lf.TabIndex = 1
        Me.TxtW1Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW1Lf, "Enter the Linneal feet for this wall section")
        '
        'TxtW2TC
        '
        Me.TxtW2TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW2TC.CausesValidation = False
        Me.TxtW2TC.Location = New System.Drawing.Point(160, 288)
        Me.TxtW2TC.Name = "TxtW2TC"
        Me.TxtW2TC.ReadOnly = True
        Me.TxtW2TC.Size = New System.Drawing.Size(58, 15)
        Me.TxtW2TC.TabIndex = 40
        Me.TxtW2TC.TabStop = False
        Me.TxtW2TC.Text = ""
        Me.TxtW2TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtW2TC, "Total Yards for this wall.")
        '
        'CbW2Shoe
        '
        Me.CbW2Shoe.CausesValidation = False
        Me.CbW2Shoe.Location = New System.Drawing.Point(16, 256)
        Me.CbW2Shoe.Name = "CbW2Shoe"
        Me.CbW2Shoe.Size = New System.Drawing.Size(112, 21)
        Me.CbW2Shoe.TabIndex = 15
        Me.CbW2Shoe.Text = "Ledge Form"
        Me.ToolTip1.SetToolTip(Me.CbW2Shoe, "Define your ""Shoe Block Effect"" charge in the price tables as a per linneal foot " & _
                "price.")
        '
        'CboW2Size
        '
        Me.CboW2Size.CausesValidation = False
        Me.CboW2Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW2Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW2Size.Name = "CboW2Size"
        Me.CboW2Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW2Size.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.CboW2Size, "Select a wall size.")
        '
        'CbW2Stack
        '
        Me.CbW2Stack.CausesValidation = False
        Me.CbW2Stack.Location = New System.Drawing.Point(15, 215)
        Me.CbW2Stack.Name = "CbW2Stack"
        Me.CbW2Stack.Size = New System.Drawing.Size(162, 19)
        Me.CbW2Stack.TabIndex = 14
        Me.CbW2Stack.Text = "Stack Surcharge"
        Me.ToolTip1.SetToolTip(Me.CbW2Stack, "Define your stack charge in the price tables as a per linneal foot price.")
        '
        'CboW2VBar
        '
        Me.CboW2VBar.CausesValidation = False
        Me.CboW2VBar.DropDownWidth = 85
        Me.CboW2VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW2VBar.Location = New System.Drawing.Point(134, 157)
        Me.CboW2VBar.Name = "CboW2VBar"
        Me.CboW2VBar.Size = New System.Drawing.Size(81, 24)
        Me.CboW2VBar.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.CboW2VBar, "Select the distance between your verticle bars in this wall section...If you dont" & _
                " see your spacing selected, BE Creative""...")
        '
        'TxtW2HBar
        '
        Me.TxtW2HBar.CausesValidation = False
        Me.TxtW2HBar.Location = New System.Drawing.Point(134, 131)
        Me.TxtW2HBar.Name = "TxtW2HBar"
        Me.TxtW2HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtW2HBar.TabIndex = 11
        Me.TxtW2HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW2HBar, "Enter the number of horizontal bars in this wall section...")
        '
        'TxtW2Wind
        '
        Me.TxtW2Wind.CausesValidation = False
        Me.TxtW2Wind.Location = New System.Drawing.Point(134, 79)
        Me.TxtW2Wind.Name = "TxtW2Wind"
        Me.TxtW2Wind.Size = New System.Drawing.Size(58, 22)
        Me.TxtW2Wind.TabIndex = 10
        Me.TxtW2Wind.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW2Wind, "Enter the number of windows size 1, in this wall section.")
        '
        'TxtW2Lf
        '
        Me.TxtW2Lf.CausesValidation = False
        Me.TxtW2Lf.Location = New System.Drawing.Point(134, 53)
        Me.TxtW2Lf.Name = "TxtW2Lf"
        Me.TxtW2Lf.Size = New System.Drawing.Size(58, 22)
        Me.TxtW2Lf.TabIndex = 9
        Me.TxtW2Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW2Lf, "Enter the Linneal feet for this wall section")
        '
        'TxtW3TC
        '
        Me.TxtW3TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW3TC.CausesValidation = False
        Me.TxtW3TC.Location = New System.Drawing.Point(152, 288)
        Me.TxtW3TC.Name = "TxtW3TC"
        Me.TxtW3TC.ReadOnly = True
        Me.TxtW3TC.Size = New System.Drawing.Size(58, 15)
        Me.TxtW3TC.TabIndex = 40
        Me.TxtW3TC.TabStop = False
        Me.TxtW3TC.Text = ""
        Me.TxtW3TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtW3TC, "Total Yards for this wall.")
        '
        'CbW3Shoe
        '
        Me.CbW3Shoe.CausesValidation = False
        Me.CbW3Shoe.Location = New System.Drawing.Point(16, 264)
        Me.CbW3Shoe.Name = "CbW3Shoe"
        Me.CbW3Shoe.Size = New System.Drawing.Size(112, 21)
        Me.CbW3Shoe.TabIndex = 23
        Me.CbW3Shoe.Text = "Ledge Form"
        Me.ToolTip1.SetToolTip(Me.CbW3Shoe, "Define your ""Shoe Block Effect"" charge in the price tables as a per linneal foot " & _
                "price.")
        '
        'CboW3Size
        '
        Me.CboW3Size.CausesValidation = False
        Me.CboW3Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW3Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW3Size.Name = "CboW3Size"
        Me.CboW3Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW3Size.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.CboW3Size, "Select a wall size.")
        '
        'CbW3Stack
        '
        Me.CbW3Stack.CausesValidation = False
        Me.CbW3Stack.Location = New System.Drawing.Point(16, 224)
        Me.CbW3Stack.Name = "CbW3Stack"
        Me.CbW3Stack.Size = New System.Drawing.Size(162, 18)
        Me.CbW3Stack.TabIndex = 22
        Me.CbW3Stack.Text = "Stack Surcharge"
        Me.ToolTip1.SetToolTip(Me.CbW3Stack, "Define your stack charge in the price tables as a per linneal foot price.")
        '
        'CboW3VBar
        '
        Me.CboW3VBar.CausesValidation = False
        Me.CboW3VBar.DropDownWidth = 85
        Me.CboW3VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW3VBar.Location = New System.Drawing.Point(131, 163)
        Me.CboW3VBar.Name = "CboW3VBar"
        Me.CboW3VBar.Size = New System.Drawing.Size(80, 24)
        Me.CboW3VBar.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.CboW3VBar, "Select the distance between your verticle bars in this wall section...If you dont" & _
                " see your spacing selected, BE Creative""...")
        '
        'TxtW3HBar
        '
        Me.TxtW3HBar.CausesValidation = False
        Me.TxtW3HBar.Location = New System.Drawing.Point(131, 136)
        Me.TxtW3HBar.Name = "TxtW3HBar"
        Me.TxtW3HBar.Size = New System.Drawing.Size(57, 22)
        Me.TxtW3HBar.TabIndex = 19
        Me.TxtW3HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW3HBar, "Enter the number of horizontal bars in this wall section...")
        '
        'TxtW3Wind
        '
        Me.TxtW3Wind.CausesValidation = False
        Me.TxtW3Wind.Location = New System.Drawing.Point(131, 81)
        Me.TxtW3Wind.Name = "TxtW3Wind"
        Me.TxtW3Wind.Size = New System.Drawing.Size(57, 22)
        Me.TxtW3Wind.TabIndex = 18
        Me.TxtW3Wind.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW3Wind, "Enter the number of windows size 1, in this wall section.")
        '
        'TxtW3Lf
        '
        Me.TxtW3Lf.CausesValidation = False
        Me.TxtW3Lf.Location = New System.Drawing.Point(131, 54)
        Me.TxtW3Lf.Name = "TxtW3Lf"
        Me.TxtW3Lf.Size = New System.Drawing.Size(57, 22)
        Me.TxtW3Lf.TabIndex = 17
        Me.TxtW3Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW3Lf, "Enter the Linneal feet for this wall section")
        '
        'TxtW4TC
        '
        Me.TxtW4TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW4TC.CausesValidation = False
        Me.TxtW4TC.Location = New System.Drawing.Point(160, 288)
        Me.TxtW4TC.Name = "TxtW4TC"
        Me.TxtW4TC.ReadOnly = True
        Me.TxtW4TC.Size = New System.Drawing.Size(50, 15)
        Me.TxtW4TC.TabIndex = 40
        Me.TxtW4TC.TabStop = False
        Me.TxtW4TC.Text = ""
        Me.TxtW4TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtW4TC, "Total Yards for this wall.")
        '
        'CbW4Shoe
        '
        Me.CbW4Shoe.CausesValidation = False
        Me.CbW4Shoe.Location = New System.Drawing.Point(16, 264)
        Me.CbW4Shoe.Name = "CbW4Shoe"
        Me.CbW4Shoe.Size = New System.Drawing.Size(113, 22)
        Me.CbW4Shoe.TabIndex = 31
        Me.CbW4Shoe.Text = "Ledge Form"
        Me.ToolTip1.SetToolTip(Me.CbW4Shoe, "Define your ""Shoe Block Effect"" charge in the price tables as a per linneal foot " & _
                "price.")
        '
        'CboW4Size
        '
        Me.CboW4Size.CausesValidation = False
        Me.CboW4Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW4Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW4Size.Name = "CboW4Size"
        Me.CboW4Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW4Size.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.CboW4Size, "Select a wall size.")
        '
        'CbW4Stack
        '
        Me.CbW4Stack.CausesValidation = False
        Me.CbW4Stack.Location = New System.Drawing.Point(16, 224)
        Me.CbW4Stack.Name = "CbW4Stack"
        Me.CbW4Stack.Size = New System.Drawing.Size(162, 18)
        Me.CbW4Stack.TabIndex = 30
        Me.CbW4Stack.Text = "Stack Surcharge"
        Me.ToolTip1.SetToolTip(Me.CbW4Stack, "Define your stack charge in the price tables as a per linneal foot price.")
        '
        'CboW4VBar
        '
        Me.CboW4VBar.CausesValidation = False
        Me.CboW4VBar.DropDownWidth = 85
        Me.CboW4VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW4VBar.Location = New System.Drawing.Point(131, 162)
        Me.CboW4VBar.Name = "CboW4VBar"
        Me.CboW4VBar.Size = New System.Drawing.Size(80, 24)
        Me.CboW4VBar.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.CboW4VBar, "Select the distance between your verticle bars in this wall section...If you dont" & _
                " see your spacing selected, BE Creative""...")
        '
        'TxtW4HBar
        '
        Me.TxtW4HBar.CausesValidation = False
        Me.TxtW4HBar.Location = New System.Drawing.Point(131, 134)
        Me.TxtW4HBar.Name = "TxtW4HBar"
        Me.TxtW4HBar.Size = New System.Drawing.Size(57, 22)
        Me.TxtW4HBar.TabIndex = 27
        Me.TxtW4HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW4HBar, "Enter the number of horizontal bars in this wall section...")
        '
        'TxtW4Wind
        '
        Me.TxtW4Wind.CausesValidation = False
        Me.TxtW4Wind.Location = New System.Drawing.Point(131, 80)
        Me.TxtW4Wind.Name = "TxtW4Wind"
        Me.TxtW4Wind.Size = New System.Drawing.Size(57, 22)
        Me.TxtW4Wind.TabIndex = 26
        Me.TxtW4Wind.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW4Wind, "Enter the number of windows size 1, in this wall section.")
        '
        'TxtW4Lf
        '
        Me.TxtW4Lf.CausesValidation = False
        Me.TxtW4Lf.Location = New System.Drawing.Point(131, 53)
        Me.TxtW4Lf.Name = "TxtW4Lf"
        Me.TxtW4Lf.Size = New System.Drawing.Size(57, 22)
        Me.TxtW4Lf.TabIndex = 25
        Me.TxtW4Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW4Lf, "Enter the Linneal feet for this wall section")
        '
        'TxtW5TC
        '
        Me.TxtW5TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW5TC.CausesValidation = False
        Me.TxtW5TC.Location = New System.Drawing.Point(152, 272)
        Me.TxtW5TC.Name = "TxtW5TC"
        Me.TxtW5TC.ReadOnly = True
        Me.TxtW5TC.Size = New System.Drawing.Size(58, 15)
        Me.TxtW5TC.TabIndex = 40
        Me.TxtW5TC.TabStop = False
        Me.TxtW5TC.Text = ""
        Me.TxtW5TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtW5TC, "Total Yards for this wall.")
        '
        'CbW5Shoe
        '
        Me.CbW5Shoe.CausesValidation = False
        Me.CbW5Shoe.Location = New System.Drawing.Point(12, 255)
        Me.CbW5Shoe.Name = "CbW5Shoe"
        Me.CbW5Shoe.Size = New System.Drawing.Size(112, 22)
        Me.CbW5Shoe.TabIndex = 39
        Me.CbW5Shoe.Text = "Ledge Form"
        Me.ToolTip1.SetToolTip(Me.CbW5Shoe, "Define your ""Shoe Block Effect"" charge in the price tables as a per linneal foot " & _
                "price.")
        '
        'CboW5Size
        '
        Me.CboW5Size.CausesValidation = False
        Me.CboW5Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW5Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW5Size.Name = "CboW5Size"
        Me.CboW5Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW5Size.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.CboW5Size, "Select a wall size.")
        '
        'CbW5Stack
        '
        Me.CbW5Stack.CausesValidation = False
        Me.CbW5Stack.Location = New System.Drawing.Point(12, 215)
        Me.CbW5Stack.Name = "CbW5Stack"
        Me.CbW5Stack.Size = New System.Drawing.Size(161, 18)
        Me.CbW5Stack.TabIndex = 38
        Me.CbW5Stack.Text = "Stack Surcharge"
        Me.ToolTip1.SetToolTip(Me.CbW5Stack, "Define your stack charge in the price tables as a per linneal foot price.")
        '
        'CboW5VBar
        '
        Me.CboW5VBar.CausesValidation = False
        Me.CboW5VBar.DropDownWidth = 85
        Me.CboW5VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW5VBar.Location = New System.Drawing.Point(128, 157)
        Me.CboW5VBar.Name = "CboW5VBar"
        Me.CboW5VBar.Size = New System.Drawing.Size(81, 24)
        Me.CboW5VBar.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.CboW5VBar, "Select the distance between your verticle bars in this wall section...If you dont" & _
                " see your spacing selected, BE Creative""...")
        '
        'TxtW5HBar
        '
        Me.TxtW5HBar.CausesValidation = False
        Me.TxtW5HBar.Location = New System.Drawing.Point(128, 131)
        Me.TxtW5HBar.Name = "TxtW5HBar"
        Me.TxtW5HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtW5HBar.TabIndex = 35
        Me.TxtW5HBar.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW5HBar, "Enter the number of horizontal bars in this wall section...")
        '
        'TxtW5Wind
        '
        Me.TxtW5Wind.CausesValidation = False
        Me.TxtW5Wind.Location = New System.Drawing.Point(128, 79)
        Me.TxtW5Wind.Name = "TxtW5Wind"
        Me.TxtW5Wind.Size = New System.Drawing.Size(58, 22)
        Me.TxtW5Wind.TabIndex = 34
        Me.TxtW5Wind.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW5Wind, "Enter the number of windows size 1, in this wall section.")
        '
        'TxtW5Lf
        '
        Me.TxtW5Lf.CausesValidation = False
        Me.TxtW5Lf.Location = New System.Drawing.Point(128, 53)
        Me.TxtW5Lf.Name = "TxtW5Lf"
        Me.TxtW5Lf.Size = New System.Drawing.Size(58, 22)
        Me.TxtW5Lf.TabIndex = 33
        Me.TxtW5Lf.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW5Lf, "Enter the Linneal feet for this wall section")
        '
        'CBWFive8
        '
        Me.CBWFive8.CausesValidation = False
        Me.CBWFive8.ForeColor = System.Drawing.Color.DarkBlue
        Me.CBWFive8.Location = New System.Drawing.Point(464, 408)
        Me.CBWFive8.Name = "CBWFive8"
        Me.CBWFive8.Size = New System.Drawing.Size(256, 24)
        Me.CBWFive8.TabIndex = 40
        Me.CBWFive8.Text = "Calculate wall yardage at actual size."
        Me.ToolTip1.SetToolTip(Me.CBWFive8, "Base yardage calculations on actual wall widths. Ex. 8"" wall will be calculated a" & _
                "t 7 5/8"".")
        '
        'TextBox1
        '
        Me.TextBox1.CausesValidation = False
        Me.TextBox1.Location = New System.Drawing.Point(15, 200)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(62, 22)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ""
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Total number OF Windows, Style 1.")
        '
        'TxtWTotBar6
        '
        Me.TxtWTotBar6.CausesValidation = False
        Me.TxtWTotBar6.Location = New System.Drawing.Point(15, 167)
        Me.TxtWTotBar6.Name = "TxtWTotBar6"
        Me.TxtWTotBar6.ReadOnly = True
        Me.TxtWTotBar6.Size = New System.Drawing.Size(62, 22)
        Me.TxtWTotBar6.TabIndex = 4
        Me.TxtWTotBar6.TabStop = False
        Me.TxtWTotBar6.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWTotBar6, "Total LINNEAL feet of #6 Bar")
        '
        'TxtWTotBar5
        '
        Me.TxtWTotBar5.CausesValidation = False
        Me.TxtWTotBar5.Location = New System.Drawing.Point(15, 133)
        Me.TxtWTotBar5.Name = "TxtWTotBar5"
        Me.TxtWTotBar5.ReadOnly = True
        Me.TxtWTotBar5.Size = New System.Drawing.Size(62, 22)
        Me.TxtWTotBar5.TabIndex = 3
        Me.TxtWTotBar5.TabStop = False
        Me.TxtWTotBar5.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWTotBar5, "Total LLINNEAL feet of #5 bar....")
        '
        'TxtWTotBar4
        '
        Me.TxtWTotBar4.CausesValidation = False
        Me.TxtWTotBar4.Location = New System.Drawing.Point(15, 100)
        Me.TxtWTotBar4.Name = "TxtWTotBar4"
        Me.TxtWTotBar4.ReadOnly = True
        Me.TxtWTotBar4.Size = New System.Drawing.Size(62, 22)
        Me.TxtWTotBar4.TabIndex = 2
        Me.TxtWTotBar4.TabStop = False
        Me.TxtWTotBar4.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWTotBar4, "Total LINNEAL feet of #4 bar...")
        '
        'TxtWTotBar3
        '
        Me.TxtWTotBar3.CausesValidation = False
        Me.TxtWTotBar3.Location = New System.Drawing.Point(15, 67)
        Me.TxtWTotBar3.Name = "TxtWTotBar3"
        Me.TxtWTotBar3.ReadOnly = True
        Me.TxtWTotBar3.Size = New System.Drawing.Size(62, 22)
        Me.TxtWTotBar3.TabIndex = 1
        Me.TxtWTotBar3.TabStop = False
        Me.TxtWTotBar3.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWTotBar3, "Total LINNEAL Feet of #3 rebar in the walls... you might need to divide this numb" & _
                "er by 20 to get total bars ...")
        '
        'TxtWTotConc
        '
        Me.TxtWTotConc.CausesValidation = False
        Me.TxtWTotConc.Location = New System.Drawing.Point(15, 33)
        Me.TxtWTotConc.Name = "TxtWTotConc"
        Me.TxtWTotConc.ReadOnly = True
        Me.TxtWTotConc.Size = New System.Drawing.Size(62, 22)
        Me.TxtWTotConc.TabIndex = 0
        Me.TxtWTotConc.TabStop = False
        Me.TxtWTotConc.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtWTotConc, "Total Wall Cubic Yards...")
        '
        'CboW1BarSize
        '
        Me.CboW1BarSize.CausesValidation = False
        Me.CboW1BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW1BarSize.Location = New System.Drawing.Point(134, 189)
        Me.CboW1BarSize.Name = "CboW1BarSize"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
#End Region

End Class
