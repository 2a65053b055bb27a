Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class Walls1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'CboW1BarSize
        '
        Me.CboW1BarSize.Size = New System.Drawing.Size(81, 24)
        Me.CboW1BarSize.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CboW1BarSize, "Select the Bar size.")
        '
        'CboW2BarSize
        '
        Me.CboW2BarSize.CausesValidation = False
        Me.CboW2BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW2BarSize.Location = New System.Drawing.Point(134, 184)
        Me.CboW2BarSize.Name = "CboW2BarSize"
        Me.CboW2BarSize.Size = New System.Drawing.Size(81, 24)
        Me.CboW2BarSize.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.CboW2BarSize, "Select the Bar size.")
        '
        'CboW3BarSize
        '
        Me.CboW3BarSize.CausesValidation = False
        Me.CboW3BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW3BarSize.Location = New System.Drawing.Point(131, 191)
        Me.CboW3BarSize.Name = "CboW3BarSize"
        Me.CboW3BarSize.Size = New System.Drawing.Size(80, 24)
        Me.CboW3BarSize.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.CboW3BarSize, "Select the Bar size.")
        '
        'CboW4BarSize
        '
        Me.CboW4BarSize.CausesValidation = False
        Me.CboW4BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW4BarSize.Location = New System.Drawing.Point(131, 190)
        Me.CboW4BarSize.Name = "CboW4BarSize"
        Me.CboW4BarSize.Size = New System.Drawing.Size(80, 24)
        Me.CboW4BarSize.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.CboW4BarSize, "Select the Bar size.")
        '
        'CboW5BarSize
        '
        Me.CboW5BarSize.CausesValidation = False
        Me.CboW5BarSize.Items.AddRange(New Object() {"#3", "#4", "#5", "#6"})
        Me.CboW5BarSize.Location = New System.Drawing.Point(128, 184)
        Me.CboW5BarSize.Name = "CboW5BarSize"
        Me.CboW5BarSize.Size = New System.Drawing.Size(81, 24)
        Me.CboW5BarSize.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.CboW5BarSize, "Select the Bar size.")
        '
        'CbWallAddReBar
        '
        Me.CbWallAddReBar.CausesValidation = False
        Me.CbWallAddReBar.ForeColor = System.Drawing.Color.Black
        Me.CbWallAddReBar.Location = New System.Drawing.Point(464, 472)
        Me.CbWallAddReBar.Name = "CbWallAddReBar"
        Me.CbWallAddReBar.Size = New System.Drawing.Size(256, 24)
        Me.CbWallAddReBar.TabIndex = 42
        Me.CbWallAddReBar.Text = " Re-Bar as additional cost"
        Me.ToolTip1.SetToolTip(Me.CbWallAddReBar, "Add the price or Re-Bar to the total wall price.")
        '
        'CbWallCalcium
        '
        Me.CbWallCalcium.CausesValidation = False
        Me.CbWallCalcium.Location = New System.Drawing.Point(464, 544)
        Me.CbWallCalcium.Name = "CbWallCalcium"
        Me.CbWallCalcium.Size = New System.Drawing.Size(256, 24)
        Me.CbWallCalcium.TabIndex = 43
        Me.CbWallCalcium.Text = "Add for Calcium"
        Me.ToolTip1.SetToolTip(Me.CbWallCalcium, "Add the cost of calcium to the wall price.")
        '
        'CbWallPump
        '
        Me.CbWallPump.CausesValidation = False
        Me.CbWallPump.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.CbWallPump.Location = New System.Drawing.Point(464, 440)
        Me.CbWallPump.Name = "CbWallPump"
        Me.CbWallPump.Size = New System.Drawing.Size(256, 24)
        Me.CbWallPump.TabIndex = 41
        Me.CbWallPump.Text = "Add for Pump Truck. $$$"
        Me.ToolTip1.SetToolTip(Me.CbWallPump, "Add the coat of the Pump Truck to the Wall Price.")
        '
        'CbWallHW
        '
        Me.CbWallHW.CausesValidation = False
        Me.CbWallHW.Location = New System.Drawing.Point(464, 576)
        Me.CbWallHW.Name = "CbWallHW"
        Me.CbWallHW.Size = New System.Drawing.Size(256, 24)
        Me.CbWallHW.TabIndex = 44
        Me.CbWallHW.Text = "Add for Hot Water"
        Me.ToolTip1.SetToolTip(Me.CbWallHW, "Add the cost of Hot Water to the total wall price.")
        '
        'Txtwind2tot
        '
        Me.Txtwind2tot.CausesValidation = False
        Me.Txtwind2tot.Location = New System.Drawing.Point(15, 233)
        Me.Txtwind2tot.Name = "Txtwind2tot"
        Me.Txtwind2tot.ReadOnly = True
        Me.Txtwind2tot.Size = New System.Drawing.Size(62, 22)
        Me.Txtwind2tot.TabIndex = 16
        Me.Txtwind2tot.TabStop = False
        Me.Txtwind2tot.Text = ""
        Me.ToolTip1.SetToolTip(Me.Txtwind2tot, "Total number OF Windows, Style 2.")
        '
        'TxtW1Wind2
        '
        Me.TxtW1Wind2.CausesValidation = False
        Me.TxtW1Wind2.Location = New System.Drawing.Point(134, 107)
        Me.TxtW1Wind2.Name = "TxtW1Wind2"
        Me.TxtW1Wind2.Size = New System.Drawing.Size(58, 22)
        Me.TxtW1Wind2.TabIndex = 41
        Me.TxtW1Wind2.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW1Wind2, "Enter the number of windows size 2, in this wall section.")
        '
        'TxtW2Wind2
        '
        Me.TxtW2Wind2.CausesValidation = False
        Me.TxtW2Wind2.Location = New System.Drawing.Point(134, 105)
        Me.TxtW2Wind2.Name = "TxtW2Wind2"
        Me.TxtW2Wind2.Size = New System.Drawing.Size(58, 22)
        Me.TxtW2Wind2.TabIndex = 41
        Me.TxtW2Wind2.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW2Wind2, "Enter the number of windows size 2, in this wall section.")
        '
        'TxtW3Wind2
        '
        Me.TxtW3Wind2.CausesValidation = False
        Me.TxtW3Wind2.Location = New System.Drawing.Point(131, 109)
        Me.TxtW3Wind2.Name = "TxtW3Wind2"
        Me.TxtW3Wind2.Size = New System.Drawing.Size(57, 22)
        Me.TxtW3Wind2.TabIndex = 41
        Me.TxtW3Wind2.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW3Wind2, "Enter the number of windows size 2, in this wall section.")
        '
        'TxtW4Wind2
        '
        Me.TxtW4Wind2.CausesValidation = False
        Me.TxtW4Wind2.Location = New System.Drawing.Point(131, 107)
        Me.TxtW4Wind2.Name = "TxtW4Wind2"
        Me.TxtW4Wind2.Size = New System.Drawing.Size(57, 22)
        Me.TxtW4Wind2.TabIndex = 41
        Me.TxtW4Wind2.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW4Wind2, "Enter the number of windows size 2, in this wall section.")
        '
        'TxtW5Wind2
        '
        Me.TxtW5Wind2.CausesValidation = False
        Me.TxtW5Wind2.Location = New System.Drawing.Point(128, 105)
        Me.TxtW5Wind2.Name = "TxtW5Wind2"
        Me.TxtW5Wind2.Size = New System.Drawing.Size(58, 22)
        Me.TxtW5Wind2.TabIndex = 41
        Me.TxtW5Wind2.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtW5Wind2, "Enter the number of windows size 2, in this wall section.")
        '
        'CBW1Drain
        '
        Me.CBW1Drain.CausesValidation = False
        Me.CBW1Drain.Location = New System.Drawing.Point(8, 280)
        Me.CBW1Drain.Name = "CBW1Drain"
        Me.CBW1Drain.Size = New System.Drawing.Size(107, 19)
        Me.CBW1Drain.TabIndex = 44
        Me.CBW1Drain.Text = "Drain Tile"
        Me.ToolTip1.SetToolTip(Me.CBW1Drain, "Will this wall section have drain tile?")
        '
        'CBW1Insul
        '
        Me.CBW1Insul.CausesValidation = False
        Me.CBW1Insul.Location = New System.Drawing.Point(8, 241)
        Me.CBW1Insul.Name = "CBW1Insul"
        Me.CBW1Insul.Size = New System.Drawing.Size(184, 16)
        Me.CBW1Insul.TabIndex = 43
        Me.CBW1Insul.Text = "Underslab edge insulation"
        Me.ToolTip1.SetToolTip(Me.CBW1Insul, "Does this wall section have perimiter edge ridgid insulation?")
        '
        'CBW2Drain
        '
        Me.CBW2Drain.CausesValidation = False
        Me.CBW2Drain.Location = New System.Drawing.Point(15, 277)
        Me.CBW2Drain.Name = "CBW2Drain"
        Me.CBW2Drain.Size = New System.Drawing.Size(108, 19)
        Me.CBW2Drain.TabIndex = 44
        Me.CBW2Drain.Text = "Drain Tile"
        Me.ToolTip1.SetToolTip(Me.CBW2Drain, "Will this wall section have drain tile?")
        '
        'CbW2Insul
        '
        Me.CbW2Insul.CausesValidation = False
        Me.CbW2Insul.Location = New System.Drawing.Point(16, 234)
        Me.CbW2Insul.Name = "CbW2Insul"
        Me.CbW2Insul.Size = New System.Drawing.Size(185, 22)
        Me.CbW2Insul.TabIndex = 43
        Me.CbW2Insul.Text = "Underslab edge insulation"
        Me.ToolTip1.SetToolTip(Me.CbW2Insul, "Does this wall section have perimiter edge ridgid insulation?")
        '
        'CBW3Drain
        '
        Me.CBW3Drain.CausesValidation = False
        Me.CBW3Drain.Location = New System.Drawing.Point(16, 285)
        Me.CBW3Drain.Name = "CBW3Drain"
        Me.CBW3Drain.Size = New System.Drawing.Size(108, 18)
        Me.CBW3Drain.TabIndex = 44
        Me.CBW3Drain.Text = "Drain Tile"
        Me.ToolTip1.SetToolTip(Me.CBW3Drain, "Will this wall section have drain tile?")
        '
        'CbW3Insul
        '
        Me.CbW3Insul.CausesValidation = False
        Me.CbW3Insul.Location = New System.Drawing.Point(16, 242)
        Me.CbW3Insul.Name = "CbW3Insul"
        Me.CbW3Insul.Size = New System.Drawing.Size(184, 22)
        Me.CbW3Insul.TabIndex = 43
        Me.CbW3Insul.Text = "Underslab edge insulation"
        Me.ToolTip1.SetToolTip(Me.CbW3Insul, "Does this wall section have perimiter edge ridgid insulation?")
        '
        'CBW4Drain
        '
        Me.CBW4Drain.CausesValidation = False
        Me.CBW4Drain.Location = New System.Drawing.Point(16, 286)
        Me.CBW4Drain.Name = "CBW4Drain"
        Me.CBW4Drain.Size = New System.Drawing.Size(108, 18)
        Me.CBW4Drain.TabIndex = 44
        Me.CBW4Drain.Text = "Drain Tile"
        Me.ToolTip1.SetToolTip(Me.CBW4Drain, "Will this wall section have drain tile?")
        '
        'CBW4Insul
        '
        Me.CBW4Insul.CausesValidation = False
        Me.CBW4Insul.Location = New System.Drawing.Point(16, 242)
        Me.CBW4Insul.Name = "CBW4Insul"
        Me.CBW4Insul.Size = New System.Drawing.Size(200, 22)
        Me.CBW4Insul.TabIndex = 43
        Me.CBW4Insul.Text = "Underslab edge insulation"
        Me.ToolTip1.SetToolTip(Me.CBW4Insul, "Does this wall section have perimiter edge ridgid insulation?")
        '
        'CBW5Drain
        '
        Me.CBW5Drain.CausesValidation = False
        Me.CBW5Drain.Location = New System.Drawing.Point(12, 277)
        Me.CBW5Drain.Name = "CBW5Drain"
        Me.CBW5Drain.Size = New System.Drawing.Size(107, 19)
        Me.CBW5Drain.TabIndex = 44
        Me.CBW5Drain.Text = "Drain Tile"
        Me.ToolTip1.SetToolTip(Me.CBW5Drain, "Will this wall section have drain tile?")
        '
        'CBW5Insul
        '
        Me.CBW5Insul.CausesValidation = False
        Me.CBW5Insul.Location = New System.Drawing.Point(12, 233)
        Me.CBW5Insul.Name = "CBW5Insul"
        Me.CBW5Insul.Size = New System.Drawing.Size(199, 22)
        Me.CBW5Insul.TabIndex = 43
        Me.CBW5Insul.Text = "Underslab edge insulation"
        Me.ToolTip1.SetToolTip(Me.CBW5Insul, "Does this wall section have perimiter edge ridgid insulation?")
        '
        'TxtDrainTot
        '
        Me.TxtDrainTot.CausesValidation = False
        Me.TxtDrainTot.Location = New System.Drawing.Point(15, 333)
        Me.TxtDrainTot.Name = "TxtDrainTot"
        Me.TxtDrainTot.ReadOnly = True
        Me.TxtDrainTot.Size = New System.Drawing.Size(62, 22)
        Me.TxtDrainTot.TabIndex = 22
        Me.TxtDrainTot.TabStop = False
        Me.TxtDrainTot.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtDrainTot, "Total lineal feet of drain tile")
        '
        'TxtEdgeInsul
        '
        Me.TxtEdgeInsul.CausesValidation = False
        Me.TxtEdgeInsul.Location = New System.Drawing.Point(15, 300)
        Me.TxtEdgeInsul.Name = "TxtEdgeInsul"
        Me.TxtEdgeInsul.ReadOnly = True
        Me.TxtEdgeInsul.Size = New System.Drawing.Size(62, 22)
        Me.TxtEdgeInsul.TabIndex = 20
        Me.TxtEdgeInsul.TabStop = False
        Me.TxtEdgeInsul.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtEdgeInsul, "Total square footage of ridged insulation")
        '
        'Txttotledge
        '
        Me.Txttotledge.CausesValidation = False
        Me.Txttotledge.Location = New System.Drawing.Point(15, 267)
        Me.Txttotledge.Name = "Txttotledge"
        Me.Txttotledge.ReadOnly = True
        Me.Txttotledge.Size = New System.Drawing.Size(62, 22)
        Me.Txttotledge.TabIndex = 18
        Me.Txttotledge.TabStop = False
        Me.Txttotledge.Text = ""
        Me.ToolTip1.SetToolTip(Me.Txttotledge, "Total Ledge form in lineal feet.")
        '
        'CBWindAddl
        '
        Me.CBWindAddl.CausesValidation = False
        Me.CBWindAddl.Location = New System.Drawing.Point(464, 504)
        Me.CBWindAddl.Name = "CBWindAddl"
        Me.CBWindAddl.Size = New System.Drawing.Size(256, 24)
        Me.CBWindAddl.TabIndex = 71
        Me.CBWindAddl.Text = "Windows at additional charge."
        Me.ToolTip1.SetToolTip(Me.CBWindAddl, "Check this box if you want to calculate the windows as an additional charge.")
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet11.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataWall", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("W1Size", "W1Size"), New System.Data.Common.DataColumnMapping("W1LF", "W1LF"), New System.Data.Common.DataColumnMapping("W1Wind1", "W1Wind1"), New System.Data.Common.DataColumnMapping("W1Wind2", "W1Wind2"), New System.Data.Common.DataColumnMapping("W1HBar", "W1HBar"), New System.Data.Common.DataColumnMapping("W1VertSpace", "W1VertSpace"), New System.Data.Common.DataColumnMapping("W1BarSize", "W1BarSize"), New System.Data.Common.DataColumnMapping("W1Stack", "W1Stack"), New System.Data.Common.DataColumnMapping("W1Ledge", "W1Ledge"), New System.Data.Common.DataColumnMapping("W1Insul", "W1Insul"), New System.Data.Common.DataColumnMapping("W1Drain", "W1Drain"), New System.Data.Common.DataColumnMapping("W1TConc", "W1TConc"), New System.Data.Common.DataColumnMapping("W2Size", "W2Size"), New System.Data.Common.DataColumnMapping("W2LF", "W2LF"), New System.Data.Common.DataColumnMapping("W2Wind1", "W2Wind1"), New System.Data.Common.DataColumnMapping("W2Wind2", "W2Wind2"), New System.Data.Common.DataColumnMapping("W2HBar", "W2HBar"), New System.Data.Common.DataColumnMapping("W2VertSpace", "W2VertSpace"), New System.Data.Common.DataColumnMapping("W2BarSize", "W2BarSize"), New System.Data.Common.DataColumnMapping("W2Stack", "W2Stack"), New System.Data.Common.DataColumnMapping("W2Ledge", "W2Ledge"), New System.Data.Common.DataColumnMapping("W2Insul", "W2Insul"), New System.Data.Common.DataColumnMapping("W2Drain", "W2Drain"), New System.Data.Common.DataColumnMapping("W2TConc", "W2TConc"), New System.Data.Common.DataColumnMapping("W3Size", "W3Size"), New System.Data.Common.DataColumnMapping("W3LF", "W3LF"), New System.Data.Common.DataColumnMapping("W3Wind1", "W3Wind1"), New System.Data.Common.DataColumnMapping("W3Wind2", "W3Wind2"), New System.Data.Common.DataColumnMapping("W3HBar", "W3HBar"), New System.Data.Common.DataColumnMapping("W3VertSpace", "W3VertSpace"), New System.Data.Common.DataColumnMapping("W3BarSize", "W3BarSize"), New System.Data.Common.DataColumnMapping("W3Stack", "W3Stack"), New System.Data.Common.DataColumnMapping("W3Ledge", "W3Ledge"), New System.Data.Common.DataColumnMapping("W3Insul", "W3Insul"), New System.Data.Common.DataColumnMapping("W3Drain", "W3Drain"), New System.Data.Common.DataColumnMapping("W3TConc", "W3TConc"), New System.Data.Common.DataColumnMapping("W4Size", "W4Size"), New System.Data.Common.DataColumnMapping("W4LF", "W4LF"), New System.Data.Common.DataColumnMapping("W4Wind1", "W4Wind1"), New System.Data.Common.DataColumnMapping("W4Wind2", "W4Wind2"), New System.Data.Common.DataColumnMapping("W4HBar", "W4HBar"), New System.Data.Common.DataColumnMapping("W4VertSpace", "W4VertSpace"), New System.Data.Common.DataColumnMapping("W4BarSize", "W4BarSize"), New System.Data.Common.DataColumnMapping("W4Stack", "W4Stack"), New System.Data.Common.DataColumnMapping("W4Ledge", "W4Ledge"), New System.Data.Common.DataColumnMapping("W4Insul", "W4Insul"), New System.Data.Common.DataColumnMapping("W4Drain", "W4Drain"), New System.Data.Common.DataColumnMapping("W4TConc", "W4TConc"), New System.Data.Common.DataColumnMapping("W5Size", "W5Size"), New System.Data.Common.DataColumnMapping("W5LF", "W5LF"), New System.Data.Common.DataColumnMapping("W5Wind1", "W5Wind1"), New System.Data.Common.DataColumnMapping("W5Wind2", "W5Wind2"), New System.Data.Common.DataColumnMapping("W5HBar", "W5HBar"), New System.Data.Common.DataColumnMapping("W5VertSpace", "W5VertSpace"), New System.Data.Common.DataColumnMapping("W5BarSize", "W5BarSize"), New System.Data.Common.DataColumnMapping("W5Stack", "W5Stack"), New System.Data.Common.DataColumnMapping("W5Ledge", "W5Ledge"), New System.Data.Common.DataColumnMapping("W5Insul", "W5Insul"), New System.Data.Common.DataColumnMapping("W5Drain", "W5Drain"), New System.Data.Common.DataColumnMapping("W5TConc", "W5TConc"), New System.Data.Common.DataColumnMapping("WallTotalConcrete", "WallTotalConcrete"), New System.Data.Common.DataColumnMapping("WallTotal3Bar", "WallTotal3Bar"), New System.Data.Common.DataColumnMapping("WallTotal4Bar", "WallTotal4Bar"), New System.Data.Common.DataColumnMapping("WallTotal5Bar", "WallTotal5Bar"), New System.Data.Common.DataColumnMapping("WallTotal6Bar", "WallTotal6Bar"), New System.Data.Common.DataColumnMapping("WallTotalWindow1", "WallTotalWindow1"), New System.Data.Common.DataColumnMapping("WallTotalWindow2", "WallTotalWindow2"), New System.Data.Common.DataColumnMapping("WallTotalLedge", "WallTotalLedge"), New System.Data.Common.DataColumnMapping("WallTotalInsul", "WallTotalInsul"), New System.Data.Common.DataColumnMapping("WallTotalDrain", "WallTotalDrain"), New System.Data.Common.DataColumnMapping("Wall2FTInsul", "Wall2FTInsul"), New System.Data.Common.DataColumnMapping("Wall4FTInsul", "Wall4FTInsul"), New System.Data.Common.DataColumnMapping("WallActualSize", "WallActualSize"), New System.Data.Common.DataColumnMapping("WallPumpTruck", "WallPumpTruck"), New System.Data.Common.DataColumnMapping("WallBarAddlCost", "WallBarAddlCost"), New System.Data.Common.DataColumnMapping("WindowsAddlCost", "WindowsAddlCost"), New System.Data.Common.DataColumnMapping("WallCalcium", "WallCalcium"), New System.Data.Common.DataColumnMapping("WallHotWater", "WallHotWater"), New System.Data.Common.DataColumnMapping("WallHighStrength", "WallHighStrength"), New System.Data.Common.DataColumnMapping("ToolTip", "ToolTip"), New System.Data.Common.DataColumnMapping("WExtra1", "WExtra1"), New System.Data.Common.DataColumnMapping("WExtra2", "WExtra2"), New System.Data.Common.DataColumnMapping("WExtra3", "WExtra3"), New System.Data.Common.DataColumnMapping("WExtra4", "WExtra4"), New System.Data.Common.DataColumnMapping("WExtra5", "WExtra5"), New System.Data.Common.DataColumnMapping("WExtra6", "WExtra6")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM DataWall WHERE (IdNumber = ?) AND (ToolTip = ?) AND (W1BarSize = ? OR" & _
        " ? IS NULL AND W1BarSize IS NULL) AND (W1Drain = ?) AND (W1HBar = ? OR ? IS NULL" & _
        " AND W1HBar IS NULL) AND (W1Insul = ?) AND (W1LF = ? OR ? IS NULL AND W1LF IS NU" & _
        "LL) AND (W1Ledge = ?) AND (W1Size = ? OR ? IS NULL AND W1Size IS NULL) AND (W1S" & _
        "tack = ?) AND (W1TConc = ? OR ? IS NULL AND W1TConc IS NULL) AND (W1VertSpace = " & _
        "? OR ? IS NULL AND W1VertSpace IS NULL) AND (W1Wind1 = ? OR ? IS NULL AND W1Wind" & _
        "1 IS NULL) AND (W1Wind2 = ? OR ? IS NULL AND W1Wind2 IS NULL) AND (W2BarSize = ?" & _
        " OR ? IS NULL AND W2BarSize IS NULL) AND (W2Drain = ?) AND (W2HBar = ? OR ? IS N" & _
        "ULL AND W2HBar IS NULL) AND (W2Insul = ?) AND (W2LF = ? OR ? IS NULL AND W2LF IS" & _
        " NULL) AND (W2Ledge = ?) AND (W2Size = ? OR ? IS NULL AND W2Size IS NULL) AND (W" & _
        "2Stack = ?) AND (W2TConc = ? OR ? IS NULL AND W2TConc IS NULL) AND (W2VertSpace " & _
        "= ? OR ? IS NULL AND W2VertSpace IS NULL) AND (W2Wind1 = ? OR ? IS NULL AND W2Wi" & _
        "nd1 IS NULL) AND (W2Wind2 = ? OR ? IS NULL AND W2Wind2 IS NULL) AND (W3BarSize =" & _
        " ? OR ? IS NULL AND W3BarSize IS NULL) AND (W3Drain = ?) AND (W3HBar = ? OR ? IS" & _
        " NULL AND W3HBar IS NULL) AND (W3Insul = ?) AND (W3LF = ? OR ? IS NULL AND W3LF " & _
        "IS NULL) AND (W3Ledge = ?) AND (W3Size = ? OR ? IS NULL AND W3Size IS NULL) AND " & _
        "(W3Stack = ?) AND (W3TConc = ? OR ? IS NULL AND W3TConc IS NULL) AND (W3VertSpac" & _
        "e = ? OR ? IS NULL AND W3VertSpace IS NULL) AND (W3Wind1 = ? OR ? IS NULL AND W3" & _
        "Wind1 IS NULL) AND (W3Wind2 = ? OR ? IS NULL AND W3Wind2 IS NULL) AND (W4BarSize" & _
        " = ? OR ? IS NULL AND W4BarSize IS NULL) AND (W4Drain = ?) AND (W4HBar = ? OR ? " & _
        "IS NULL AND W4HBar IS NULL) AND (W4Insul = ?) AND (W4LF = ? OR ? IS NULL AND W4L" & _
        "F IS NULL) AND (W4Ledge = ?) AND (W4Size = ? OR ? IS NULL AND W4Size IS NULL) AN" & _
        "D (W4Stack = ?) AND (W4TConc = ? OR ? IS NULL AND W4TConc IS NULL) AND (W4VertSp" & _
        "ace = ? OR ? IS NULL AND W4VertSpace IS NULL) AND (W4Wind1 = ? OR ? IS NULL AND " & _
        "W4Wind1 IS NULL) AND (W4Wind2 = ? OR ? IS NULL AND W4Wind2 IS NULL) AND (W5BarSi" & _
        "ze = ? OR ? IS NULL AND W5BarSize IS NULL) AND (W5Drain = ?) AND (W5HBar = ? OR " & _
        "? IS NULL AND W5HBar IS NULL) AND (W5Insul = ?) AND (W5LF = ? OR ? IS NULL AND W" & _
        "5LF IS NULL) AND (W5Ledge = ?) AND (W5Size = ? OR ? IS NULL AND W5Size IS NULL) " & _
        "AND (W5Stack = ?) AND (W5TConc = ? OR ? IS NULL AND W5TConc IS NULL) AND (W5Vert" & _
        "Space = ? OR ? IS NULL AND W5VertSpace IS NULL) AND (W5Wind1 = ? OR ? IS NULL AN" & _
        "D W5Wind1 IS NULL) AND (W5Wind2 = ? OR ? IS NULL AND W5Wind2 IS NULL) AND (WExtr" & _
        "a1 = ? OR ? IS NULL AND WExtra1 IS NULL) AND (WExtra2 = ? OR ? IS NULL AND WExtr" & _
        "a2 IS NULL) AND (WExtra3 = ? OR ? IS NULL AND WExtra3 IS NULL) AND (WExtra4 = ?)" & _
        " AND (WExtra5 = ?) AND (WExtra6 = ?) AND (Wall2FTInsul = ?) AND (Wall4FTInsul = " & _
        "?) AND (WallActualSize = ?) AND (WallBarAddlCost = ?) AND (WallCalcium = ?) AND " & _
        "(WallHighStrength = ?) AND (WallHotWater = ?) AND (WallPumpTruck = ?) AND (WallT" & _
        "otal3Bar = ? OR ? IS NULL AND WallTotal3Bar IS NULL) AND (WallTotal4Bar = ? OR ?" & _
        " IS NULL AND WallTotal4Bar IS NULL) AND (WallTotal5Bar = ? OR ? IS NULL AND Wall" & _
        "Total5Bar IS NULL) AND (WallTotal6Bar = ? OR ? IS NULL AND WallTotal6Bar IS NULL" & _
        ") AND (WallTotalConcrete = ? OR ? IS NULL AND WallTotalConcrete IS NULL) AND (Wa" & _
        "llTotalDrain = ? OR ? IS NULL AND WallTotalDrain IS NULL) AND (WallTotalInsul = " & _
        "? OR ? IS NULL AND WallTotalInsul IS NULL) AND (WallTotalLedge = ? OR ? IS NULL " & _
        "AND WallTotalLedge IS NULL) AND (WallTotalWindow1 = ? OR ? IS NULL AND WallTotal" & _
        "Window1 IS NULL) AND (WallTotalWindow2 = ? OR ? IS NULL AND WallTotalWindow2 IS " & _
        "NULL) AND (WindowsAddlCost = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ToolTip", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ToolTip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1BarSize", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1BarSize1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1HBar", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1HBar1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1LF", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1LF1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Size", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Size1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1TConc", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1TConc1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1VertSpace", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1VertSpace1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind11", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind2", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind21", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2BarSize", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2BarSize1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2HBar", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2HBar1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2LF", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2LF1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Size", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Size1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2TConc", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2TConc1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2VertSpace", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2VertSpace1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Wind1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Wind11", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Wind2", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Wind21", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3BarSize", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3BarSize1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3HBar", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3HBar1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3LF", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3LF1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Size", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Size1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3TConc", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3TConc1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3VertSpace", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3VertSpace1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind11", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind2", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind21", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4BarSize", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4BarSize1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4HBar", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4HBar1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4LF", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4LF1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Size", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Size1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4TConc", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4TConc1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4VertSpace", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4VertSpace1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind1", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind11", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind2", System.Data.OleDb.OleDbType.[VarWChar], 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind2", System.Data.DataRowVersion.Original, Nothing))
    End Sub


#End Region

End Class
