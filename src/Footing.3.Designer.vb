Partial Public Class Footing
    Inherits System.Windows.Forms.Form

    ' Binds each entry, option and total to its DataFtg column through the manager that Forward
    ' and Reverse move: the same data member, "dataftg", since Mono tells them apart by case.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.TxtFtgIdNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.IdNumber"))
        Me.CboF1Size.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1Size"))
        Me.TxtF1Lf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1LF"))
        Me.TxtF1Bulk.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1Bulk"))
        Me.TxtF1Waste.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1Waste"))
        Me.CboF1BarSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1Barsize"))
        Me.TxtF1HBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1Hbar"))
        Me.CboF1Dowel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F1Dowel"))
        Me.CboF2Size.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2Size"))
        Me.TxtF2Lf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2LF"))
        Me.TxtF2Bulk.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2Bulk"))
        Me.TxtF2Waste.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2Waste"))
        Me.CboF2BarSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2Barsize"))
        Me.TxtF2HBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2HBar"))
        Me.CboF2Dowel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.F2Dowel"))
        Me.TxtPierNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.PiersNo"))
        Me.CboPierSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.PierSize"))
        Me.TxtF1TotBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.TotBar1"))
        Me.TxtF2TotBar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.TotBar2"))
        Me.TxtFtgTotConc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "dataftg.FtgTotConc"))
        Me.CbFtgPump.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "dataftg.PumpTruck", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CbFtgCalcium.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "dataftg.Calcium", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CbFtgHW.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "dataftg.HW", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CbFtgHiStrength.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "dataftg.HiStrength", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CbFtgAddRebar.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSet11, "dataftg.ReBarAddCost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
    End Sub
End Class
