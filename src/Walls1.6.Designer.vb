Partial Public Class Walls1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()

        Me.Label30.CausesValidation = False
        Me.Label30.Location = New System.Drawing.Point(15, 112)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 19)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "# of Windows 2"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.CausesValidation = False
        Me.Label13.Location = New System.Drawing.Point(15, 169)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 19)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Vert bar spacing"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.CausesValidation = False
        Me.Label14.Location = New System.Drawing.Point(15, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 18)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "# of Horiz Bars"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.CausesValidation = False
        Me.Label15.Location = New System.Drawing.Point(15, 197)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 19)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Bar Size"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.CausesValidation = False
        Me.Label16.Location = New System.Drawing.Point(15, 84)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 18)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "# of Windows 1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.CausesValidation = False
        Me.Label17.Location = New System.Drawing.Point(15, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 18)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "LF"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.CausesValidation = False
        Me.Label18.Location = New System.Drawing.Point(15, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 20)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Size"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox6.CausesValidation = False
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.CBW5Drain, Me.CBW5Insul, Me.Label37, Me.TxtW5Wind2, Me.TxtW5TC, Me.CbW5Shoe, Me.CboW5BarSize, Me.CboW5Size, Me.CbW5Stack, Me.CboW5VBar, Me.Label31, Me.Label32, Me.Label33, Me.TxtW5HBar, Me.Label34, Me.TxtW5Wind, Me.Label35, Me.TxtW5Lf, Me.Label36})
        Me.GroupBox6.Location = New System.Drawing.Point(232, 320)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(222, 312)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Wall 5"
        Me.Label37.CausesValidation = False
        Me.Label37.Location = New System.Drawing.Point(15, 111)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(109, 19)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "# of Windows 2"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.CausesValidation = False
        Me.Label31.Location = New System.Drawing.Point(15, 163)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(113, 18)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "Vert bar spacing"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.CausesValidation = False
        Me.Label32.Location = New System.Drawing.Point(15, 133)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 19)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "# of Horiz Bars"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.CausesValidation = False
        Me.Label33.Location = New System.Drawing.Point(15, 189)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(109, 18)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Bar Size"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.CausesValidation = False
        Me.Label34.Location = New System.Drawing.Point(15, 81)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(109, 19)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "# of Windows 1"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.CausesValidation = False
        Me.Label35.Location = New System.Drawing.Point(15, 54)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 19)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "LF"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.CausesValidation = False
        Me.Label36.Location = New System.Drawing.Point(15, 26)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 20)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Size"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox8.CausesValidation = False
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label38, Me.TxtDrainTot, Me.Label39, Me.TxtEdgeInsul, Me.Label40, Me.Txttotledge, Me.Label25, Me.Txtwind2tot, Me.Label26, Me.TextBox1, Me.Label23, Me.Label22, Me.Label21, Me.Label20, Me.Label19, Me.TxtWTotBar6, Me.TxtWTotBar5, Me.TxtWTotBar4, Me.TxtWTotBar3, Me.TxtWTotConc})
        Me.GroupBox8.Location = New System.Drawing.Point(680, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(216, 373)
        Me.GroupBox8.TabIndex = 66
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Materials"
        Me.Label38.CausesValidation = False
        Me.Label38.Location = New System.Drawing.Point(84, 337)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(124, 18)
        Me.Label38.TabIndex = 23
        Me.Label38.Text = "Total LF Drain Tile"
        Me.Label39.CausesValidation = False
        Me.Label39.Location = New System.Drawing.Point(84, 304)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(124, 18)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "Total SF Edge Insul"
        Me.Label40.CausesValidation = False
        Me.Label40.Location = New System.Drawing.Point(84, 270)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(124, 19)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Total Ledge Form"
        Me.Label25.CausesValidation = False
        Me.Label25.Location = New System.Drawing.Point(84, 237)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 18)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "Total Windows 2"
        Me.Label26.CausesValidation = False
        Me.Label26.Location = New System.Drawing.Point(84, 204)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 18)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Total Windows 1"
        Me.Label23.CausesValidation = False
        Me.Label23.Location = New System.Drawing.Point(84, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 19)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "Total #6 Re-Bar"
        Me.Label22.CausesValidation = False
        Me.Label22.Location = New System.Drawing.Point(84, 137)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 18)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Total #5 Re-Bar"
        Me.Label21.CausesValidation = False
        Me.Label21.Location = New System.Drawing.Point(84, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(112, 18)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Total #4 Re-Bar"
        Me.Label20.CausesValidation = False
        Me.Label20.Location = New System.Drawing.Point(84, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 19)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Total #3Re-Bar"
        Me.Label19.CausesValidation = False
        Me.Label19.Location = New System.Drawing.Point(84, 37)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 19)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Total WALL  Conc"
        Me.GroupBox4.CausesValidation = False
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox2})
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(792, 512)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(96, 55)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IdNumber"
        Me.TextBox2.CausesValidation = False
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(12, 22)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(69, 22)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = ""
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(800, 384)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 120)
        Me.Label24.TabIndex = 68
        Me.Label24.Text = "If you need more wall sections. Click on the button at the top for ""More walls???"""
        Me.BtnClose.Location = New System.Drawing.Point(792, 576)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(90, 26)
        Me.BtnClose.TabIndex = 46
        Me.BtnClose.Text = "Close"
        Me.GroupBox5.CausesValidation = False
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB4Insul, Me.CB2Insul})
        Me.GroupBox5.Location = New System.Drawing.Point(456, 320)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(216, 81)
        Me.GroupBox5.TabIndex = 70
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Perimiter Insulation"
        Me.CB4Insul.CausesValidation = False
        Me.CB4Insul.Location = New System.Drawing.Point(12, 52)
        Me.CB4Insul.Name = "CB4Insul"
        Me.CB4Insul.Size = New System.Drawing.Size(180, 18)
        Me.CB4Insul.TabIndex = 1
        Me.CB4Insul.Text = "4 Ft Perimiter Insulation"
        Me.CB2Insul.CausesValidation = False
        Me.CB2Insul.Location = New System.Drawing.Point(12, 26)
        Me.CB2Insul.Name = "CB2Insul"
        Me.CB2Insul.Size = New System.Drawing.Size(180, 21)
        Me.CB2Insul.TabIndex = 0
        Me.CB2Insul.Text = "2 Ft Periniter Insulation"
        Me.CbWallHiStren.CausesValidation = False
        Me.CbWallHiStren.Location = New System.Drawing.Point(464, 608)
        Me.CbWallHiStren.Name = "CbWallHiStren"
        Me.CbWallHiStren.Size = New System.Drawing.Size(256, 24)
        Me.CbWallHiStren.TabIndex = 72
        Me.CbWallHiStren.Text = "Check for High Strength Concrete"
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(904, 640)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CbWallHiStren, Me.CBWindAddl, Me.GroupBox5, Me.GroupBox4, Me.Label24, Me.BtnClose, Me.GroupBox8, Me.CBWFive8, Me.CbWallAddReBar, Me.CbWallCalcium, Me.CbWallPump, Me.CbWallHW, Me.GroupBox6, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.GBW1})
        Me.Name = "Walls1"
        Me.Text = "Walls"
        Me.TransparencyKey = System.Drawing.Color.White
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBW1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
