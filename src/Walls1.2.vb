Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class Walls1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Drain", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Insul", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Ledge", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Stack", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra4", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra5", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra6", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Wall2FTInsul", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Wall2FTInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Wall4FTInsul", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Wall4FTInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallActualSize", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallActualSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallBarAddlCost", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallBarAddlCost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallCalcium", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallCalcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallHighStrength", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallHighStrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallHotWater", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallHotWater", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallPumpTruck", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallPumpTruck", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal3Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal3Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal3Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal3Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal4Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal4Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal4Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal4Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal5Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal5Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal5Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal5Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal6Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal6Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal6Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal6Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalConcrete", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalConcrete", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalConcrete1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalConcrete", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalDrain", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalDrain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalDrain1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalDrain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalInsul", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalInsul1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalLedge", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalLedge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalLedge1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalLedge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WindowsAddlCost", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WindowsAddlCost", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=C:\Progr" & _
        "am Files\TelteNexDB\Concrete.mdb;Mode=Share Deny None;Extended Properties="""";Jet OL" & _
        "EDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Password=""" & _
        """;Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Global Part" & _
        "ial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database Passwo" & _
        "rd="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=False;Jet" & _
        " OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Replica Repai" & _
        "r=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO DataWall(IdNumber, ToolTip, W1BarSize, W1Drain, W1HBar, W1Insul, W1Le" & _
        "dge, W1LF, W1Size, W1Stack, W1TConc, W1VertSpace, W1Wind1, W1Wind2, W2BarSize, W2" & _
        "Drain, W2HBar, W2Insul, W2Ledge, W2LF, W2Size, W2Stack, W2TConc, W2VertSpace, W2W" & _
        "ind1, W2Wind2, W3BarSize, W3Drain, W3HBar, W3Insul, W3Ledge, W3LF, W3Size, W3Stac" & _
        "k, W3TConc, W3VertSpace, W3Wind1, W3Wind2, W4BarSize, W4Drain, W4HBar, W4Insul, W" & _
        "4Ledge, W4LF, W4Size, W4Stack, W4TConc, W4VertSpace, W4Wind1, W4Wind2, W5BarSize," & _
        " W5Drain, W5HBar, W5Insul, W5Ledge, W5LF, W5Size, W5Stack, W5TConc, W5VertSpace, " & _
        "W5Wind1, W5Wind2, Wall2FTInsul, Wall4FTInsul, WallActualSize, WallBarAddlCost, Wa" & _
        "llCalcium, WallHighStrength, WallHotWater, WallPumpTruck, WallTotal3Bar, WallTota" & _
        "l4Bar, WallTotal5Bar, WallTotal6Bar, WallTotalConcrete, WallTotalDrain, WallTotal" & _
        "Insul, WallTotalLedge, WallTotalWindow1, WallTotalWindow2, WExtra1, WExtra2, WExt" & _
        "ra3, WExtra4, WExtra5, WExtra6, WindowsAddlCost) VALUES (?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ToolTip", System.Data.OleDb.OleDbType.Boolean, 2, "ToolTip"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W1BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W1Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W1HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W1Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W1Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W1LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W1Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W1TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W1VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W2BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W2Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W2HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W2Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W2Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W2LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W2Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W2TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W2VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W3BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W3Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W3HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W3Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W3Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W3LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W3Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W3TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W3VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W4BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W4Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W4HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W4Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W4Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W4LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W4Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W4TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W4VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W5BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W5Drain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W5HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W5Insul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W5Ledge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W5LF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Size"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W5Stack"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W5TConc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W5VertSpace"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall2FTInsul", System.Data.OleDb.OleDbType.Boolean, 2, "Wall2FTInsul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall4FTInsul", System.Data.OleDb.OleDbType.Boolean, 2, "Wall4FTInsul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallActualSize", System.Data.OleDb.OleDbType.Boolean, 2, "WallActualSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallBarAddlCost", System.Data.OleDb.OleDbType.Boolean, 2, "WallBarAddlCost"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallCalcium", System.Data.OleDb.OleDbType.Boolean, 2, "WallCalcium"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHighStrength", System.Data.OleDb.OleDbType.Boolean, 2, "WallHighStrength"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHotWater", System.Data.OleDb.OleDbType.Boolean, 2, "WallHotWater"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallPumpTruck", System.Data.OleDb.OleDbType.Boolean, 2, "WallPumpTruck"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal3Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal3Bar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal4Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal4Bar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal5Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal5Bar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal6Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal6Bar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalConcrete", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalConcrete"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalDrain", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalDrain"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalInsul", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalInsul"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalLedge", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalLedge"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow1", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow2", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra1", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra2", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra3", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra4", System.Data.OleDb.OleDbType.Boolean, 2, "WExtra4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra5", System.Data.OleDb.OleDbType.Boolean, 2, "WExtra5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra6", System.Data.OleDb.OleDbType.Boolean, 2, "WExtra6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WindowsAddlCost", System.Data.OleDb.OleDbType.Boolean, 2, "WindowsAddlCost"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT IdNumber, ToolTip, W1BarSize, W1Drain, W1HBar, W1Insul, W1Ledge, W1LF, W1S" & _
        "ize, W1Stack, W1TConc, W1VertSpace, W1Wind1, W1Wind2, W2BarSize, W2Drain, W2HBar," & _
        " W2Insul, W2Ledge, W2LF, W2Size, W2Stack, W2TConc, W2VertSpace, W2Wind1, W2Wind2," & _
        " W3BarSize, W3Drain, W3HBar, W3Insul, W3Ledge, W3LF, W3Size, W3Stack, W3TConc, W3" & _
        "VertSpace, W3Wind1, W3Wind2, W4BarSize, W4Drain, W4HBar, W4Insul, W4Ledge, W4LF, " & _
        "W4Size, W4Stack, W4TConc, W4VertSpace, W4Wind1, W4Wind2, W5BarSize, W5Drain, W5HB" & _
        "ar, W5Insul, W5Ledge, W5LF, W5Size, W5Stack, W5TConc, W5VertSpace, W5Wind1, W5Win" & _
        "d2, Wall2FTInsul, Wall4FTInsul, WallActualSize, WallBarAddlCost, WallCalcium, Wall" & _
        "HighStrength, WallHotWater, WallPumpTruck, WallTotal3Bar, WallTotal4Bar, WallTotal" & _
        "5Bar, WallTotal6Bar, WallTotalConcrete, WallTotalDrain, WallTotalInsul, WallTotalL" & _
        "edge, WallTotalWindow1, WallTotalWindow2, WExtra1, WExtra2, WExtra3, WExtra4, WExt" & _
        "ra5, WExtra6, WindowsAddlCost FROM DataWall WHERE (IdNumber = ?)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE DataWall SET IdNumber = ?, ToolTip = ?, W1BarSize = ?, W1Drain = ?, W1HBar " & _
        "= ?, W1Insul = ?, W1Ledge = ?, W1LF = ?, W1Size = ?, W1Stack = ?, W1TConc = ?, W1V" & _
        "ertSpace = ?, W1Wind1 = ?, W1Wind2 = ?, W2BarSize = ?, W2Drain = ?, W2HBar = ?, W2" & _
        "Insul = ?, W2Ledge = ?, W2LF = ?, W2Size = ?, W2Stack = ?, W2TConc = ?, W2VertSpac" & _
        "e = ?, W2Wind1 = ?, W2Wind2 = ?, W3BarSize = ?, W3Drain = ?, W3HBar = ?, W3Insul =" & _
        " ?, W3Ledge = ?, W3LF = ?, W3Size = ?, W3Stack = ?, W3TConc = ?, W3VertSpace = ?, " & _
        "W3Wind1 = ?, W3Wind2 = ?, W4BarSize = ?, W4Drain = ?, W4HBar = ?, W4Insul = ?, W4L" & _
        "edge = ?, W4LF = ?, W4Size = ?, W4Stack = ?, W4TConc = ?, W4VertSpace = ?, W4Wind1" & _
        " = ?, W4Wind2 = ?, W5BarSize = ?, W5Drain = ?, W5HBar = ?, W5Insul = ?, W5Ledge = " & _
        "?, W5LF = ?, W5Size = ?, W5Stack = ?, W5TConc = ?, W5VertSpace = ?, W5Wind1 = ?, W" & _
        "5Wind2 = ?, Wall2FTInsul = ?, Wall4FTInsul = ?, WallActualSize = ?, WallBarAddlCos" & _
        "t = ?, WallCalcium = ?, WallHighStrength = ?, WallHotWater = ?, WallPumpTruck = ?," & _
        " WallTotal3Bar = ?, WallTotal4Bar = ?, WallTotal5Bar = ?, WallTotal6Bar = ?, WallT" & _
        "otalConcrete = ?, WallTotalDrain = ?, WallTotalInsul = ?, WallTotalLedge = ?, Wall" & _
        "TotalWindow1 = ?, WallTotalWindow2 = ?, WExtra1 = ?, WExtra2 = ?, WExtra3 = ?, WEx" & _
        "tra4 = ?, WExtra5 = ?, WExtra6 = ?, WindowsAddlCost = ? WHERE (IdNumber = ?) AND " & _
        "(ToolTip = ?) AND (W1BarSize = ? OR ? IS NULL AND W1BarSize IS NULL) AND (W1Drain" & _
        " = ?) AND (W1HBar = ? OR ? IS NULL AND W1HBar IS NULL) AND (W1Insul = ?) AND (W1LF" & _
        " = ? OR ? IS NULL AND W1LF IS NULL) AND (W1Ledge = ?) AND (W1Size = ? OR ? IS NUL" & _
        "L AND W1Size IS NULL) AND (W1Stack = ?) AND (W1TConc = ? OR ? IS NULL AND W1TConc" & _
        " IS NULL) AND (W1VertSpace = ? OR ? IS NULL AND W1VertSpace IS NULL) AND (W1Wind1 " & _
        "= ? OR ? IS NULL AND W1Wind1 IS NULL) AND (W1Wind2 = ? OR ? IS NULL AND W1Wind2 I" & _
        "S NULL) AND (W2BarSize = ? OR ? IS NULL AND W2BarSize IS NULL) AND (W2Drain = ?) A" & _
        "ND (W2HBar = ? OR ? IS NULL AND W2HBar IS NULL) AND (W2Insul = ?) AND (W2LF = ? OR" & _
        " ? IS NULL AND W2LF IS NULL) AND (W2Ledge = ?) AND (W2Size = ? OR ? IS NULL AND W2" & _
        "Size IS NULL) AND (W2Stack = ?) AND (W2TConc = ? OR ? IS NULL AND W2TConc IS NULL)" & _
        " AND (W2VertSpace = ? OR ? IS NULL AND W2VertSpace IS NULL) AND (W2Wind1 = ? OR ? " & _
        "IS NULL AND W2Wind1 IS NULL) AND (W2Wind2 = ? OR ? IS NULL AND W2Wind2 IS NULL) AN" & _
        "D (W3BarSize = ? OR ? IS NULL AND W3BarSize IS NULL) AND (W3Drain = ?) AND (W3HBar" & _
        " = ? OR ? IS NULL AND W3HBar IS NULL) AND (W3Insul = ?) AND (W3LF = ? OR ? IS NULL" & _
        " AND W3LF IS NULL) AND (W3Ledge = ?) AND (W3Size = ? OR ? IS NULL AND W3Size IS NU" & _
        "LL) AND (W3Stack = ?) AND (W3TConc = ? OR ? IS NULL AND W3TConc IS NULL) AND (W3Ve" & _
        "rtSpace = ? OR ? IS NULL AND W3VertSpace IS NULL) AND (W3Wind1 = ? OR ? IS NULL AN" & _
        "D W3Wind1 IS NULL) AND (W3Wind2 = ? OR ? IS NULL AND W3Wind2 IS NULL) AND (W4BarSi" & _
        "ze = ? OR ? IS NULL AND W4BarSize IS NULL) AND (W4Drain = ?) AND (W4HBar = ? OR ? " & _
        "IS NULL AND W4HBar IS NULL) AND (W4Insul = ?) AND (W4LF = ? OR ? IS NULL AND W4LF " & _
        "IS NULL) AND (W4Ledge = ?) AND (W4Size = ? OR ? IS NULL AND W4Size IS NULL) AND (W" & _
        "4Stack = ?) AND (W4TConc = ? OR ? IS NULL AND W4TConc IS NULL) AND (W4VertSpace = " & _
        "? OR ? IS NULL AND W4VertSpace IS NULL) AND (W4Wind1 = ? OR ? IS NULL AND W4Wind1 " & _
        "IS NULL) AND (W4Wind2 = ? OR ? IS NULL AND W4Wind2 IS NULL) AND (W5BarSize = ? OR " & _
        "? IS NULL AND W5BarSize IS NULL) AND (W5Drain = ?) AND (W5HBar = ? OR ? IS NULL AN" & _
        "D W5HBar IS NULL) AND (W5Insul = ?) AND (W5LF = ? OR ? IS NULL AND W5LF IS NULL) A" & _
        "ND (W5Ledge = ?) AND (W5Size = ? OR ? IS NULL AND W5Size IS NULL) AND (W5Stack = ?" & _
        ") AND (W5TConc = ? OR ? IS NULL AND W5TConc IS NULL) AND (W5VertSpace = ? OR ? IS " & _
        "NULL AND W5VertSpace IS NULL) AND (W5Wind1 = ? OR ? IS NULL AND W5Wind1 IS NULL) A" & _
        "ND (W5Wind2 = ? OR ? IS NULL AND W5Wind2 IS NULL) AND (WExtra1 = ? OR ? IS NULL AN" & _
        "D WExtra1 IS NULL) AND (WExtra2 = ? OR ? IS NULL AND WExtra2 IS NULL) AND (WExtra3" & _
        " = ? OR ? IS NULL AND WExtra3 IS NULL) AND (WExtra4 = ?) AND (WExtra5 = ?) AND (WE" & _
        "xtra6 = ?) AND (Wall2FTInsul = ?) AND (Wall4FTInsul = ?) AND (WallActualSize = ?) " & _
        "AND (WallBarAddlCost = ?) AND (WallCalcium = ?) AND (WallHighStrength = ?) AND (Wa" & _
        "llHotWater = ?) AND (WallPumpTruck = ?) AND (WallTotal3Bar = ? OR ? IS NULL AND Wa" & _
        "llTotal3Bar IS NULL) AND (WallTotal4Bar = ? OR ? IS NULL AND WallTotal4Bar IS NULL" & _
        ") AND (WallTotal5Bar = ? OR ? IS NULL AND WallTotal5Bar IS NULL) AND (WallTotal6Ba" & _
        "r = ? OR ? IS NULL AND WallTotal6Bar IS NULL) AND (WallTotalConcrete = ? OR ? IS NU" & _
        "LL AND WallTotalConcrete IS NULL) AND (WallTotalDrain = ? OR ? IS NULL AND WallTot" & _
        "alDrain IS NULL) AND (WallTotalInsul = ? OR ? IS NULL AND WallTotalInsul IS NULL) " & _
        "AND (WallTotalLedge = ? OR ? IS NULL AND WallTotalLedge IS NULL) AND (WallTotalWin" & _
        "dow1 = ? OR ? IS NULL AND WallTotalWindow1 IS NULL) AND (WallTotalWindow2 = ? OR ?" & _
        " IS NULL AND WallTotalWindow2 IS NULL) AND (WindowsAddlCost = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ToolTip", System.Data.OleDb.OleDbType.Boolean, 2, "ToolTip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W1BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W1Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W1HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W1Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W1Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W1LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W1Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W1TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W1VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W2BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W2Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W2HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W2Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W2Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W2LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W2Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W2TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W2VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W3BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W3Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W3HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W3Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W3Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W3LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W3Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W3TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W3VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W4BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W4Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W4HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W4Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W4Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W4LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W4Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W4TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W4VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W5BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Drain", System.Data.OleDb.OleDbType.Boolean, 2, "W5Drain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W5HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Insul", System.Data.OleDb.OleDbType.Boolean, 2, "W5Insul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Ledge", System.Data.OleDb.OleDbType.Boolean, 2, "W5Ledge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W5LF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Size"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Stack", System.Data.OleDb.OleDbType.Boolean, 2, "W5Stack"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W5TConc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W5VertSpace"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall2FTInsul", System.Data.OleDb.OleDbType.Boolean, 2, "Wall2FTInsul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall4FTInsul", System.Data.OleDb.OleDbType.Boolean, 2, "Wall4FTInsul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallActualSize", System.Data.OleDb.OleDbType.Boolean, 2, "WallActualSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallBarAddlCost", System.Data.OleDb.OleDbType.Boolean, 2, "WallBarAddlCost"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallCalcium", System.Data.OleDb.OleDbType.Boolean, 2, "WallCalcium"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHighStrength", System.Data.OleDb.OleDbType.Boolean, 2, "WallHighStrength"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHotWater", System.Data.OleDb.OleDbType.Boolean, 2, "WallHotWater"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallPumpTruck", System.Data.OleDb.OleDbType.Boolean, 2, "WallPumpTruck"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal3Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal3Bar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal4Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal4Bar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal5Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal5Bar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal6Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal6Bar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalConcrete", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalConcrete"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalDrain", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalDrain"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalInsul", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalInsul"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalLedge", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalLedge"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow1", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow2", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra1", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra2", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra3", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra4", System.Data.OleDb.OleDbType.Boolean, 2, "WExtra4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra5", System.Data.OleDb.OleDbType.Boolean, 2, "WExtra5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra6", System.Data.OleDb.OleDbType.Boolean, 2, "WExtra6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WindowsAddlCost", System.Data.OleDb.OleDbType.Boolean, 2, "WindowsAddlCost"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ToolTip", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ToolTip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Drain", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Insul", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Ledge", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Stack", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W1Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W1Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W2Drain", System.Data.OleDb.OleDbType.Boolean, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W2Drain", System.Data.DataRowVersion.Original, Nothing))

    End Sub

#End Region

End Class
