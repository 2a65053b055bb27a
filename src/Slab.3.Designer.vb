Partial Public Class Slab
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'TxtSPTCY
        '
        Me.TxtSPTCY.Location = New System.Drawing.Point(119, 126)
        Me.TxtSPTCY.Name = "TxtSPTCY"
        Me.TxtSPTCY.ReadOnly = True
        Me.TxtSPTCY.Size = New System.Drawing.Size(73, 15)
        Me.TxtSPTCY.TabIndex = 23
        Me.TxtSPTCY.TabStop = False
        Me.TxtSPTCY.Text = ""
        Me.TxtSPTCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPW
        '
        Me.TxtPW.Location = New System.Drawing.Point(108, 89)
        Me.TxtPW.Name = "TxtPW"
        Me.TxtPW.Size = New System.Drawing.Size(76, 22)
        Me.TxtPW.TabIndex = 23
        Me.TxtPW.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtPW, "Enter the decimal equivelant of waste. Eg.  25%  = .25, 2% = .02. Dont enter the " & _
                "% sign.")
        '
        'TxtPT
        '
        Me.TxtPT.Location = New System.Drawing.Point(108, 59)
        Me.TxtPT.Name = "TxtPT"
        Me.TxtPT.Size = New System.Drawing.Size(76, 22)
        Me.TxtPT.TabIndex = 22
        Me.TxtPT.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtPT, "Enter the thickness of this slab. This measurement is in INCHES. Enter form 2 inc" & _
                "hes to 8 inches. Portions of inches will be disreguarded.")
        '
        'TxtPSF
        '
        Me.TxtPSF.Location = New System.Drawing.Point(108, 30)
        Me.TxtPSF.Name = "TxtPSF"
        Me.TxtPSF.Size = New System.Drawing.Size(76, 22)
        Me.TxtPSF.TabIndex = 21
        Me.TxtPSF.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtPSF, "Enter the total square feet of slab. Enter numbers only.")
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 18)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Waste"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 19)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Square feet"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 18)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Thickness"
        '
        'GBMaterial
        '
        Me.GBMaterial.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label21, Me.Txt6BarTot, Me.Label38, Me.Txt5BarTot, Me.Label37, Me.Txt4BarTot, Me.Label36, Me.Txt3bartot, Me.Label22, Me.Label20, Me.Label24, Me.TxtTotPoly, Me.TxtTotWire, Me.TxtSlabTotConc})
        Me.GBMaterial.Location = New System.Drawing.Point(657, 15)
        Me.GBMaterial.Name = "GBMaterial"
        Me.GBMaterial.Size = New System.Drawing.Size(253, 274)
        Me.GBMaterial.TabIndex = 4
        Me.GBMaterial.TabStop = False
        Me.GBMaterial.Text = "Material Totals"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(100, 241)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(138, 18)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Total LF #6 ReBar"
        '
        'Txt6BarTot
        '
        Me.Txt6BarTot.Location = New System.Drawing.Point(8, 237)
        Me.Txt6BarTot.Name = "Txt6BarTot"
        Me.Txt6BarTot.ReadOnly = True
        Me.Txt6BarTot.Size = New System.Drawing.Size(80, 22)
        Me.Txt6BarTot.TabIndex = 31
        Me.Txt6BarTot.TabStop = False
        Me.Txt6BarTot.Text = ""
        Me.ToolTip1.SetToolTip(Me.Txt6BarTot, "Total linneal feet for bar #6.")
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(100, 206)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(138, 19)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "Total LF #5 ReBar"
        '
        'Txt5BarTot
        '
        Me.Txt5BarTot.Location = New System.Drawing.Point(8, 202)
        Me.Txt5BarTot.Name = "Txt5BarTot"
        Me.Txt5BarTot.ReadOnly = True
        Me.Txt5BarTot.Size = New System.Drawing.Size(80, 22)
        Me.Txt5BarTot.TabIndex = 29
        Me.Txt5BarTot.TabStop = False
        Me.Txt5BarTot.Text = ""
        Me.ToolTip1.SetToolTip(Me.Txt5BarTot, "Total feet for bar #5")
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(100, 172)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(134, 18)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Total LF #4 ReBar"
        '
        'Txt4BarTot
        '
        Me.Txt4BarTot.Location = New System.Drawing.Point(8, 168)
        Me.Txt4BarTot.Name = "Txt4BarTot"
        Me.Txt4BarTot.ReadOnly = True
        Me.Txt4BarTot.Size = New System.Drawing.Size(80, 22)
        Me.Txt4BarTot.TabIndex = 27
        Me.Txt4BarTot.TabStop = False
        Me.Txt4BarTot.Text = ""
        Me.ToolTip1.SetToolTip(Me.Txt4BarTot, "this is the total number of Linneal Feet of bar #4.")
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(100, 137)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(138, 18)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Total LF #3 ReBar"
        '
        'Txt3bartot
        '
        Me.Txt3bartot.Location = New System.Drawing.Point(8, 133)
        Me.Txt3bartot.Name = "Txt3bartot"
        Me.Txt3bartot.ReadOnly = True
        Me.Txt3bartot.Size = New System.Drawing.Size(80, 22)
        Me.Txt3bartot.TabIndex = 25
        Me.Txt3bartot.TabStop = False
        Me.Txt3bartot.Text = ""
        Me.ToolTip1.SetToolTip(Me.Txt3bartot, "this is the total Linneal Feet of bar #3 in the slabs.")
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(100, 102)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(127, 19)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Total SF of Poly"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(100, 68)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(134, 18)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Rolls of Wire Mesh"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(100, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(146, 19)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Total Slab  Concrete"
        '
        'TxtTotPoly
        '
        Me.TxtTotPoly.Location = New System.Drawing.Point(8, 99)
        Me.TxtTotPoly.Name = "TxtTotPoly"
        Me.TxtTotPoly.ReadOnly = True
        Me.TxtTotPoly.Size = New System.Drawing.Size(80, 22)
        Me.TxtTotPoly.TabIndex = 19
        Me.TxtTotPoly.TabStop = False
        Me.TxtTotPoly.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtTotPoly, "this is the total poly needed, assuming a 10% overlap of the edges.")
        '
        'TxtTotWire
        '
        Me.TxtTotWire.Location = New System.Drawing.Point(8, 64)
        Me.TxtTotWire.Name = "TxtTotWire"
        Me.TxtTotWire.ReadOnly = True
        Me.TxtTotWire.Size = New System.Drawing.Size(80, 22)
        Me.TxtTotWire.TabIndex = 17
        Me.TxtTotWire.TabStop = False
        Me.TxtTotWire.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtTotWire, "This is the total number of wire mesh rolls for the slab. With overlap of wire ta" & _
                "ken out , this number calculates the rolls for 650 square feet per roll.")
        '
        'TxtSlabTotConc
        '
        Me.TxtSlabTotConc.Location = New System.Drawing.Point(8, 30)
        Me.TxtSlabTotConc.Name = "TxtSlabTotConc"
        Me.TxtSlabTotConc.ReadOnly = True
        Me.TxtSlabTotConc.Size = New System.Drawing.Size(80, 22)
        Me.TxtSlabTotConc.TabIndex = 16
        Me.TxtSlabTotConc.TabStop = False
        Me.TxtSlabTotConc.Text = ""
        Me.ToolTip1.SetToolTip(Me.TxtSlabTotConc, "This is the result of all concrete in this section.")
        '
        'CbSlabCalcium
        '
        Me.CbSlabCalcium.CausesValidation = False
        Me.CbSlabCalcium.Location = New System.Drawing.Point(657, 328)
        Me.CbSlabCalcium.Name = "CbSlabCalcium"
        Me.CbSlabCalcium.Size = New System.Drawing.Size(215, 19)
        Me.CbSlabCalcium.TabIndex = 32
        Me.CbSlabCalcium.Text = "Add Calcium charge."
        Me.ToolTip1.SetToolTip(Me.CbSlabCalcium, "check this option if you wish to include the price of calcium in your price.")
        '
        'CbSlabHighStren
        '
        Me.CbSlabHighStren.CausesValidation = False
        Me.CbSlabHighStren.Location = New System.Drawing.Point(657, 384)
        Me.CbSlabHighStren.Name = "CbSlabHighStren"
        Me.CbSlabHighStren.Size = New System.Drawing.Size(247, 23)
        Me.CbSlabHighStren.TabIndex = 34
        Me.CbSlabHighStren.Text = "High strength conc as add'l charge."
        Me.ToolTip1.SetToolTip(Me.CbSlabHighStren, "check this option if you wish to include the cost of hot water in your price.")
        '
        'CbSlabPump
        '
        Me.CbSlabPump.CausesValidation = False
        Me.CbSlabPump.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.CbSlabPump.Location = New System.Drawing.Point(657, 296)
        Me.CbSlabPump.Name = "CbSlabPump"
        Me.CbSlabPump.Size = New System.Drawing.Size(211, 18)
        Me.CbSlabPump.TabIndex = 31
        Me.CbSlabPump.Text = "Add Pump Truck charge."
        Me.ToolTip1.SetToolTip(Me.CbSlabPump, "Check this box if you wish to include the pump truck in your price.")
        '
        'CbSlabHW
        '
        Me.CbSlabHW.CausesValidation = False
        Me.CbSlabHW.Location = New System.Drawing.Point(657, 352)
        Me.CbSlabHW.Name = "CbSlabHW"
        Me.CbSlabHW.Size = New System.Drawing.Size(215, 22)
        Me.CbSlabHW.TabIndex = 33
        Me.CbSlabHW.Text = "Add Hot Water charge."
        Me.ToolTip1.SetToolTip(Me.CbSlabHW, "check this option if you wish to include the cost of hot water in your price.")
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(824, 528)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(73, 26)
        Me.BtnClose.TabIndex = 36
        Me.BtnClose.Text = "Close"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataSlab", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("s1SF", "s1SF"), New System.Data.Common.DataColumnMapping("s1T", "s1T"), New System.Data.Common.DataColumnMapping("s1W", "s1W"), New System.Data.Common.DataColumnMapping("s1HSize", "s1HSize"), New System.Data.Common.DataColumnMapping("S1HLf", "S1HLf"), New System.Data.Common.DataColumnMapping("S1HBar", "S1HBar"), New System.Data.Common.DataColumnMapping("S1BarSize", "S1BarSize"), New System.Data.Common.DataColumnMapping("s1tcy", "s1tcy"), New System.Data.Common.DataColumnMapping("s2sf", "s2sf"), New System.Data.Common.DataColumnMapping("s2t", "s2t"), New System.Data.Common.DataColumnMapping("s2w", "s2w"), New System.Data.Common.DataColumnMapping("S2HSize", "S2HSize"), New System.Data.Common.DataColumnMapping("S2HLF", "S2HLF"), New System.Data.Common.DataColumnMapping("S2HBar", "S2HBar"), New System.Data.Common.DataColumnMapping("S2BarSize", "S2BarSize"), New System.Data.Common.DataColumnMapping("s2tcy", "s2tcy"), New System.Data.Common.DataColumnMapping("s3sf", "s3sf"), New System.Data.Common.DataColumnMapping("s3t", "s3t"), New System.Data.Common.DataColumnMapping("s3w", "s3w"), New System.Data.Common.DataColumnMapping("S3HSize", "S3HSize"), New System.Data.Common.DataColumnMapping("S3HLF", "S3HLF"), New System.Data.Common.DataColumnMapping("S3HBar", "S3HBar"), New System.Data.Common.DataColumnMapping("S3BarSize", "S3BarSize"), New System.Data.Common.DataColumnMapping("s3tcy", "s3tcy"), New System.Data.Common.DataColumnMapping("psf", "psf"), New System.Data.Common.DataColumnMapping("pt", "pt"), New System.Data.Common.DataColumnMapping("pw", "pw"), New System.Data.Common.DataColumnMapping("ptcy", "ptcy"), New System.Data.Common.DataColumnMapping("wwsf", "wwsf"), New System.Data.Common.DataColumnMapping("wwt", "wwt"), New System.Data.Common.DataColumnMapping("www", "www"), New System.Data.Common.DataColumnMapping("wwtcy", "wwtcy"), New System.Data.Common.DataColumnMapping("bt1dia", "bt1dia"), New System.Data.Common.DataColumnMapping("bt1depth", "bt1depth"), New System.Data.Common.DataColumnMapping("bt2dia", "bt2dia"), New System.Data.Common.DataColumnMapping("bt2depth", "bt2depth"), New System.Data.Common.DataColumnMapping("btTcy", "btTcy"), New System.Data.Common.DataColumnMapping("totalconc", "totalconc"), New System.Data.Common.DataColumnMapping("totwire", "totwire"), New System.Data.Common.DataColumnMapping("totpoly", "totpoly"), New System.Data.Common.DataColumnMapping("TotSBar3", "TotSBar3"), New System.Data.Common.DataColumnMapping("TotSBar4", "TotSBar4"), New System.Data.Common.DataColumnMapping("TotSBar5", "TotSBar5"), New System.Data.Common.DataColumnMapping("TotSBar6", "TotSBar6"), New System.Data.Common.DataColumnMapping("pump", "pump"), New System.Data.Common.DataColumnMapping("calcium", "calcium"), New System.Data.Common.DataColumnMapping("hotwater", "hotwater"), New System.Data.Common.DataColumnMapping("histrength", "histrength"), New System.Data.Common.DataColumnMapping("ReBarAddl", "ReBarAddl"), New System.Data.Common.DataColumnMapping("PolyAddl", "PolyAddl"), New System.Data.Common.DataColumnMapping("WireAddl", "WireAddl")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM DataSlab WHERE (IdNumber = ?) AND (PolyAddl = ?) AND (ReBarAddl = ?)" & _
            " AND (S1BarSize = ? OR ? IS NULL AND S1BarSize IS NULL) AND (S1HBar = ? OR ? IS" & _
            " NULL AND S1HBar IS NULL) AND (S1HLf = ? OR ? IS NULL AND S1HLf IS NULL) AND (S2" & _
            "BarSize = ? OR ? IS NULL AND S2BarSize IS NULL) AND (S2HBar = ? OR ? IS NULL AND" & _
            " S2HBar IS NULL) AND (S2HLF = ? OR ? IS NULL AND S2HLF IS NULL) AND (S2HSize = ?" & _
            " OR ? IS NULL AND S2HSize IS NULL) AND (S3BarSize = ? OR ? IS NULL AND S3BarSize" & _
            " IS NULL) AND (S3HBar = ? OR ? IS NULL AND S3HBar IS NULL) AND (S3HLF = ? OR ? I" & _
            "S NULL AND S3HLF IS NULL) AND (S3HSize = ? OR ? IS NULL AND S3HSize IS NULL) AND" & _
            " (TotSBar3 = ? OR ? IS NULL AND TotSBar3 IS NULL) AND (TotSBar4 = ? OR ? IS NULL" & _
            " AND TotSBar4 IS NULL) AND (TotSBar5 = ? OR ? IS NULL AND TotSBar5 IS NULL) AND " & _
            "(TotSBar6 = ? OR ? IS NULL AND TotSBar6 IS NULL) AND (WireAddl = ?) AND (bt1dept" & _
            "h = ? OR ? IS NULL AND bt1depth IS NULL) AND (bt1dia = ? OR ? IS NULL AND bt1dia " & _
            "IS NULL) AND (bt2depth = ? OR ? IS NULL AND bt2depth IS NULL) AND (bt2dia = ? OR " & _
            "? IS NULL AND bt2dia IS NULL) AND (btTcy = ? OR ? IS NULL AND btTcy IS NULL) AND " & _
            "(calcium = ?) AND (histrength = ?) AND (hotwater = ?) AND (psf = ? OR ? IS NULL " & _
            "AND psf IS NULL) AND (pt = ? OR ? IS NULL AND pt IS NULL) AND (ptcy = ? OR ? IS " & _
            "NULL AND ptcy IS NULL) AND (pump = ?) AND (pw = ? OR ? IS NULL AND pw IS NULL) A" & _
            "ND (s1HSize = ? OR ? IS NULL AND s1HSize IS NULL) AND (s1SF = ? OR ? IS NULL AND" & _
            " s1SF IS NULL) AND (s1T = ? OR ? IS NULL AND s1T IS NULL) AND (s1W = ? OR ? IS N" & _
            "ULL AND s1W IS NULL) AND (s1tcy = ? OR ? IS NULL AND s1tcy IS NULL) AND (s2sf = ?" & _
            " OR ? IS NULL AND s2sf IS NULL) AND (s2t = ? OR ? IS NULL AND s2t IS NULL) AND (" & _
            "s2tcy = ? OR ? IS NULL AND s2tcy IS NULL) AND (s2w = ? OR ? IS NULL AND s2w IS N" & _
            "ULL) AND (s3sf = ? OR ? IS NULL AND s3sf IS NULL) AND (s3t = ? OR ? IS NULL AND " & _
            "s3t IS NULL) AND (s3tcy = ? OR ? IS NULL AND s3tcy IS NULL) AND (s3w = ? OR ? IS" & _
            " NULL AND s3w IS NULL) AND (totalconc = ? OR ? IS NULL AND totalconc IS NULL) AN" & _
            "D (totpoly = ? OR ? IS NULL AND totpoly IS NULL) AND (totwire = ? OR ? IS NULL A" & _
            "ND totwire IS NULL) AND (wwsf = ? OR ? IS NULL AND wwsf IS NULL) AND (wwt = ? OR" & _
            " ? IS NULL AND wwt IS NULL) AND (wwtcy = ? OR ? IS NULL AND wwtcy IS NULL) AND (" & _
            "www = ? OR ? IS NULL AND www IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PolyAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PolyAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HLf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HLf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HLf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HLf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HLF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HLF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HLF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HLF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar5", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar51", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar6", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar61", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WireAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WireAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1depth", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1depth1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1dia", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1dia1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2depth", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2depth1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2dia", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2dia1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_btTcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "btTcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_btTcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "btTcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_calcium", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "calcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_histrength", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "histrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_hotwater", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hotwater", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_psf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "psf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_psf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "psf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pump", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pump", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pw", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pw1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1SF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1SF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1SF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1SF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1W", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1W", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1W1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1W", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1tcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1tcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2sf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2sf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2t", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2t1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2tcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2tcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2w", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2w1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3sf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3sf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3t", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3t1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3tcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3tcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3w", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3w1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totalconc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totalconc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totalconc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totalconc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totpoly", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totpoly", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totpoly1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totpoly", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totwire", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totwire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totwire1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totwire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwsf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwsf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwsf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwsf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwtcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwtcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwtcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwtcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_www", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "www", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_www1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "www", System.Data.DataRowVersion.Original, Nothing))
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
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO DataSlab(bt1depth, bt1dia, bt2depth, bt2dia, btTcy, calcium, histreng" & _
            "th, hotwater, IdNumber, PolyAddl, psf, pt, ptcy, pump, pw, ReBarAddl, S1BarSize, " & _
            "S1HBar, S1HLf, s1HSize, s1SF, s1T, s1tcy, s1W, S2BarSize, S2HBar, S2HLF, S2HSize," & _
            " s2sf, s2t, s2tcy, s2w, S3BarSize, S3HBar, S3HLF, S3HSize, s3sf, s3t, s3tcy, s3w," & _
            " totalconc, totpoly, TotSBar3, TotSBar4, TotSBar5, TotSBar6, totwire, WireAddl, w" & _
            "wsf, wwt, wwtcy, www) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt1depth", System.Data.OleDb.OleDbType.VarWChar, 50, "bt1depth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt1dia", System.Data.OleDb.OleDbType.VarWChar, 50, "bt1dia"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt2depth", System.Data.OleDb.OleDbType.VarWChar, 50, "bt2depth"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt2dia", System.Data.OleDb.OleDbType.VarWChar, 50, "bt2dia"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("btTcy", System.Data.OleDb.OleDbType.VarWChar, 50, "btTcy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("calcium", System.Data.OleDb.OleDbType.[Boolean], 2, "calcium"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("histrength", System.Data.OleDb.OleDbType.[Boolean], 2, "histrength"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("hotwater", System.Data.OleDb.OleDbType.[Boolean], 2, "hotwater"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PolyAddl", System.Data.OleDb.OleDbType.[Boolean], 2, "PolyAddl"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("psf", System.Data.OleDb.OleDbType.VarWChar, 50, "psf"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("pt", System.Data.OleDb.OleDbType.VarWChar, 50, "pt"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptcy", System.Data.OleDb.OleDbType.VarWChar, 50, "ptcy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("pump", System.Data.OleDb.OleDbType.[Boolean], 2, "pump"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("pw", System.Data.OleDb.OleDbType.VarWChar, 50, "pw"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReBarAddl", System.Data.OleDb.OleDbType.[Boolean], 2, "ReBarAddl"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S1BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "S1HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S1HLf", System.Data.OleDb.OleDbType.VarWChar, 50, "S1HLf"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1HSize", System.Data.OleDb.OleDbType.VarWChar, 50, "s1HSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1SF", System.Data.OleDb.OleDbType.VarWChar, 50, "s1SF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1T", System.Data.OleDb.OleDbType.VarWChar, 50, "s1T"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1tcy", System.Data.OleDb.OleDbType.VarWChar, 50, "s1tcy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1W", System.Data.OleDb.OleDbType.VarWChar, 50, "s1W"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S2BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "S2HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2HLF", System.Data.OleDb.OleDbType.VarWChar, 50, "S2HLF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2HSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S2HSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2sf", System.Data.OleDb.OleDbType.VarWChar, 50, "s2sf"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2t", System.Data.OleDb.OleDbType.VarWChar, 50, "s2t"))
    End Sub

#End Region

End Class
