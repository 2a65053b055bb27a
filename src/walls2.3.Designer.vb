Partial Public Class walls2
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection

#Region " Windows Form Designer generated code "
    ' Lays out walls 6, 7 and 8 as Walls1 lays out a wall, one group box each, with the row labels
    ' at the left; binds them to DataWalls2 through the manager that Forward moves ("Datawalls2").
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CboW6Size = New System.Windows.Forms.ComboBox()
        Me.TxtW6Lf = New System.Windows.Forms.TextBox()
        Me.TxtW6Wind = New System.Windows.Forms.TextBox()
        Me.TxtW6Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW6HBar = New System.Windows.Forms.TextBox()
        Me.CboW6VBar = New System.Windows.Forms.ComboBox()
        Me.CboW6BarSize = New System.Windows.Forms.ComboBox()
        Me.CbW6Stack = New System.Windows.Forms.CheckBox()
        Me.CBW6Foam = New System.Windows.Forms.CheckBox()
        Me.CbW6Shoe = New System.Windows.Forms.CheckBox()
        Me.CBW6Drain = New System.Windows.Forms.CheckBox()
        Me.TxtW6TC = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CboW7Size = New System.Windows.Forms.ComboBox()
        Me.TxtW7Lf = New System.Windows.Forms.TextBox()
        Me.TxtW7Wind = New System.Windows.Forms.TextBox()
        Me.TxtW7Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW7HBar = New System.Windows.Forms.TextBox()
        Me.CboW7VBar = New System.Windows.Forms.ComboBox()
        Me.CboW7BarSize = New System.Windows.Forms.ComboBox()
        Me.CbW7Stack = New System.Windows.Forms.CheckBox()
        Me.CBW7Foam = New System.Windows.Forms.CheckBox()
        Me.CbW7Shoe = New System.Windows.Forms.CheckBox()
        Me.CBW7Drain = New System.Windows.Forms.CheckBox()
        Me.TxtW7TC = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CboW8Size = New System.Windows.Forms.ComboBox()
        Me.TxtW8Lf = New System.Windows.Forms.TextBox()
        Me.TxtW8Wind = New System.Windows.Forms.TextBox()
        Me.TxtW8Wind2 = New System.Windows.Forms.TextBox()
        Me.TxtW8HBar = New System.Windows.Forms.TextBox()
        Me.CboW8VBar = New System.Windows.Forms.ComboBox()
        Me.CboW8BarSize = New System.Windows.Forms.ComboBox()
        Me.CBW8Stack = New System.Windows.Forms.CheckBox()
        Me.CBW8Foam = New System.Windows.Forms.CheckBox()
        Me.CBW8Shoe = New System.Windows.Forms.CheckBox()
        Me.CBW8Drain = New System.Windows.Forms.CheckBox()
        Me.TxtW8TC = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.DataSet11 = New FoundationEstimater2.DataSet1()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.CausesValidation = False
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.CBW6Drain, Me.CBW6Foam, Me.TxtW6Wind2, Me.TxtW6TC, Me.Label14, Me.CbW6Shoe, Me.CboW6BarSize, Me.CboW6Size, Me.CbW6Stack, Me.CboW6VBar, Me.TxtW6HBar, Me.TxtW6Wind, Me.TxtW6Lf})
        Me.GroupBox1.Location = New System.Drawing.Point(136, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(222, 312)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wall 6"
        '
        'CboW6Size
        '
        Me.CboW6Size.CausesValidation = False
        Me.CboW6Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW6Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW6Size.Name = "CboW6Size"
        Me.CboW6Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW6Size.TabIndex = 0
        '
        'TxtW6Lf
        '
        Me.TxtW6Lf.CausesValidation = False
        Me.TxtW6Lf.Location = New System.Drawing.Point(134, 53)
        Me.TxtW6Lf.Name = "TxtW6Lf"
        Me.TxtW6Lf.Size = New System.Drawing.Size(58, 22)
        Me.TxtW6Lf.TabIndex = 1
        Me.TxtW6Lf.Text = ""
        '
        'TxtW6Wind
        '
        Me.TxtW6Wind.CausesValidation = False
        Me.TxtW6Wind.Location = New System.Drawing.Point(134, 79)
        Me.TxtW6Wind.Name = "TxtW6Wind"
        Me.TxtW6Wind.Size = New System.Drawing.Size(58, 22)
        Me.TxtW6Wind.TabIndex = 2
        Me.TxtW6Wind.Text = ""
        '
        'TxtW6Wind2
        '
        Me.TxtW6Wind2.CausesValidation = False
        Me.TxtW6Wind2.Location = New System.Drawing.Point(134, 105)
        Me.TxtW6Wind2.Name = "TxtW6Wind2"
        Me.TxtW6Wind2.Size = New System.Drawing.Size(58, 22)
        Me.TxtW6Wind2.TabIndex = 3
        Me.TxtW6Wind2.Text = ""
        '
        'TxtW6HBar
        '
        Me.TxtW6HBar.CausesValidation = False
        Me.TxtW6HBar.Location = New System.Drawing.Point(134, 131)
        Me.TxtW6HBar.Name = "TxtW6HBar"
        Me.TxtW6HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtW6HBar.TabIndex = 4
        Me.TxtW6HBar.Text = ""
        '
        'CboW6VBar
        '
        Me.CboW6VBar.CausesValidation = False
        Me.CboW6VBar.DropDownWidth = 85
        Me.CboW6VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW6VBar.Location = New System.Drawing.Point(134, 157)
        Me.CboW6VBar.Name = "CboW6VBar"
        Me.CboW6VBar.Size = New System.Drawing.Size(81, 24)
        Me.CboW6VBar.TabIndex = 5
        '
        'CboW6BarSize
        '
        Me.CboW6BarSize.CausesValidation = False
        Me.CboW6BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW6BarSize.Location = New System.Drawing.Point(134, 184)
        Me.CboW6BarSize.Name = "CboW6BarSize"
        Me.CboW6BarSize.Size = New System.Drawing.Size(81, 24)
        Me.CboW6BarSize.TabIndex = 6
        '
        'CbW6Stack
        '
        Me.CbW6Stack.CausesValidation = False
        Me.CbW6Stack.Location = New System.Drawing.Point(15, 215)
        Me.CbW6Stack.Name = "CbW6Stack"
        Me.CbW6Stack.Size = New System.Drawing.Size(162, 19)
        Me.CbW6Stack.TabIndex = 7
        Me.CbW6Stack.Text = "Stack Surcharge"
        '
        'CBW6Foam
        '
        Me.CBW6Foam.CausesValidation = False
        Me.CBW6Foam.Location = New System.Drawing.Point(15, 234)
        Me.CBW6Foam.Name = "CBW6Foam"
        Me.CBW6Foam.Size = New System.Drawing.Size(185, 22)
        Me.CBW6Foam.TabIndex = 8
        Me.CBW6Foam.Text = "Underslab edge insulation"
        '
        'CbW6Shoe
        '
        Me.CbW6Shoe.CausesValidation = False
        Me.CbW6Shoe.Location = New System.Drawing.Point(15, 256)
        Me.CbW6Shoe.Name = "CbW6Shoe"
        Me.CbW6Shoe.Size = New System.Drawing.Size(112, 21)
        Me.CbW6Shoe.TabIndex = 9
        Me.CbW6Shoe.Text = "Ledge Form"
        '
        'CBW6Drain
        '
        Me.CBW6Drain.CausesValidation = False
        Me.CBW6Drain.Location = New System.Drawing.Point(15, 277)
        Me.CBW6Drain.Name = "CBW6Drain"
        Me.CBW6Drain.Size = New System.Drawing.Size(108, 19)
        Me.CBW6Drain.TabIndex = 10
        Me.CBW6Drain.Text = "Drain Tile"
        '
        'TxtW6TC
        '
        Me.TxtW6TC.CausesValidation = False
        Me.TxtW6TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW6TC.ReadOnly = True
        Me.TxtW6TC.Location = New System.Drawing.Point(160, 288)
        Me.TxtW6TC.Name = "TxtW6TC"
        Me.TxtW6TC.Size = New System.Drawing.Size(54, 15)
        Me.TxtW6TC.TabIndex = 11
        Me.TxtW6TC.TabStop = False
        Me.TxtW6TC.Text = ""
        Me.TxtW6TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.CausesValidation = False
        Me.Label14.Location = New System.Drawing.Point(124, 288)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 15)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Conc"
        '
        'GroupBox2
        '
        Me.GroupBox2.CausesValidation = False
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CBW7Drain, Me.CBW7Foam, Me.TxtW7Wind2, Me.TxtW7TC, Me.Label15, Me.CbW7Shoe, Me.CboW7BarSize, Me.CboW7Size, Me.CbW7Stack, Me.CboW7VBar, Me.TxtW7HBar, Me.TxtW7Wind, Me.TxtW7Lf})
        Me.GroupBox2.Location = New System.Drawing.Point(360, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 312)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wall 7"
        '
        'CboW7Size
        '
        Me.CboW7Size.CausesValidation = False
        Me.CboW7Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW7Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW7Size.Name = "CboW7Size"
        Me.CboW7Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW7Size.TabIndex = 0
        '
        'TxtW7Lf
        '
        Me.TxtW7Lf.CausesValidation = False
        Me.TxtW7Lf.Location = New System.Drawing.Point(134, 53)
        Me.TxtW7Lf.Name = "TxtW7Lf"
        Me.TxtW7Lf.Size = New System.Drawing.Size(58, 22)
        Me.TxtW7Lf.TabIndex = 1
        Me.TxtW7Lf.Text = ""
        '
        'TxtW7Wind
        '
        Me.TxtW7Wind.CausesValidation = False
        Me.TxtW7Wind.Location = New System.Drawing.Point(134, 79)
        Me.TxtW7Wind.Name = "TxtW7Wind"
        Me.TxtW7Wind.Size = New System.Drawing.Size(58, 22)
        Me.TxtW7Wind.TabIndex = 2
        Me.TxtW7Wind.Text = ""
        '
        'TxtW7Wind2
        '
        Me.TxtW7Wind2.CausesValidation = False
        Me.TxtW7Wind2.Location = New System.Drawing.Point(134, 105)
        Me.TxtW7Wind2.Name = "TxtW7Wind2"
        Me.TxtW7Wind2.Size = New System.Drawing.Size(58, 22)
        Me.TxtW7Wind2.TabIndex = 3
        Me.TxtW7Wind2.Text = ""
        '
        'TxtW7HBar
        '
        Me.TxtW7HBar.CausesValidation = False
        Me.TxtW7HBar.Location = New System.Drawing.Point(134, 131)
        Me.TxtW7HBar.Name = "TxtW7HBar"
        Me.TxtW7HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtW7HBar.TabIndex = 4
        Me.TxtW7HBar.Text = ""
        '
        'CboW7VBar
        '
        Me.CboW7VBar.CausesValidation = False
        Me.CboW7VBar.DropDownWidth = 85
        Me.CboW7VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW7VBar.Location = New System.Drawing.Point(134, 157)
        Me.CboW7VBar.Name = "CboW7VBar"
        Me.CboW7VBar.Size = New System.Drawing.Size(81, 24)
        Me.CboW7VBar.TabIndex = 5
        '
        'CboW7BarSize
        '
        Me.CboW7BarSize.CausesValidation = False
        Me.CboW7BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW7BarSize.Location = New System.Drawing.Point(134, 184)
        Me.CboW7BarSize.Name = "CboW7BarSize"
        Me.CboW7BarSize.Size = New System.Drawing.Size(81, 24)
        Me.CboW7BarSize.TabIndex = 6
        '
        'CbW7Stack
        '
        Me.CbW7Stack.CausesValidation = False
        Me.CbW7Stack.Location = New System.Drawing.Point(15, 215)
        Me.CbW7Stack.Name = "CbW7Stack"
        Me.CbW7Stack.Size = New System.Drawing.Size(162, 19)
        Me.CbW7Stack.TabIndex = 7
        Me.CbW7Stack.Text = "Stack Surcharge"
        '
        'CBW7Foam
        '
        Me.CBW7Foam.CausesValidation = False
        Me.CBW7Foam.Location = New System.Drawing.Point(15, 234)
        Me.CBW7Foam.Name = "CBW7Foam"
        Me.CBW7Foam.Size = New System.Drawing.Size(185, 22)
        Me.CBW7Foam.TabIndex = 8
        Me.CBW7Foam.Text = "Underslab edge insulation"
        '
        'CbW7Shoe
        '
        Me.CbW7Shoe.CausesValidation = False
        Me.CbW7Shoe.Location = New System.Drawing.Point(15, 256)
        Me.CbW7Shoe.Name = "CbW7Shoe"
        Me.CbW7Shoe.Size = New System.Drawing.Size(112, 21)
        Me.CbW7Shoe.TabIndex = 9
        Me.CbW7Shoe.Text = "Ledge Form"
        '
        'CBW7Drain
        '
        Me.CBW7Drain.CausesValidation = False
        Me.CBW7Drain.Location = New System.Drawing.Point(15, 277)
        Me.CBW7Drain.Name = "CBW7Drain"
        Me.CBW7Drain.Size = New System.Drawing.Size(108, 19)
        Me.CBW7Drain.TabIndex = 10
        Me.CBW7Drain.Text = "Drain Tile"
        '
        'TxtW7TC
        '
        Me.TxtW7TC.CausesValidation = False
        Me.TxtW7TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW7TC.ReadOnly = True
        Me.TxtW7TC.Location = New System.Drawing.Point(160, 288)
        Me.TxtW7TC.Name = "TxtW7TC"
        Me.TxtW7TC.Size = New System.Drawing.Size(54, 15)
        Me.TxtW7TC.TabIndex = 11
        Me.TxtW7TC.TabStop = False
        Me.TxtW7TC.Text = ""
        Me.TxtW7TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.CausesValidation = False
        Me.Label15.Location = New System.Drawing.Point(124, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 15)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Conc"
        '
        'GroupBox3
        '
        Me.GroupBox3.CausesValidation = False
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.CBW8Drain, Me.CBW8Foam, Me.TxtW8Wind2, Me.TxtW8TC, Me.Label16, Me.CBW8Shoe, Me.CboW8BarSize, Me.CboW8Size, Me.CBW8Stack, Me.CboW8VBar, Me.TxtW8HBar, Me.TxtW8Wind, Me.TxtW8Lf})
        Me.GroupBox3.Location = New System.Drawing.Point(584, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(222, 312)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Wall 8"
        '
        'CboW8Size
        '
        Me.CboW8Size.CausesValidation = False
        Me.CboW8Size.Items.AddRange(New Object() {"8"" x 2'", "8"" x 4'", "8"" x 6'", "8"" x 8'", "8"" x 9'", "8"" x 10'", "8"" x 12'", "8"" x 14'", "8"" x 16'", "10"" x 2'", "10"" x 4'", "10"" x 6'", "10"" x 8'", "10"" x 9'", "10"" x 10'", "10"" x 12'", "10"" x 14'", "10"" x 16'", "12"" x 2'", "12"" x 4'", "12"" x 6'", "12"" x 8'", "12"" x 9'", "12"" x 10'", "12"" x 12'", "12"" x 14'", "12"" x 16'", "14"" x 2'", "14"" x 4'", "14"" x 6'", "14"" x 8'", "16"" x 2'", "16"" x 4'"})
        Me.CboW8Size.Location = New System.Drawing.Point(77, 26)
        Me.CboW8Size.Name = "CboW8Size"
        Me.CboW8Size.Size = New System.Drawing.Size(125, 24)
        Me.CboW8Size.TabIndex = 0
        '
        'TxtW8Lf
        '
        Me.TxtW8Lf.CausesValidation = False
        Me.TxtW8Lf.Location = New System.Drawing.Point(134, 53)
        Me.TxtW8Lf.Name = "TxtW8Lf"
        Me.TxtW8Lf.Size = New System.Drawing.Size(58, 22)
        Me.TxtW8Lf.TabIndex = 1
        Me.TxtW8Lf.Text = ""
        '
        'TxtW8Wind
        '
        Me.TxtW8Wind.CausesValidation = False
        Me.TxtW8Wind.Location = New System.Drawing.Point(134, 79)
        Me.TxtW8Wind.Name = "TxtW8Wind"
        Me.TxtW8Wind.Size = New System.Drawing.Size(58, 22)
        Me.TxtW8Wind.TabIndex = 2
        Me.TxtW8Wind.Text = ""
        '
        'TxtW8Wind2
        '
        Me.TxtW8Wind2.CausesValidation = False
        Me.TxtW8Wind2.Location = New System.Drawing.Point(134, 105)
        Me.TxtW8Wind2.Name = "TxtW8Wind2"
        Me.TxtW8Wind2.Size = New System.Drawing.Size(58, 22)
        Me.TxtW8Wind2.TabIndex = 3
        Me.TxtW8Wind2.Text = ""
        '
        'TxtW8HBar
        '
        Me.TxtW8HBar.CausesValidation = False
        Me.TxtW8HBar.Location = New System.Drawing.Point(134, 131)
        Me.TxtW8HBar.Name = "TxtW8HBar"
        Me.TxtW8HBar.Size = New System.Drawing.Size(58, 22)
        Me.TxtW8HBar.TabIndex = 4
        Me.TxtW8HBar.Text = ""
        '
        'CboW8VBar
        '
        Me.CboW8VBar.CausesValidation = False
        Me.CboW8VBar.DropDownWidth = 85
        Me.CboW8VBar.Items.AddRange(New Object() {"No Vertical Bars", "6""", "8""", "12""", "1'-6""", "2'-0""", "2'-6""", "3'-0""", "3'-6""", "4'-0""", "4'-6""", "5'-0""", "5'-6""", "6'-0""", "7'-0""", "8'-0"""})
        Me.CboW8VBar.Location = New System.Drawing.Point(134, 157)
        Me.CboW8VBar.Name = "CboW8VBar"
        Me.CboW8VBar.Size = New System.Drawing.Size(81, 24)
        Me.CboW8VBar.TabIndex = 5
        '
        'CboW8BarSize
        '
        Me.CboW8BarSize.CausesValidation = False
        Me.CboW8BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW8BarSize.Location = New System.Drawing.Point(134, 184)
        Me.CboW8BarSize.Name = "CboW8BarSize"
        Me.CboW8BarSize.Size = New System.Drawing.Size(81, 24)
        Me.CboW8BarSize.TabIndex = 6
        '
        'CBW8Stack
        '
        Me.CBW8Stack.CausesValidation = False
        Me.CBW8Stack.Location = New System.Drawing.Point(15, 215)
        Me.CBW8Stack.Name = "CBW8Stack"
        Me.CBW8Stack.Size = New System.Drawing.Size(162, 19)
        Me.CBW8Stack.TabIndex = 7
        Me.CBW8Stack.Text = "Stack Surcharge"
        '
        'CBW8Foam
        '
        Me.CBW8Foam.CausesValidation = False
        Me.CBW8Foam.Location = New System.Drawing.Point(15, 234)
        Me.CBW8Foam.Name = "CBW8Foam"
        Me.CBW8Foam.Size = New System.Drawing.Size(185, 22)
        Me.CBW8Foam.TabIndex = 8
        Me.CBW8Foam.Text = "Underslab edge insulation"
        '
        'CBW8Shoe
        '
        Me.CBW8Shoe.CausesValidation = False
        Me.CBW8Shoe.Location = New System.Drawing.Point(15, 256)
        Me.CBW8Shoe.Name = "CBW8Shoe"
        Me.CBW8Shoe.Size = New System.Drawing.Size(112, 21)
        Me.CBW8Shoe.TabIndex = 9
        Me.CBW8Shoe.Text = "Ledge Form"
        '
        'CBW8Drain
        '
        Me.CBW8Drain.CausesValidation = False
        Me.CBW8Drain.Location = New System.Drawing.Point(15, 277)
        Me.CBW8Drain.Name = "CBW8Drain"
        Me.CBW8Drain.Size = New System.Drawing.Size(108, 19)
        Me.CBW8Drain.TabIndex = 10
        Me.CBW8Drain.Text = "Drain Tile"
        '
        'TxtW8TC
        '
        Me.TxtW8TC.CausesValidation = False
        Me.TxtW8TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW8TC.ReadOnly = True
        Me.TxtW8TC.Location = New System.Drawing.Point(160, 288)
        Me.TxtW8TC.Name = "TxtW8TC"
        Me.TxtW8TC.Size = New System.Drawing.Size(54, 15)
        Me.TxtW8TC.TabIndex = 11
        Me.TxtW8TC.TabStop = False
        Me.TxtW8TC.Text = ""
        Me.TxtW8TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.CausesValidation = False
        Me.Label16.Location = New System.Drawing.Point(124, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 15)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Conc"
        '
        'Label2
        '
        Me.Label2.CausesValidation = False
        Me.Label2.Location = New System.Drawing.Point(15, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 19)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Size"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.CausesValidation = False
        Me.Label3.Location = New System.Drawing.Point(15, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 19)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "LF"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.CausesValidation = False
        Me.Label4.Location = New System.Drawing.Point(15, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 19)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "# of Windows 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.CausesValidation = False
        Me.Label6.Location = New System.Drawing.Point(15, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 19)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "# of Windows 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.CausesValidation = False
        Me.Label7.Location = New System.Drawing.Point(15, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 19)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "# of Horiz Bars"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.CausesValidation = False
        Me.Label8.Location = New System.Drawing.Point(15, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 19)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Vert bar spacing"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.CausesValidation = False
        Me.Label9.Location = New System.Drawing.Point(15, 187)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 19)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Bar Size"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.CausesValidation = False
        Me.Button1.Location = New System.Drawing.Point(716, 324)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Close"
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet11.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
            ";User ID=Admin;Data Source=C:\Program Files\TelteNexDB\Concrete.mdb;Mode=Share Den" & _
            "y None;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry " & _
            "Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Datab" & _
            "ase Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Tra" & _
            "nsactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Create System Database=" & _
            "False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=Fa" & _
            "lse;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataWalls2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("W6BarSize", "W6BarSize"), New System.Data.Common.DataColumnMapping("W6Drain", "W6Drain"), New System.Data.Common.DataColumnMapping("W6HBar", "W6HBar"), New System.Data.Common.DataColumnMapping("W6Insul", "W6Insul"), New System.Data.Common.DataColumnMapping("W6Ledge", "W6Ledge"), New System.Data.Common.DataColumnMapping("W6LF", "W6LF"), New System.Data.Common.DataColumnMapping("W6Size", "W6Size"), New System.Data.Common.DataColumnMapping("W6Stack", "W6Stack"), New System.Data.Common.DataColumnMapping("W6TConc", "W6TConc"), New System.Data.Common.DataColumnMapping("W6VertSpace", "W6VertSpace"), New System.Data.Common.DataColumnMapping("W6Wind1", "W6Wind1"), New System.Data.Common.DataColumnMapping("W6Wind2", "W6Wind2"), New System.Data.Common.DataColumnMapping("W7BarSize", "W7BarSize"), New System.Data.Common.DataColumnMapping("W7Drain", "W7Drain"), New System.Data.Common.DataColumnMapping("W7HBar", "W7HBar"), New System.Data.Common.DataColumnMapping("W7Insul", "W7Insul"), New System.Data.Common.DataColumnMapping("W7Ledge", "W7Ledge"), New System.Data.Common.DataColumnMapping("W7LF", "W7LF"), New System.Data.Common.DataColumnMapping("W7Size", "W7Size"), New System.Data.Common.DataColumnMapping("W7Stack", "W7Stack"), New System.Data.Common.DataColumnMapping("W7TConc", "W7TConc"), New System.Data.Common.DataColumnMapping("W7VertSpace", "W7VertSpace"), New System.Data.Common.DataColumnMapping("W7Wind1", "W7Wind1"), New System.Data.Common.DataColumnMapping("W7Wind2", "W7Wind2"), New System.Data.Common.DataColumnMapping("W8BarSize", "W8BarSize"), New System.Data.Common.DataColumnMapping("W8Drain", "W8Drain"), New System.Data.Common.DataColumnMapping("W8HBar", "W8HBar"), New System.Data.Common.DataColumnMapping("W8Insul", "W8Insul"), New System.Data.Common.DataColumnMapping("W8Ledge", "W8Ledge"), New System.Data.Common.DataColumnMapping("W8LF", "W8LF"), New System.Data.Common.DataColumnMapping("W8Size", "W8Size"), New System.Data.Common.DataColumnMapping("W8Stack", "W8Stack"), New System.Data.Common.DataColumnMapping("W8TConc", "W8TConc"), New System.Data.Common.DataColumnMapping("W8VertSpace", "W8VertSpace"), New System.Data.Common.DataColumnMapping("W8Wind1", "W8Wind1"), New System.Data.Common.DataColumnMapping("W8Wind2", "W8Wind2")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT IdNumber, W6BarSize, W6Drain, W6HBar, W6Insul, W6Ledge, W6LF, W6Size, W6S" & _
            "tack, W6TConc, W6VertSpace, W6Wind1, W6Wind2, W7BarSize, W7Drain, W7HBar, W7Insu" & _
            "l, W7Ledge, W7LF, W7Size, W7Stack, W7TConc, W7VertSpace, W7Wind1, W7Wind2, W8Bar" & _
            "Size, W8Drain, W8HBar, W8Insul, W8Ledge, W8LF, W8Size, W8Stack, W8TConc, W8VertS" & _
            "pace, W8Wind1, W8Wind2 FROM DataWalls2 WHERE (IdNumber = ?)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO DataWalls2(IdNumber, W6BarSize, W6Drain, W6HBar, W6Insul, W6Ledge, W" & _
            "6LF, W6Size, W6Stack, W6TConc, W6VertSpace, W6Wind1, W6Wind2, W7BarSize, W7Drain" & _
            ", W7HBar, W7Insul, W7Ledge, W7LF, W7Size, W7Stack, W7TConc, W7VertSpace, W7Wind1" & _
            ", W7Wind2, W8BarSize, W8Drain, W8HBar, W8Insul, W8Ledge, W8LF, W8Size, W8Stack, " & _
            "W8TConc, W8VertSpace, W8Wind1, W8Wind2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W6BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W6HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W6LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W6TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W6VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W7BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W7HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W7LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W7TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W7VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W8BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W8HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W8LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W8TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W8VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind2"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE DataWalls2 SET IdNumber = ?, W6BarSize = ?, W6Drain = ?, W6HBar = ?, W6In" & _
            "sul = ?, W6Ledge = ?, W6LF = ?, W6Size = ?, W6Stack = ?, W6TConc = ?, W6VertSpac" & _
            "e = ?, W6Wind1 = ?, W6Wind2 = ?, W7BarSize = ?, W7Drain = ?, W7HBar = ?, W7Insul" & _
            " = ?, W7Ledge = ?, W7LF = ?, W7Size = ?, W7Stack = ?, W7TConc = ?, W7VertSpace =" & _
            " ?, W7Wind1 = ?, W7Wind2 = ?, W8BarSize = ?, W8Drain = ?, W8HBar = ?, W8Insul = " & _
            "?, W8Ledge = ?, W8LF = ?, W8Size = ?, W8Stack = ?, W8TConc = ?, W8VertSpace = ?," & _
            " W8Wind1 = ?, W8Wind2 = ? WHERE (IdNumber = ?) AND (W6BarSize = ? OR ? IS NULL A" & _
            "ND W6BarSize IS NULL) AND (W6Drain = ?) AND (W6HBar = ? OR ? IS NULL AND W6HBar " & _
            "IS NULL) AND (W6Insul = ?) AND (W6Ledge = ?) AND (W6LF = ? OR ? IS NULL AND W6LF" & _
            " IS NULL) AND (W6Size = ? OR ? IS NULL AND W6Size IS NULL) AND (W6Stack = ?) AND" & _
            " (W6TConc = ? OR ? IS NULL AND W6TConc IS NULL) AND (W6VertSpace = ? OR ? IS NUL" & _
            "L AND W6VertSpace IS NULL) AND (W6Wind1 = ? OR ? IS NULL AND W6Wind1 IS NULL) AN" & _
            "D (W6Wind2 = ? OR ? IS NULL AND W6Wind2 IS NULL) AND (W7BarSize = ? OR ? IS NULL" & _
            " AND W7BarSize IS NULL) AND (W7Drain = ?) AND (W7HBar = ? OR ? IS NULL AND W7HBa" & _
            "r IS NULL) AND (W7Insul = ?) AND (W7Ledge = ?) AND (W7LF = ? OR ? IS NULL AND W7" & _
            "LF IS NULL) AND (W7Size = ? OR ? IS NULL AND W7Size IS NULL) AND (W7Stack = ?) A" & _
            "ND (W7TConc = ? OR ? IS NULL AND W7TConc IS NULL) AND (W7VertSpace = ? OR ? IS N" & _
            "ULL AND W7VertSpace IS NULL) AND (W7Wind1 = ? OR ? IS NULL AND W7Wind1 IS NULL) " & _
            "AND (W7Wind2 = ? OR ? IS NULL AND W7Wind2 IS NULL) AND (W8BarSize = ? OR ? IS NU" & _
            "LL AND W8BarSize IS NULL) AND (W8Drain = ?) AND (W8HBar = ? OR ? IS NULL AND W8H" & _
            "Bar IS NULL) AND (W8Insul = ?) AND (W8Ledge = ?) AND (W8LF = ? OR ? IS NULL AND " & _
            "W8LF IS NULL) AND (W8Size = ? OR ? IS NULL AND W8Size IS NULL) AND (W8Stack = ?)" & _
            " AND (W8TConc = ? OR ? IS NULL AND W8TConc IS NULL) AND (W8VertSpace = ? OR ? IS" & _
            " NULL AND W8VertSpace IS NULL) AND (W8Wind1 = ? OR ? IS NULL AND W8Wind1 IS NULL" & _
            ") AND (W8Wind2 = ? OR ? IS NULL AND W8Wind2 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W6BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W6HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W6LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W6TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W6VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W7BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W7HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W7LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W7TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W7VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W8BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W8HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W8LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W8TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W8VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM DataWalls2 WHERE (IdNumber = ?) AND (W6BarSize = ? OR ? IS NULL AND " & _
            "W6BarSize IS NULL) AND (W6Drain = ?) AND (W6HBar = ? OR ? IS NULL AND W6HBar IS " & _
            "NULL) AND (W6Insul = ?) AND (W6Ledge = ?) AND (W6LF = ? OR ? IS NULL AND W6LF IS" & _
            " NULL) AND (W6Size = ? OR ? IS NULL AND W6Size IS NULL) AND (W6Stack = ?) AND (W" & _
            "6TConc = ? OR ? IS NULL AND W6TConc IS NULL) AND (W6VertSpace = ? OR ? IS NULL A" & _
            "ND W6VertSpace IS NULL) AND (W6Wind1 = ? OR ? IS NULL AND W6Wind1 IS NULL) AND (" & _
            "W6Wind2 = ? OR ? IS NULL AND W6Wind2 IS NULL) AND (W7BarSize = ? OR ? IS NULL AN" & _
            "D W7BarSize IS NULL) AND (W7Drain = ?) AND (W7HBar = ? OR ? IS NULL AND W7HBar I" & _
            "S NULL) AND (W7Insul = ?) AND (W7Ledge = ?) AND (W7LF = ? OR ? IS NULL AND W7LF " & _
            "IS NULL) AND (W7Size = ? OR ? IS NULL AND W7Size IS NULL) AND (W7Stack = ?) AND " & _
            "(W7TConc = ? OR ? IS NULL AND W7TConc IS NULL) AND (W7VertSpace = ? OR ? IS NULL" & _
            " AND W7VertSpace IS NULL) AND (W7Wind1 = ? OR ? IS NULL AND W7Wind1 IS NULL) AND" & _
            " (W7Wind2 = ? OR ? IS NULL AND W7Wind2 IS NULL) AND (W8BarSize = ? OR ? IS NULL " & _
            "AND W8BarSize IS NULL) AND (W8Drain = ?) AND (W8HBar = ? OR ? IS NULL AND W8HBar" & _
            " IS NULL) AND (W8Insul = ?) AND (W8Ledge = ?) AND (W8LF = ? OR ? IS NULL AND W8L" & _
            "F IS NULL) AND (W8Size = ? OR ? IS NULL AND W8Size IS NULL) AND (W8Stack = ?) AN" & _
            "D (W8TConc = ? OR ? IS NULL AND W8TConc IS NULL) AND (W8VertSpace = ? OR ? IS NU" & _
            "LL AND W8VertSpace IS NULL) AND (W8Wind1 = ? OR ? IS NULL AND W8Wind1 IS NULL) A" & _
            "ND (W8Wind2 = ? OR ? IS NULL AND W8Wind2 IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataWalls2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("W6BarSize", "W6BarSize"), New System.Data.Common.DataColumnMapping("W6Drain", "W6Drain"), New System.Data.Common.DataColumnMapping("W6HBar", "W6HBar"), New System.Data.Common.DataColumnMapping("W6Insul", "W6Insul"), New System.Data.Common.DataColumnMapping("W6Ledge", "W6Ledge"), New System.Data.Common.DataColumnMapping("W6LF", "W6LF"), New System.Data.Common.DataColumnMapping("W6Size", "W6Size"), New System.Data.Common.DataColumnMapping("W6Stack", "W6Stack"), New System.Data.Common.DataColumnMapping("W6TConc", "W6TConc"), New System.Data.Common.DataColumnMapping("W6VertSpace", "W6VertSpace"), New System.Data.Common.DataColumnMapping("W6Wind1", "W6Wind1"), New System.Data.Common.DataColumnMapping("W6Wind2", "W6Wind2"), New System.Data.Common.DataColumnMapping("W7BarSize", "W7BarSize"), New System.Data.Common.DataColumnMapping("W7Drain", "W7Drain"), New System.Data.Common.DataColumnMapping("W7HBar", "W7HBar"), New System.Data.Common.DataColumnMapping("W7Insul", "W7Insul"), New System.Data.Common.DataColumnMapping("W7Ledge", "W7Ledge"), New System.Data.Common.DataColumnMapping("W7LF", "W7LF"), New System.Data.Common.DataColumnMapping("W7Size", "W7Size"), New System.Data.Common.DataColumnMapping("W7Stack", "W7Stack"), New System.Data.Common.DataColumnMapping("W7TConc", "W7TConc"), New System.Data.Common.DataColumnMapping("W7VertSpace", "W7VertSpace"), New System.Data.Common.DataColumnMapping("W7Wind1", "W7Wind1"), New System.Data.Common.DataColumnMapping("W7Wind2", "W7Wind2"), New System.Data.Common.DataColumnMapping("W8BarSize", "W8BarSize"), New System.Data.Common.DataColumnMapping("W8Drain", "W8Drain"), New System.Data.Common.DataColumnMapping("W8HBar", "W8HBar"), New System.Data.Common.DataColumnMapping("W8Insul", "W8Insul"), New System.Data.Common.DataColumnMapping("W8Ledge", "W8Ledge"), New System.Data.Common.DataColumnMapping("W8LF", "W8LF"), New System.Data.Common.DataColumnMapping("W8Size", "W8Size"), New System.Data.Common.DataColumnMapping("W8Stack", "W8Stack"), New System.Data.Common.DataColumnMapping("W8TConc", "W8TConc"), New System.Data.Common.DataColumnMapping("W8VertSpace", "W8VertSpace"), New System.Data.Common.DataColumnMapping("W8Wind1", "W8Wind1"), New System.Data.Common.DataColumnMapping("W8Wind2", "W8Wind2")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT IdNumber, W6BarSize, W6Drain, W6HBar, W6Insul, W6Ledge, W6LF, W6Size, W6S" & _
            "tack, W6TConc, W6VertSpace, W6Wind1, W6Wind2, W7BarSize, W7Drain, W7HBar, W7Insu" & _
            "l, W7Ledge, W7LF, W7Size, W7Stack, W7TConc, W7VertSpace, W7Wind1, W7Wind2, W8Bar" & _
            "Size, W8Drain, W8HBar, W8Insul, W8Ledge, W8LF, W8Size, W8Stack, W8TConc, W8VertS" & _
            "pace, W8Wind1, W8Wind2 FROM DataWalls2"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO DataWalls2(IdNumber, W6BarSize, W6Drain, W6HBar, W6Insul, W6Ledge, W" & _
            "6LF, W6Size, W6Stack, W6TConc, W6VertSpace, W6Wind1, W6Wind2, W7BarSize, W7Drain" & _
            ", W7HBar, W7Insul, W7Ledge, W7LF, W7Size, W7Stack, W7TConc, W7VertSpace, W7Wind1" & _
            ", W7Wind2, W8BarSize, W8Drain, W8HBar, W8Insul, W8Ledge, W8LF, W8Size, W8Stack, " & _
            "W8TConc, W8VertSpace, W8Wind1, W8Wind2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W6BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W6HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W6LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W6TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W6VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W7BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W7HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W7LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W7TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W7VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W8BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W8HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W8LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W8TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W8VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind2"))
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE DataWalls2 SET IdNumber = ?, W6BarSize = ?, W6Drain = ?, W6HBar = ?, W6In" & _
            "sul = ?, W6Ledge = ?, W6LF = ?, W6Size = ?, W6Stack = ?, W6TConc = ?, W6VertSpac" & _
            "e = ?, W6Wind1 = ?, W6Wind2 = ?, W7BarSize = ?, W7Drain = ?, W7HBar = ?, W7Insul" & _
            " = ?, W7Ledge = ?, W7LF = ?, W7Size = ?, W7Stack = ?, W7TConc = ?, W7VertSpace =" & _
            " ?, W7Wind1 = ?, W7Wind2 = ?, W8BarSize = ?, W8Drain = ?, W8HBar = ?, W8Insul = " & _
            "?, W8Ledge = ?, W8LF = ?, W8Size = ?, W8Stack = ?, W8TConc = ?, W8VertSpace = ?," & _
            " W8Wind1 = ?, W8Wind2 = ? WHERE (IdNumber = ?) AND (W6BarSize = ? OR ? IS NULL A" & _
            "ND W6BarSize IS NULL) AND (W6Drain = ?) AND (W6HBar = ? OR ? IS NULL AND W6HBar " & _
            "IS NULL) AND (W6Insul = ?) AND (W6Ledge = ?) AND (W6LF = ? OR ? IS NULL AND W6LF" & _
            " IS NULL) AND (W6Size = ? OR ? IS NULL AND W6Size IS NULL) AND (W6Stack = ?) AND" & _
            " (W6TConc = ? OR ? IS NULL AND W6TConc IS NULL) AND (W6VertSpace = ? OR ? IS NUL" & _
            "L AND W6VertSpace IS NULL) AND (W6Wind1 = ? OR ? IS NULL AND W6Wind1 IS NULL) AN" & _
            "D (W6Wind2 = ? OR ? IS NULL AND W6Wind2 IS NULL) AND (W7BarSize = ? OR ? IS NULL" & _
            " AND W7BarSize IS NULL) AND (W7Drain = ?) AND (W7HBar = ? OR ? IS NULL AND W7HBa" & _
            "r IS NULL) AND (W7Insul = ?) AND (W7Ledge = ?) AND (W7LF = ? OR ? IS NULL AND W7" & _
            "LF IS NULL) AND (W7Size = ? OR ? IS NULL AND W7Size IS NULL) AND (W7Stack = ?) A" & _
            "ND (W7TConc = ? OR ? IS NULL AND W7TConc IS NULL) AND (W7VertSpace = ? OR ? IS N" & _
            "ULL AND W7VertSpace IS NULL) AND (W7Wind1 = ? OR ? IS NULL AND W7Wind1 IS NULL) " & _
            "AND (W7Wind2 = ? OR ? IS NULL AND W7Wind2 IS NULL) AND (W8BarSize = ? OR ? IS NU" & _
            "LL AND W8BarSize IS NULL) AND (W8Drain = ?) AND (W8HBar = ? OR ? IS NULL AND W8H" & _
            "Bar IS NULL) AND (W8Insul = ?) AND (W8Ledge = ?) AND (W8LF = ? OR ? IS NULL AND " & _
            "W8LF IS NULL) AND (W8Size = ? OR ? IS NULL AND W8Size IS NULL) AND (W8Stack = ?)" & _
            " AND (W8TConc = ? OR ? IS NULL AND W8TConc IS NULL) AND (W8VertSpace = ? OR ? IS" & _
            " NULL AND W8VertSpace IS NULL) AND (W8Wind1 = ? OR ? IS NULL AND W8Wind1 IS NULL" & _
            ") AND (W8Wind2 = ? OR ? IS NULL AND W8Wind2 IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W6BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W6HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W6LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W6Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W6TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W6VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W6Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W7BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W7HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W7LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W7Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W7TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W7VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W7Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W8BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W8HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W8LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W8Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W8TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W8VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W8Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM DataWalls2 WHERE (IdNumber = ?) AND (W6BarSize = ? OR ? IS NULL AND " & _
            "W6BarSize IS NULL) AND (W6Drain = ?) AND (W6HBar = ? OR ? IS NULL AND W6HBar IS " & _
            "NULL) AND (W6Insul = ?) AND (W6Ledge = ?) AND (W6LF = ? OR ? IS NULL AND W6LF IS" & _
            " NULL) AND (W6Size = ? OR ? IS NULL AND W6Size IS NULL) AND (W6Stack = ?) AND (W" & _
            "6TConc = ? OR ? IS NULL AND W6TConc IS NULL) AND (W6VertSpace = ? OR ? IS NULL A" & _
            "ND W6VertSpace IS NULL) AND (W6Wind1 = ? OR ? IS NULL AND W6Wind1 IS NULL) AND (" & _
            "W6Wind2 = ? OR ? IS NULL AND W6Wind2 IS NULL) AND (W7BarSize = ? OR ? IS NULL AN" & _
            "D W7BarSize IS NULL) AND (W7Drain = ?) AND (W7HBar = ? OR ? IS NULL AND W7HBar I" & _
            "S NULL) AND (W7Insul = ?) AND (W7Ledge = ?) AND (W7LF = ? OR ? IS NULL AND W7LF " & _
            "IS NULL) AND (W7Size = ? OR ? IS NULL AND W7Size IS NULL) AND (W7Stack = ?) AND " & _
            "(W7TConc = ? OR ? IS NULL AND W7TConc IS NULL) AND (W7VertSpace = ? OR ? IS NULL" & _
            " AND W7VertSpace IS NULL) AND (W7Wind1 = ? OR ? IS NULL AND W7Wind1 IS NULL) AND" & _
            " (W7Wind2 = ? OR ? IS NULL AND W7Wind2 IS NULL) AND (W8BarSize = ? OR ? IS NULL " & _
            "AND W8BarSize IS NULL) AND (W8Drain = ?) AND (W8HBar = ? OR ? IS NULL AND W8HBar" & _
            " IS NULL) AND (W8Insul = ?) AND (W8Ledge = ?) AND (W8LF = ? OR ? IS NULL AND W8L" & _
            "F IS NULL) AND (W8Size = ? OR ? IS NULL AND W8Size IS NULL) AND (W8Stack = ?) AN" & _
            "D (W8TConc = ? OR ? IS NULL AND W8TConc IS NULL) AND (W8VertSpace = ? OR ? IS NU" & _
            "LL AND W8VertSpace IS NULL) AND (W8Wind1 = ? OR ? IS NULL AND W8Wind1 IS NULL) A" & _
            "ND (W8Wind2 = ? OR ? IS NULL AND W8Wind2 IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W6Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W6Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W7Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W7Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W8Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W8Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.CboW6Size.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6Size"))
        Me.TxtW6Lf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6LF"))
        Me.TxtW6Wind.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6Wind1"))
        Me.TxtW6Wind2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6Wind2"))
        Me.TxtW6HBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6HBar"))
        Me.CboW6VBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6VertSpace"))
        Me.CboW6BarSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6BarSize"))
        Me.CbW6Stack.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W6Stack", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CbW6Shoe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W6Ledge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW6Foam.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W6Insul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW6Drain.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W6Drain", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TxtW6TC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W6TConc"))
        Me.CboW7Size.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7Size"))
        Me.TxtW7Lf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7LF"))
        Me.TxtW7Wind.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7Wind1"))
        Me.TxtW7Wind2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7Wind2"))
        Me.TxtW7HBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7HBar"))
        Me.CboW7VBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7VertSpace"))
        Me.CboW7BarSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7BarSize"))
        Me.CbW7Stack.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W7Stack", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CbW7Shoe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W7Ledge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW7Foam.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W7Insul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW7Drain.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W7Drain", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TxtW7TC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W7TConc"))
        Me.CboW8Size.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8Size"))
        Me.TxtW8Lf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8LF"))
        Me.TxtW8Wind.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8Wind1"))
        Me.TxtW8Wind2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8Wind2"))
        Me.TxtW8HBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8HBar"))
        Me.CboW8VBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8VertSpace"))
        Me.CboW8BarSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8BarSize"))
        Me.CBW8Stack.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W8Stack", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW8Shoe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W8Ledge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW8Foam.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W8Insul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CBW8Drain.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "Datawalls2.W8Drain", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TxtW8TC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Datawalls2.W8TConc"))
        '
        'walls2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(816, 360)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Label2, Me.Label3, Me.Label4, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1})
        Me.Name = "walls2"
        Me.Text = "Walls 6-8"
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
