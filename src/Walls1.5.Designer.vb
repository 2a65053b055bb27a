Partial Class Walls1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W3Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W3Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W4Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W4Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Drain", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Drain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Insul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Insul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5LF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5LF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5LF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Ledge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Size", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Size1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Size", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Stack", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Stack", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5TConc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5TConc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5TConc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5VertSpace1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5VertSpace", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_W5Wind21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "W5Wind2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra4", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra5", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WExtra6", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WExtra6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Wall2FTInsul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Wall2FTInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Wall4FTInsul", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Wall4FTInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallActualSize", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallActualSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallBarAddlCost", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallBarAddlCost", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallCalcium", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallCalcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallHighStrength", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallHighStrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallHotWater", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallHotWater", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallPumpTruck", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallPumpTruck", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal3Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal3Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal3Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal3Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal4Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal4Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal4Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal4Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal5Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal5Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal5Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal5Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal6Bar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal6Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotal6Bar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotal6Bar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalConcrete", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalConcrete", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalConcrete1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalConcrete", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalDrain", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalDrain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalDrain1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalDrain", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalInsul", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalInsul1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalInsul", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalLedge", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalLedge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalLedge1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalLedge", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WallTotalWindow21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallTotalWindow2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WindowsAddlCost", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WindowsAddlCost", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO DataWall(IdNumber, ToolTip, W1BarSize, W1Drain, W1HBar, W1Insul, W1L" & _
            "edge, W1LF, W1Size, W1Stack, W1TConc, W1VertSpace, W1Wind1, W1Wind2, W2BarSize, " & _
            "W2Drain, W2HBar, W2Insul, W2Ledge, W2LF, W2Size, W2Stack, W2TConc, W2VertSpace, " & _
            "W2Wind1, W2Wind2, W3BarSize, W3Drain, W3HBar, W3Insul, W3Ledge, W3LF, W3Size, W3" & _
            "Stack, W3TConc, W3VertSpace, W3Wind1, W3Wind2, W4BarSize, W4Drain, W4HBar, W4Ins" & _
            "ul, W4Ledge, W4LF, W4Size, W4Stack, W4TConc, W4VertSpace, W4Wind1, W4Wind2, W5Ba" & _
            "rSize, W5Drain, W5HBar, W5Insul, W5Ledge, W5LF, W5Size, W5Stack, W5TConc, W5Vert" & _
            "Space, W5Wind1, W5Wind2, Wall2FTInsul, Wall4FTInsul, WallActualSize, WallBarAddl" & _
            "Cost, WallCalcium, WallHighStrength, WallHotWater, WallPumpTruck, WallTotal3Bar," & _
            " WallTotal4Bar, WallTotal5Bar, WallTotal6Bar, WallTotalConcrete, WallTotalDrain," & _
            " WallTotalInsul, WallTotalLedge, WallTotalWindow1, WallTotalWindow2, WExtra1, WEx" & _
            "tra2, WExtra3, WExtra4, WExtra5, WExtra6, WindowsAddlCost) VALUES (?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ToolTip", System.Data.OleDb.OleDbType.[Boolean], 2, "ToolTip"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W1BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W1HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W1LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W1TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W1VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W2BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W2HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W2LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W2TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W2VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W3BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W3HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W3LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W3TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W3VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W4BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W4HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W4LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W4TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W4VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W5BarSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Drain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W5HBar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Insul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Ledge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W5LF"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Size"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Stack"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W5TConc"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W5VertSpace"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall2FTInsul", System.Data.OleDb.OleDbType.[Boolean], 2, "Wall2FTInsul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall4FTInsul", System.Data.OleDb.OleDbType.[Boolean], 2, "Wall4FTInsul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallActualSize", System.Data.OleDb.OleDbType.[Boolean], 2, "WallActualSize"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallBarAddlCost", System.Data.OleDb.OleDbType.[Boolean], 2, "WallBarAddlCost"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallCalcium", System.Data.OleDb.OleDbType.[Boolean], 2, "WallCalcium"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHighStrength", System.Data.OleDb.OleDbType.[Boolean], 2, "WallHighStrength"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHotWater", System.Data.OleDb.OleDbType.[Boolean], 2, "WallHotWater"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallPumpTruck", System.Data.OleDb.OleDbType.[Boolean], 2, "WallPumpTruck"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal3Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal3Bar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal4Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal4Bar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal5Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal5Bar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal6Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal6Bar"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalConcrete", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalConcrete"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalDrain", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalDrain"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalInsul", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalInsul"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalLedge", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalLedge"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow1", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow2", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra1", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra2", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra3", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra3"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra4", System.Data.OleDb.OleDbType.[Boolean], 2, "WExtra4"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra5", System.Data.OleDb.OleDbType.[Boolean], 2, "WExtra5"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra6", System.Data.OleDb.OleDbType.[Boolean], 2, "WExtra6"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WindowsAddlCost", System.Data.OleDb.OleDbType.[Boolean], 2, "WindowsAddlCost"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT IdNumber, ToolTip, W1BarSize, W1Drain, W1HBar, W1Insul, W1Ledge, W1LF, W1S" & _
            "ize, W1Stack, W1TConc, W1VertSpace, W1Wind1, W1Wind2, W2BarSize, W2Drain, W2HBar" & _
            ", W2Insul, W2Ledge, W2LF, W2Size, W2Stack, W2TConc, W2VertSpace, W2Wind1, W2Wind" & _
            "2, W3BarSize, W3Drain, W3HBar, W3Insul, W3Ledge, W3LF, W3Size, W3Stack, W3TConc," & _
            " W3VertSpace, W3Wind1, W3Wind2, W4BarSize, W4Drain, W4HBar, W4Insul, W4Ledge, W4" & _
            "LF, W4Size, W4Stack, W4TConc, W4VertSpace, W4Wind1, W4Wind2, W5BarSize, W5Drain," & _
            " W5HBar, W5Insul, W5Ledge, W5LF, W5Size, W5Stack, W5TConc, W5VertSpace, W5Wind1," & _
            " W5Wind2, Wall2FTInsul, Wall4FTInsul, WallActualSize, WallBarAddlCost, WallCalci" & _
            "um, WallHighStrength, WallHotWater, WallPumpTruck, WallTotal3Bar, WallTotal4Bar," & _
            " WallTotal5Bar, WallTotal6Bar, WallTotalConcrete, WallTotalDrain, WallTotalInsul," & _
            " WallTotalLedge, WallTotalWindow1, WallTotalWindow2, WExtra1, WExtra2, WExtra3, " & _
            "WExtra4, WExtra5, WExtra6, WindowsAddlCost FROM DataWall"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE DataWall SET IdNumber = ?, ToolTip = ?, W1BarSize = ?, W1Drain = ?, W1HBa" & _
            "r = ?, W1Insul = ?, W1Ledge = ?, W1LF = ?, W1Size = ?, W1Stack = ?, W1TConc = ?," & _
            " W1VertSpace = ?, W1Wind1 = ?, W1Wind2 = ?, W2BarSize = ?, W2Drain = ?, W2HBar =" & _
            " ?, W2Insul = ?, W2Ledge = ?, W2LF = ?, W2Size = ?, W2Stack = ?, W2TConc = ?, W2" & _
            "VertSpace = ?, W2Wind1 = ?, W2Wind2 = ?, W3BarSize = ?, W3Drain = ?, W3HBar = ?," & _
            " W3Insul = ?, W3Ledge = ?, W3LF = ?, W3Size = ?, W3Stack = ?, W3TConc = ?, W3Ver" & _
            "tSpace = ?, W3Wind1 = ?, W3Wind2 = ?, W4BarSize = ?, W4Drain = ?, W4HBar = ?, W4" & _
            "Insul = ?, W4Ledge = ?, W4LF = ?, W4Size = ?, W4Stack = ?, W4TConc = ?, W4VertSp" & _
            "ace = ?, W4Wind1 = ?, W4Wind2 = ?, W5BarSize = ?, W5Drain = ?, W5HBar = ?, W5Ins" & _
            "ul = ?, W5Ledge = ?, W5LF = ?, W5Size = ?, W5Stack = ?, W5TConc = ?, W5VertSpace" & _
            " = ?, W5Wind1 = ?, W5Wind2 = ?, Wall2FTInsul = ?, Wall4FTInsul = ?, WallActualSi" & _
            "ze = ?, WallBarAddlCost = ?, WallCalcium = ?, WallHighStrength = ?, WallHotWater" & _
            " = ?, WallPumpTruck = ?, WallTotal3Bar = ?, WallTotal4Bar = ?, WallTotal5Bar = ?" & _
            ", WallTotal6Bar = ?, WallTotalConcrete = ?, WallTotalDrain = ?, WallTotalInsul = " & _
            "?, WallTotalLedge = ?, WallTotalWindow1 = ?, WallTotalWindow2 = ?, WExtra1 = ?, " & _
            "WExtra2 = ?, WExtra3 = ?, WExtra4 = ?, WExtra5 = ?, WExtra6 = ?, WindowsAddlCost" & _
            " = ? WHERE (IdNumber = ?) AND (ToolTip = ?) AND (W1BarSize = ? OR ? IS NULL AND " & _
            "W1BarSize IS NULL) AND (W1Drain = ?) AND (W1HBar = ? OR ? IS NULL AND W1HBar IS " & _
            "NULL) AND (W1Insul = ?) AND (W1LF = ? OR ? IS NULL AND W1LF IS NULL) AND (W1Ledg" & _
            "e = ?) AND (W1Size = ? OR ? IS NULL AND W1Size IS NULL) AND (W1Stack = ?) AND (W" & _
            "1TConc = ? OR ? IS NULL AND W1TConc IS NULL) AND (W1VertSpace = ? OR ? IS NULL A" & _
            "ND W1VertSpace IS NULL) AND (W1Wind1 = ? OR ? IS NULL AND W1Wind1 IS NULL) AND (" & _
            "W1Wind2 = ? OR ? IS NULL AND W1Wind2 IS NULL) AND (W2BarSize = ? OR ? IS NULL AN" & _
            "D W2BarSize IS NULL) AND (W2Drain = ?) AND (W2HBar = ? OR ? IS NULL AND W2HBar I" & _
            "S NULL) AND (W2Insul = ?) AND (W2LF = ? OR ? IS NULL AND W2LF IS NULL) AND (W2Le" & _
            "dge = ?) AND (W2Size = ? OR ? IS NULL AND W2Size IS NULL) AND (W2Stack = ?) AND " & _
            "(W2TConc = ? OR ? IS NULL AND W2TConc IS NULL) AND (W2VertSpace = ? OR ? IS NULL" & _
            " AND W2VertSpace IS NULL) AND (W2Wind1 = ? OR ? IS NULL AND W2Wind1 IS NULL) AND" & _
            " (W2Wind2 = ? OR ? IS NULL AND W2Wind2 IS NULL) AND (W3BarSize = ? OR ? IS NULL A" & _
            "ND W3BarSize IS NULL) AND (W3Drain = ?) AND (W3HBar = ? OR ? IS NULL AND W3HBar " & _
            "IS NULL) AND (W3Insul = ?) AND (W3LF = ? OR ? IS NULL AND W3LF IS NULL) AND (W3Le" & _
            "dge = ?) AND (W3Size = ? OR ? IS NULL AND W3Size IS NULL) AND (W3Stack = ?) AND " & _
            "(W3TConc = ? OR ? IS NULL AND W3TConc IS NULL) AND (W3VertSpace = ? OR ? IS NULL" & _
            " AND W3VertSpace IS NULL) AND (W3Wind1 = ? OR ? IS NULL AND W3Wind1 IS NULL) AND" & _
            " (W3Wind2 = ? OR ? IS NULL AND W3Wind2 IS NULL) AND (W4BarSize = ? OR ? IS NULL A" & _
            "ND W4BarSize IS NULL) AND (W4Drain = ?) AND (W4HBar = ? OR ? IS NULL AND W4HBar I" & _
            "S NULL) AND (W4Insul = ?) AND (W4LF = ? OR ? IS NULL AND W4LF IS NULL) AND (W4Led" & _
            "ge = ?) AND (W4Size = ? OR ? IS NULL AND W4Size IS NULL) AND (W4Stack = ?) AND (W" & _
            "4TConc = ? OR ? IS NULL AND W4TConc IS NULL) AND (W4VertSpace = ? OR ? IS NULL AN" & _
            "D W4VertSpace IS NULL) AND (W4Wind1 = ? OR ? IS NULL AND W4Wind1 IS NULL) AND (W" & _
            "4Wind2 = ? OR ? IS NULL AND W4Wind2 IS NULL) AND (W5BarSize = ? OR ? IS NULL AND" & _
            " W5BarSize IS NULL) AND (W5Drain = ?) AND (W5HBar = ? OR ? IS NULL AND W5HBar IS " & _
            "NULL) AND (W5Insul = ?) AND (W5LF = ? OR ? IS NULL AND W5LF IS NULL) AND (W5Ledge" & _
            " = ?) AND (W5Size = ? OR ? IS NULL AND W5Size IS NULL) AND (W5Stack = ?) AND (W5T" & _
            "Conc = ? OR ? IS NULL AND W5TConc IS NULL) AND (W5VertSpace = ? OR ? IS NULL AND " & _
            "W5VertSpace IS NULL) AND (W5Wind1 = ? OR ? IS NULL AND W5Wind1 IS NULL) AND (W5Wi" & _
            "nd2 = ? OR ? IS NULL AND W5Wind2 IS NULL) AND (WExtra1 = ? OR ? IS NULL AND WExtr" & _
            "a1 IS NULL) AND (WExtra2 = ? OR ? IS NULL AND WExtra2 IS NULL) AND (WExtra3 = ? O" & _
            "R ? IS NULL AND WExtra3 IS NULL) AND (WExtra4 = ?) AND (WExtra5 = ?) AND (WExtra6" & _
            " = ?) AND (Wall2FTInsul = ?) AND (Wall4FTInsul = ?) AND (WallActualSize = ?) AND " & _
            "(WallBarAddlCost = ?) AND (WallCalcium = ?) AND (WallHighStrength = ?) AND (WallH" & _
            "otWater = ?) AND (WallPumpTruck = ?) AND (WallTotal3Bar = ? OR ? IS NULL AND Wall" & _
            "Total3Bar IS NULL) AND (WallTotal4Bar = ? OR ? IS NULL AND WallTotal4Bar IS NULL)" & _
            " AND (WallTotal5Bar = ? OR ? IS NULL AND WallTotal5Bar IS NULL) AND (WallTotal6Ba" & _
            "r = ? OR ? IS NULL AND WallTotal6Bar IS NULL) AND (WallTotalConcrete = ? OR ? IS " & _
            "NULL AND WallTotalConcrete IS NULL) AND (WallTotalDrain = ? OR ? IS NULL AND Wall" & _
            "TotalDrain IS NULL) AND (WallTotalInsul = ? OR ? IS NULL AND WallTotalInsul IS NU" & _
            "LL) AND (WallTotalLedge = ? OR ? IS NULL AND WallTotalLedge IS NULL) AND (WallTot" & _
            "alWindow1 = ? OR ? IS NULL AND WallTotalWindow1 IS NULL) AND (WallTotalWindow2 = " & _
            "? OR ? IS NULL AND WallTotalWindow2 IS NULL) AND (WindowsAddlCost = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ToolTip", System.Data.OleDb.OleDbType.[Boolean], 2, "ToolTip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W1BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W1HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W1LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W1Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W1TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W1VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W1Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W1Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W2BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W2HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W2LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W2Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W2TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W2VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W2Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W2Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W3BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W3HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W3LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W3Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W3TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W3VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W3Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W3Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W4BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W4HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W4LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W4Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W4TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W4VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W4Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W4Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "W5BarSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Drain", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Drain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "W5HBar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Insul", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Insul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Ledge", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Ledge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5LF", System.Data.OleDb.OleDbType.VarWChar, 50, "W5LF"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Size", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Size"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Stack", System.Data.OleDb.OleDbType.[Boolean], 2, "W5Stack"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5TConc", System.Data.OleDb.OleDbType.VarWChar, 50, "W5TConc"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5VertSpace", System.Data.OleDb.OleDbType.VarWChar, 50, "W5VertSpace"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind1", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("W5Wind2", System.Data.OleDb.OleDbType.VarWChar, 50, "W5Wind2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall2FTInsul", System.Data.OleDb.OleDbType.[Boolean], 2, "Wall2FTInsul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Wall4FTInsul", System.Data.OleDb.OleDbType.[Boolean], 2, "Wall4FTInsul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallActualSize", System.Data.OleDb.OleDbType.[Boolean], 2, "WallActualSize"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallBarAddlCost", System.Data.OleDb.OleDbType.[Boolean], 2, "WallBarAddlCost"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallCalcium", System.Data.OleDb.OleDbType.[Boolean], 2, "WallCalcium"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHighStrength", System.Data.OleDb.OleDbType.[Boolean], 2, "WallHighStrength"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallHotWater", System.Data.OleDb.OleDbType.[Boolean], 2, "WallHotWater"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallPumpTruck", System.Data.OleDb.OleDbType.[Boolean], 2, "WallPumpTruck"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal3Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal3Bar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal4Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal4Bar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal5Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal5Bar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotal6Bar", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotal6Bar"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalConcrete", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalConcrete"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalDrain", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalDrain"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalInsul", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalInsul"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalLedge", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalLedge"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow1", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WallTotalWindow2", System.Data.OleDb.OleDbType.VarWChar, 50, "WallTotalWindow2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra1", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra2", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra3", System.Data.OleDb.OleDbType.VarWChar, 50, "WExtra3"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra4", System.Data.OleDb.OleDbType.[Boolean], 2, "WExtra4"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra5", System.Data.OleDb.OleDbType.[Boolean], 2, "WExtra5"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WExtra6", System.Data.OleDb.OleDbType.[Boolean], 2, "WExtra6"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WindowsAddlCost", System.Data.OleDb.OleDbType.[Boolean], 2, "WindowsAddlCost"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
