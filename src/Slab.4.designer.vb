Partial Class Slab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2tcy", System.Data.OleDb.OleDbType.VarWChar, 50, "s2tcy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2w", System.Data.OleDb.OleDbType.VarWChar, 50, "s2w"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S3BarSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "S3HBar"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3HLF", System.Data.OleDb.OleDbType.VarWChar, 50, "S3HLF"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3HSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S3HSize"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3sf", System.Data.OleDb.OleDbType.VarWChar, 50, "s3sf"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3t", System.Data.OleDb.OleDbType.VarWChar, 50, "s3t"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3tcy", System.Data.OleDb.OleDbType.VarWChar, 50, "s3tcy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3w", System.Data.OleDb.OleDbType.VarWChar, 50, "s3w"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("totalconc", System.Data.OleDb.OleDbType.VarWChar, 50, "totalconc"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("totpoly", System.Data.OleDb.OleDbType.VarWChar, 50, "totpoly"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar3", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar4", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar5", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar6", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("totwire", System.Data.OleDb.OleDbType.VarWChar, 50, "totwire"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WireAddl", System.Data.OleDb.OleDbType.[Boolean], 2, "WireAddl"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("wwsf", System.Data.OleDb.OleDbType.VarWChar, 50, "wwsf"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("wwt", System.Data.OleDb.OleDbType.VarWChar, 50, "wwt"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("wwtcy", System.Data.OleDb.OleDbType.VarWChar, 50, "wwtcy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("www", System.Data.OleDb.OleDbType.VarWChar, 50, "www"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT bt1depth, bt1dia, bt2depth, bt2dia, btTcy, calcium, histrength, hotwater, " & _
        "IdNumber, PolyAddl, psf, pt, ptcy, pump, pw, ReBarAddl, S1BarSize, S1HBar, S1HLf" & _
        ", s1HSize, s1SF, s1T, s1tcy, s1W, S2BarSize, S2HBar, S2HLF, S2HSize, s2sf, s2t, " & _
        "s2tcy, s2w, S3BarSize, S3HBar, S3HLF, S3HSize, s3sf, s3t, s3tcy, s3w, totalconc, " & _
        "totpoly, TotSBar3, TotSBar4, TotSBar5, TotSBar6, totwire, WireAddl, wwsf, wwt, w" & _
        "wtcy, www FROM DataSlab WHERE (IdNumber = ?)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE DataSlab SET bt1depth = ?, bt1dia = ?, bt2depth = ?, bt2dia = ?, btTcy = ?" & _
        ", calcium = ?, histrength = ?, hotwater = ?, IdNumber = ?, PolyAddl = ?, psf = ?" & _
        ", pt = ?, ptcy = ?, pump = ?, pw = ?, ReBarAddl = ?, S1BarSize = ?, S1HBar = ?, " & _
        "S1HLf = ?, s1HSize = ?, s1SF = ?, s1T = ?, s1tcy = ?, s1W = ?, S2BarSize = ?, S2" & _
        "HBar = ?, S2HLF = ?, S2HSize = ?, s2sf = ?, s2t = ?, s2tcy = ?, s2w = ?, S3BarSi" & _
        "ze = ?, S3HBar = ?, S3HLF = ?, S3HSize = ?, s3sf = ?, s3t = ?, s3tcy = ?, s3w = " & _
        "?, totalconc = ?, totpoly = ?, TotSBar3 = ?, TotSBar4 = ?, TotSBar5 = ?, TotSBar" & _
        "6 = ?, totwire = ?, WireAddl = ?, wwsf = ?, wwt = ?, wwtcy = ?, www = ? WHERE (Id" & _
        "Number = ?) AND (PolyAddl = ?) AND (ReBarAddl = ?) AND (S1BarSize = ? OR ? IS NU" & _
        "LL AND S1BarSize IS NULL) AND (S1HBar = ? OR ? IS NULL AND S1HBar IS NULL) AND (" & _
        "S1HLf = ? OR ? IS NULL AND S1HLf IS NULL) AND (S2BarSize = ? OR ? IS NULL AND S2" & _
        "BarSize IS NULL) AND (S2HBar = ? OR ? IS NULL AND S2HBar IS NULL) AND (S2HLF = ?" & _
        " OR ? IS NULL AND S2HLF IS NULL) AND (S2HSize = ? OR ? IS NULL AND S2HSize IS NUL" & _
        "L) AND (S3BarSize = ? OR ? IS NULL AND S3BarSize IS NULL) AND (S3HBar = ? OR ? I" & _
        "S NULL AND S3HBar IS NULL) AND (S3HLF = ? OR ? IS NULL AND S3HLF IS NULL) AND (S3" & _
        "HSize = ? OR ? IS NULL AND S3HSize IS NULL) AND (TotSBar3 = ? OR ? IS NULL AND T" & _
        "otSBar3 IS NULL) AND (TotSBar4 = ? OR ? IS NULL AND TotSBar4 IS NULL) AND (TotSBa" & _
        "r5 = ? OR ? IS NULL AND TotSBar5 IS NULL) AND (TotSBar6 = ? OR ? IS NULL AND TotS" & _
        "Bar6 IS NULL) AND (WireAddl = ?) AND (bt1depth = ? OR ? IS NULL AND bt1depth IS N" & _
        "ULL) AND (bt1dia = ? OR ? IS NULL AND bt1dia IS NULL) AND (bt2depth = ? OR ? IS N" & _
        "ULL AND bt2depth IS NULL) AND (bt2dia = ? OR ? IS NULL AND bt2dia IS NULL) AND (b" & _
        "tTcy = ? OR ? IS NULL AND btTcy IS NULL) AND (calcium = ?) AND (histrength = ?) A" & _
        "ND (hotwater = ?) AND (psf = ? OR ? IS NULL AND psf IS NULL) AND (pt = ? OR ? IS " & _
        "NULL AND pt IS NULL) AND (ptcy = ? OR ? IS NULL AND ptcy IS NULL) AND (pump = ?)" & _
        " AND (pw = ? OR ? IS NULL AND pw IS NULL) AND (s1HSize = ? OR ? IS NULL AND s1HS" & _
        "ize IS NULL) AND (s1SF = ? OR ? IS NULL AND s1SF IS NULL) AND (s1T = ? OR ? IS NU" & _
        "LL AND s1T IS NULL) AND (s1W = ? OR ? IS NULL AND s1W IS NULL) AND (s1tcy = ? OR " & _
        "? IS NULL AND s1tcy IS NULL) AND (s2sf = ? OR ? IS NULL AND s2sf IS NULL) AND (s2" & _
        "t = ? OR ? IS NULL AND s2t IS NULL) AND (s2tcy = ? OR ? IS NULL AND s2tcy IS NULL" & _
        ") AND (s2w = ? OR ? IS NULL AND s2w IS NULL) AND (s3sf = ? OR ? IS NULL AND s3sf " & _
        "IS NULL) AND (s3t = ? OR ? IS NULL AND s3t IS NULL) AND (s3tcy = ? OR ? IS NULL A" & _
        "ND s3tcy IS NULL) AND (s3w = ? OR ? IS NULL AND s3w IS NULL) AND (totalconc = ? O" & _
        "R ? IS NULL AND totalconc IS NULL) AND (totpoly = ? OR ? IS NULL AND totpoly IS N" & _
        "ULL) AND (totwire = ? OR ? IS NULL AND totwire IS NULL) AND (wwsf = ? OR ? IS NUL" & _
        "L AND wwsf IS NULL) AND (wwt = ? OR ? IS NULL AND wwt IS NULL) AND (wwtcy = ? OR " & _
        "? IS NULL AND wwtcy IS NULL) AND (www = ? OR ? IS NULL AND www IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt1depth", System.Data.OleDb.OleDbType.VarWChar, 50, "bt1depth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt1dia", System.Data.OleDb.OleDbType.VarWChar, 50, "bt1dia"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt2depth", System.Data.OleDb.OleDbType.VarWChar, 50, "bt2depth"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("bt2dia", System.Data.OleDb.OleDbType.VarWChar, 50, "bt2dia"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("btTcy", System.Data.OleDb.OleDbType.VarWChar, 50, "btTcy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("calcium", System.Data.OleDb.OleDbType.[Boolean], 2, "calcium"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("histrength", System.Data.OleDb.OleDbType.[Boolean], 2, "histrength"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("hotwater", System.Data.OleDb.OleDbType.[Boolean], 2, "hotwater"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PolyAddl", System.Data.OleDb.OleDbType.[Boolean], 2, "PolyAddl"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("psf", System.Data.OleDb.OleDbType.VarWChar, 50, "psf"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("pt", System.Data.OleDb.OleDbType.VarWChar, 50, "pt"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptcy", System.Data.OleDb.OleDbType.VarWChar, 50, "ptcy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("pump", System.Data.OleDb.OleDbType.[Boolean], 2, "pump"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("pw", System.Data.OleDb.OleDbType.VarWChar, 50, "pw"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReBarAddl", System.Data.OleDb.OleDbType.[Boolean], 2, "ReBarAddl"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S1BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "S1HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S1HLf", System.Data.OleDb.OleDbType.VarWChar, 50, "S1HLf"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1HSize", System.Data.OleDb.OleDbType.VarWChar, 50, "s1HSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1SF", System.Data.OleDb.OleDbType.VarWChar, 50, "s1SF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1T", System.Data.OleDb.OleDbType.VarWChar, 50, "s1T"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1tcy", System.Data.OleDb.OleDbType.VarWChar, 50, "s1tcy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s1W", System.Data.OleDb.OleDbType.VarWChar, 50, "s1W"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S2BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "S2HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2HLF", System.Data.OleDb.OleDbType.VarWChar, 50, "S2HLF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S2HSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S2HSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2sf", System.Data.OleDb.OleDbType.VarWChar, 50, "s2sf"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2t", System.Data.OleDb.OleDbType.VarWChar, 50, "s2t"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2tcy", System.Data.OleDb.OleDbType.VarWChar, 50, "s2tcy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s2w", System.Data.OleDb.OleDbType.VarWChar, 50, "s2w"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S3BarSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, "S3HBar"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3HLF", System.Data.OleDb.OleDbType.VarWChar, 50, "S3HLF"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("S3HSize", System.Data.OleDb.OleDbType.VarWChar, 50, "S3HSize"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3sf", System.Data.OleDb.OleDbType.VarWChar, 50, "s3sf"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3t", System.Data.OleDb.OleDbType.VarWChar, 50, "s3t"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3tcy", System.Data.OleDb.OleDbType.VarWChar, 50, "s3tcy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("s3w", System.Data.OleDb.OleDbType.VarWChar, 50, "s3w"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("totalconc", System.Data.OleDb.OleDbType.VarWChar, 50, "totalconc"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("totpoly", System.Data.OleDb.OleDbType.VarWChar, 50, "totpoly"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar3", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar4", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar5", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TotSBar6", System.Data.OleDb.OleDbType.VarWChar, 50, "TotSBar6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("totwire", System.Data.OleDb.OleDbType.VarWChar, 50, "totwire"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WireAddl", System.Data.OleDb.OleDbType.[Boolean], 2, "WireAddl"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("wwsf", System.Data.OleDb.OleDbType.VarWChar, 50, "wwsf"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("wwt", System.Data.OleDb.OleDbType.VarWChar, 50, "wwt"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("wwtcy", System.Data.OleDb.OleDbType.VarWChar, 50, "wwtcy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("www", System.Data.OleDb.OleDbType.VarWChar, 50, "www"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PolyAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PolyAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HLf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HLf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HLf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HLf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HLF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HLF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HLF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HLF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar5", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar51", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar6", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar61", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WireAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WireAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1depth", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1depth1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1dia", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt1dia1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt1dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2depth", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2depth1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2depth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2dia", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bt2dia1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bt2dia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_btTcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "btTcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_btTcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "btTcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_calcium", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "calcium", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_histrength", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "histrength", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_hotwater", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hotwater", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_psf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "psf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_psf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "psf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pump", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pump", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pw", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_pw1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pw", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1SF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1SF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1SF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1SF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1T", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1T1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1T", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1W", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1W", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1W1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1W", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1tcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s1tcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s1tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2sf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2sf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2t", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2t1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2tcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2tcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2w", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s2w1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s2w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3sf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3sf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3sf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3t", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3t1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3t", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3tcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3tcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3tcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3w", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_s3w1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "s3w", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totalconc", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totalconc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totalconc1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totalconc", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totpoly", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totpoly", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totpoly1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totpoly", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totwire", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totwire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_totwire1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "totwire", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwsf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwsf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwsf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwsf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwt", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwt1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwt", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwtcy", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwtcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_wwtcy1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wwtcy", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_www", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "www", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_www1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "www", System.Data.DataRowVersion.Original, Nothing))
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 90000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.ReshowDelay = 10
        '
        'CbSlabBarAddl
        '
        Me.CbSlabBarAddl.CausesValidation = False
        Me.CbSlabBarAddl.Location = New System.Drawing.Point(657, 416)
        Me.CbSlabBarAddl.Name = "CbSlabBarAddl"
        Me.CbSlabBarAddl.Size = New System.Drawing.Size(231, 22)
        Me.CbSlabBarAddl.TabIndex = 35
        Me.CbSlabBarAddl.Text = "Re-Bar as additional charge."
        Me.ToolTip1.SetToolTip(Me.CbSlabBarAddl, "check this option if you wish to include the cost of the rebar in your price.")
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1})
        Me.GroupBox10.Location = New System.Drawing.Point(656, 512)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(100, 52)
        Me.GroupBox10.TabIndex = 67
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "IdNumber"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(69, 22)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ""
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataSlab", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IdNumber", "IdNumber"), New System.Data.Common.DataColumnMapping("s1SF", "s1SF"), New System.Data.Common.DataColumnMapping("s1T", "s1T"), New System.Data.Common.DataColumnMapping("s1W", "s1W"), New System.Data.Common.DataColumnMapping("s1HSize", "s1HSize"), New System.Data.Common.DataColumnMapping("S1HLf", "S1HLf"), New System.Data.Common.DataColumnMapping("S1HBar", "S1HBar"), New System.Data.Common.DataColumnMapping("S1BarSize", "S1BarSize"), New System.Data.Common.DataColumnMapping("s1tcy", "s1tcy"), New System.Data.Common.DataColumnMapping("s2sf", "s2sf"), New System.Data.Common.DataColumnMapping("s2t", "s2t"), New System.Data.Common.DataColumnMapping("s2w", "s2w"), New System.Data.Common.DataColumnMapping("S2HSize", "S2HSize"), New System.Data.Common.DataColumnMapping("S2HLF", "S2HLF"), New System.Data.Common.DataColumnMapping("S2HBar", "S2HBar"), New System.Data.Common.DataColumnMapping("S2BarSize", "S2BarSize"), New System.Data.Common.DataColumnMapping("s2tcy", "s2tcy"), New System.Data.Common.DataColumnMapping("s3sf", "s3sf"), New System.Data.Common.DataColumnMapping("s3t", "s3t"), New System.Data.Common.DataColumnMapping("s3w", "s3w"), New System.Data.Common.DataColumnMapping("S3HSize", "S3HSize"), New System.Data.Common.DataColumnMapping("S3HLF", "S3HLF"), New System.Data.Common.DataColumnMapping("S3HBar", "S3HBar"), New System.Data.Common.DataColumnMapping("S3BarSize", "S3BarSize"), New System.Data.Common.DataColumnMapping("s3tcy", "s3tcy"), New System.Data.Common.DataColumnMapping("psf", "psf"), New System.Data.Common.DataColumnMapping("pt", "pt"), New System.Data.Common.DataColumnMapping("pw", "pw"), New System.Data.Common.DataColumnMapping("ptcy", "ptcy"), New System.Data.Common.DataColumnMapping("wwsf", "wwsf"), New System.Data.Common.DataColumnMapping("wwt", "wwt"), New System.Data.Common.DataColumnMapping("www", "www"), New System.Data.Common.DataColumnMapping("wwtcy", "wwtcy"), New System.Data.Common.DataColumnMapping("bt1dia", "bt1dia"), New System.Data.Common.DataColumnMapping("bt1depth", "bt1depth"), New System.Data.Common.DataColumnMapping("bt2dia", "bt2dia"), New System.Data.Common.DataColumnMapping("bt2depth", "bt2depth"), New System.Data.Common.DataColumnMapping("btTcy", "btTcy"), New System.Data.Common.DataColumnMapping("totalconc", "totalconc"), New System.Data.Common.DataColumnMapping("totwire", "totwire"), New System.Data.Common.DataColumnMapping("totpoly", "totpoly"), New System.Data.Common.DataColumnMapping("TotSBar3", "TotSBar3"), New System.Data.Common.DataColumnMapping("TotSBar4", "TotSBar4"), New System.Data.Common.DataColumnMapping("TotSBar5", "TotSBar5"), New System.Data.Common.DataColumnMapping("TotSBar6", "TotSBar6"), New System.Data.Common.DataColumnMapping("pump", "pump"), New System.Data.Common.DataColumnMapping("calcium", "calcium"), New System.Data.Common.DataColumnMapping("hotwater", "hotwater"), New System.Data.Common.DataColumnMapping("histrength", "histrength"), New System.Data.Common.DataColumnMapping("ReBarAddl", "ReBarAddl"), New System.Data.Common.DataColumnMapping("PolyAddl", "PolyAddl"), New System.Data.Common.DataColumnMapping("WireAddl", "WireAddl")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM DataSlab WHERE (IdNumber = ?) AND (PolyAddl = ?) AND (ReBarAddl = ?)" & _
        " AND (S1BarSize = ? OR ? IS NULL AND S1BarSize IS NULL) AND (S1HBar = ? OR ? IS " & _
        "NULL AND S1HBar IS NULL) AND (S1HLf = ? OR ? IS NULL AND S1HLf IS NULL) AND (S2B" & _
        "arSize = ? OR ? IS NULL AND S2BarSize IS NULL) AND (S2HBar = ? OR ? IS NULL AND " & _
        "S2HBar IS NULL) AND (S2HLF = ? OR ? IS NULL AND S2HLF IS NULL) AND (S2HSize = ? " & _
        "OR ? IS NULL AND S2HSize IS NULL) AND (S3BarSize = ? OR ? IS NULL AND S3BarSize I" & _
        "S NULL) AND (S3HBar = ? OR ? IS NULL AND S3HBar IS NULL) AND (S3HLF = ? OR ? IS N" & _
        "ULL AND S3HLF IS NULL) AND (S3HSize = ? OR ? IS NULL AND S3HSize IS NULL) AND (To" & _
        "tSBar3 = ? OR ? IS NULL AND TotSBar3 IS NULL) AND (TotSBar4 = ? OR ? IS NULL AND " & _
        "TotSBar4 IS NULL) AND (TotSBar5 = ? OR ? IS NULL AND TotSBar5 IS NULL) AND (TotSB" & _
        "ar6 = ? OR ? IS NULL AND TotSBar6 IS NULL) AND (WireAddl = ?) AND (bt1depth = ? O" & _
        "R ? IS NULL AND bt1depth IS NULL) AND (bt1dia = ? OR ? IS NULL AND bt1dia IS NULL" & _
        ") AND (bt2depth = ? OR ? IS NULL AND bt2depth IS NULL) AND (bt2dia = ? OR ? IS NU" & _
        "LL AND bt2dia IS NULL) AND (btTcy = ? OR ? IS NULL AND btTcy IS NULL) AND (calciu" & _
        "m = ?) AND (histrength = ?) AND (hotwater = ?) AND (psf = ? OR ? IS NULL AND psf " & _
        "IS NULL) AND (pt = ? OR ? IS NULL AND pt IS NULL) AND (ptcy = ? OR ? IS NULL AND " & _
        "ptcy IS NULL) AND (pump = ?) AND (pw = ? OR ? IS NULL AND pw IS NULL) AND (s1HSiz" & _
        "e = ? OR ? IS NULL AND s1HSize IS NULL) AND (s1SF = ? OR ? IS NULL AND s1SF IS NU" & _
        "LL) AND (s1T = ? OR ? IS NULL AND s1T IS NULL) AND (s1W = ? OR ? IS NULL AND s1W " & _
        "IS NULL) AND (s1tcy = ? OR ? IS NULL AND s1tcy IS NULL) AND (s2sf = ? OR ? IS NUL" & _
        "L AND s2sf IS NULL) AND (s2t = ? OR ? IS NULL AND s2t IS NULL) AND (s2tcy = ? OR " & _
        "? IS NULL AND s2tcy IS NULL) AND (s2w = ? OR ? IS NULL AND s2w IS NULL) AND (s3sf" & _
        " = ? OR ? IS NULL AND s3sf IS NULL) AND (s3t = ? OR ? IS NULL AND s3t IS NULL) AN" & _
        "D (s3tcy = ? OR ? IS NULL AND s3tcy IS NULL) AND (s3w = ? OR ? IS NULL AND s3w IS" & _
        " NULL) AND (totalconc = ? OR ? IS NULL AND totalconc IS NULL) AND (totpoly = ? OR" & _
        " ? IS NULL AND totpoly IS NULL) AND (totwire = ? OR ? IS NULL AND totwire IS NULL" & _
        ") AND (wwsf = ? OR ? IS NULL AND wwsf IS NULL) AND (wwt = ? OR ? IS NULL AND wwt " & _
        "IS NULL) AND (wwtcy = ? OR ? IS NULL AND wwtcy IS NULL) AND (www = ? OR ? IS NULL" & _
        " AND www IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IdNumber", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IdNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_PolyAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PolyAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReBarAddl", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReBarAddl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HLf", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HLf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S1HLf1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S1HLf", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HLF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HLF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S2HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S2HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3BarSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3BarSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3BarSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HBar", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HBar1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HBar", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HLF", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HLF1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HLF", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HSize", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_S3HSize1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "S3HSize", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar3", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar31", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar4", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TotSBar41", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TotSBar4", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
