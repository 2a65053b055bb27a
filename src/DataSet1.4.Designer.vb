Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property ToolTip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.ToolTipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.ToolTipColumn) = value
            End Set
        End Property
        
        Public Function IsBldgAddressNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.BldgAddressColumn)
        End Function
        
        Public Sub SetBldgAddressNull()
            Me(Me.tableCustInfo.BldgAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBldgCityNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.BldgCityColumn)
        End Function
        
        Public Sub SetBldgCityNull()
            Me(Me.tableCustInfo.BldgCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.CellPhoneColumn)
        End Function
        
        Public Sub SetCellPhoneNull()
            Me(Me.tableCustInfo.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo._DateColumn)
        End Function
        
        Public Sub Set_DateNull()
            Me(Me.tableCustInfo._DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra1Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra1Column)
        End Function
        
        Public Sub SetExtra1Null()
            Me(Me.tableCustInfo.Extra1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra10Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra10Column)
        End Function
        
        Public Sub SetExtra10Null()
            Me(Me.tableCustInfo.Extra10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra2Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra2Column)
        End Function
        
        Public Sub SetExtra2Null()
            Me(Me.tableCustInfo.Extra2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra3Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra3Column)
        End Function
        
        Public Sub SetExtra3Null()
            Me(Me.tableCustInfo.Extra3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra4Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra4Column)
        End Function
        
        Public Sub SetExtra4Null()
            Me(Me.tableCustInfo.Extra4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra5Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra5Column)
        End Function
        
        Public Sub SetExtra5Null()
            Me(Me.tableCustInfo.Extra5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra6Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra6Column)
        End Function
        
        Public Sub SetExtra6Null()
            Me(Me.tableCustInfo.Extra6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra7Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra7Column)
        End Function
        
        Public Sub SetExtra7Null()
            Me(Me.tableCustInfo.Extra7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra8Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra8Column)
        End Function
        
        Public Sub SetExtra8Null()
            Me(Me.tableCustInfo.Extra8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsExtra9Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.Extra9Column)
        End Function
        
        Public Sub SetExtra9Null()
            Me(Me.tableCustInfo.Extra9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFNameNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.FNameColumn)
        End Function
        
        Public Sub SetFNameNull()
            Me(Me.tableCustInfo.FNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHomeAddressNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.HomeAddressColumn)
        End Function
        
        Public Sub SetHomeAddressNull()
            Me(Me.tableCustInfo.HomeAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHomeCityNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.HomeCityColumn)
        End Function
        
        Public Sub SetHomeCityNull()
            Me(Me.tableCustInfo.HomeCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.HomePhoneColumn)
        End Function
        
        Public Sub SetHomePhoneNull()
            Me(Me.tableCustInfo.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLnameNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.LnameColumn)
        End Function
        
        Public Sub SetLnameNull()
            Me(Me.tableCustInfo.LnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatABoltsNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatABoltsColumn)
        End Function
        
        Public Sub SetMatABoltsNull()
            Me(Me.tableCustInfo.MatABoltsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatConcTotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatConcTotColumn)
        End Function
        
        Public Sub SetMatConcTotNull()
            Me(Me.tableCustInfo.MatConcTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatDrainNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatDrainColumn)
        End Function
        
        Public Sub SetMatDrainNull()
            Me(Me.tableCustInfo.MatDrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatFoamNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatFoamColumn)
        End Function
        
        Public Sub SetMatFoamNull()
            Me(Me.tableCustInfo.MatFoamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatLedgeNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatLedgeColumn)
        End Function
        
        Public Sub SetMatLedgeNull()
            Me(Me.tableCustInfo.MatLedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatPolyTotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatPolyTotColumn)
        End Function
        
        Public Sub SetMatPolyTotNull()
            Me(Me.tableCustInfo.MatPolyTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatRebar1TotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatRebar1TotColumn)
        End Function
        
        Public Sub SetMatRebar1TotNull()
            Me(Me.tableCustInfo.MatRebar1TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatReBar2TotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatReBar2TotColumn)
        End Function
        
        Public Sub SetMatReBar2TotNull()
            Me(Me.tableCustInfo.MatReBar2TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatReBar3TotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatReBar3TotColumn)
        End Function
        
        Public Sub SetMatReBar3TotNull()
            Me(Me.tableCustInfo.MatReBar3TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatReBar4TotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatReBar4TotColumn)
        End Function
        
        Public Sub SetMatReBar4TotNull()
            Me(Me.tableCustInfo.MatReBar4TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatStoneNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatStoneColumn)
        End Function
        
        Public Sub SetMatStoneNull()
            Me(Me.tableCustInfo.MatStoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatTotWireNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatTotWireColumn)
        End Function
        
        Public Sub SetMatTotWireNull()
            Me(Me.tableCustInfo.MatTotWireColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatWind1TotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatWind1TotColumn)
        End Function
        
        Public Sub SetMatWind1TotNull()
            Me(Me.tableCustInfo.MatWind1TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMatWind2TotNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.MatWind2TotColumn)
        End Function
        
        Public Sub SetMatWind2TotNull()
            Me(Me.tableCustInfo.MatWind2TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.NotesColumn)
        End Function
        
        Public Sub SetNotesNull()
            Me(Me.tableCustInfo.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceBarNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceBarColumn)
        End Function
        
        Public Sub SetPriceBarNull()
            Me(Me.tableCustInfo.PriceBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceCYNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceCYColumn)
        End Function
        
        Public Sub SetPriceCYNull()
            Me(Me.tableCustInfo.PriceCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceDrainNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceDrainColumn)
        End Function
        
        Public Sub SetPriceDrainNull()
            Me(Me.tableCustInfo.PriceDrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceFoamNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceFoamColumn)
        End Function
        
        Public Sub SetPriceFoamNull()
            Me(Me.tableCustInfo.PriceFoamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceFootNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceFootColumn)
        End Function
        
        Public Sub SetPriceFootNull()
            Me(Me.tableCustInfo.PriceFootColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceFtgNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceFtgColumn)
        End Function
        
        Public Sub SetPriceFtgNull()
            Me(Me.tableCustInfo.PriceFtgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceJobTotalNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceJobTotalColumn)
        End Function
        
        Public Sub SetPriceJobTotalNull()
            Me(Me.tableCustInfo.PriceJobTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceLedgeNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceLedgeColumn)
        End Function
        
        Public Sub SetPriceLedgeNull()
            Me(Me.tableCustInfo.PriceLedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceLevel1Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceLevel1Column)
        End Function
        
        Public Sub SetPriceLevel1Null()
            Me(Me.tableCustInfo.PriceLevel1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceLevel2Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceLevel2Column)
        End Function
        
        Public Sub SetPriceLevel2Null()
            Me(Me.tableCustInfo.PriceLevel2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceLevel3Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceLevel3Column)
        End Function
        
        Public Sub SetPriceLevel3Null()
            Me(Me.tableCustInfo.PriceLevel3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceLevel4Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceLevel4Column)
        End Function
        
        Public Sub SetPriceLevel4Null()
            Me(Me.tableCustInfo.PriceLevel4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceMiscNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceMiscColumn)
        End Function
        
        Public Sub SetPriceMiscNull()
            Me(Me.tableCustInfo.PriceMiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceSlabNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceSlabColumn)
        End Function
        
        Public Sub SetPriceSlabNull()
            Me(Me.tableCustInfo.PriceSlabColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceWallNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceWallColumn)
        End Function
        
        Public Sub SetPriceWallNull()
            Me(Me.tableCustInfo.PriceWallColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceWindow1Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceWindow1Column)
        End Function
        
        Public Sub SetPriceWindow1Null()
            Me(Me.tableCustInfo.PriceWindow1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceWindow2Null() As Boolean
            Return Me.IsNull(Me.tableCustInfo.PriceWindow2Column)
        End Function
        
        Public Sub SetPriceWindow2Null()
            Me(Me.tableCustInfo.PriceWindow2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToolTipNull() As Boolean
            Return Me.IsNull(Me.tableCustInfo.ToolTipColumn)
        End Function
        
        Public Sub SetToolTipNull()
            Me(Me.tableCustInfo.ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CustInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CustInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As CustInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As CustInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DataWallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DataWallRowChanged As DataWallRowChangeEventHandler
        
        Public Event DataWallRowChanging As DataWallRowChangeEventHandler
        
        Public Event DataWallRowDeleted As DataWallRowChangeEventHandler
        
        Public Event DataWallRowDeleting As DataWallRowChangeEventHandler
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        Private columnToolTip As Global.System.Data.DataColumn
        
        Private columnW1BarSize As Global.System.Data.DataColumn
        
        Private columnW1Drain As Global.System.Data.DataColumn
        
        Private columnW1HBar As Global.System.Data.DataColumn
        
        Private columnW1Insul As Global.System.Data.DataColumn
        
        Private columnW1Ledge As Global.System.Data.DataColumn
        
        Private columnW1LF As Global.System.Data.DataColumn
        
        Private columnW1Size As Global.System.Data.DataColumn
        
        Private columnW1Stack As Global.System.Data.DataColumn
        
        Private columnW1TConc As Global.System.Data.DataColumn
        
        Private columnW1VertSpace As Global.System.Data.DataColumn
        
        Private columnW1Wind1 As Global.System.Data.DataColumn
        
        Private columnW1Wind2 As Global.System.Data.DataColumn
        
        Private columnW2BarSize As Global.System.Data.DataColumn
        
        Private columnW2Drain As Global.System.Data.DataColumn
        
        Private columnW2HBar As Global.System.Data.DataColumn
        
        Private columnW2Insul As Global.System.Data.DataColumn
        
        Private columnW2Ledge As Global.System.Data.DataColumn
        
        Private columnW2LF As Global.System.Data.DataColumn
        
        Private columnW2Size As Global.System.Data.DataColumn
        
        Private columnW2Stack As Global.System.Data.DataColumn
        
        Private columnW2TConc As Global.System.Data.DataColumn
        
        Private columnW2VertSpace As Global.System.Data.DataColumn
        
        Private columnW2Wind1 As Global.System.Data.DataColumn
        
        Private columnW2Wind2 As Global.System.Data.DataColumn
        
        Private columnW3BarSize As Global.System.Data.DataColumn
        
        Private columnW3Drain As Global.System.Data.DataColumn
        
        Private columnW3HBar As Global.System.Data.DataColumn
        
        Private columnW3Insul As Global.System.Data.DataColumn
        
        Private columnW3Ledge As Global.System.Data.DataColumn
        
        Private columnW3LF As Global.System.Data.DataColumn
        
        Private columnW3Size As Global.System.Data.DataColumn
        
        Private columnW3Stack As Global.System.Data.DataColumn
        
        Private columnW3TConc As Global.System.Data.DataColumn
        
        Private columnW3VertSpace As Global.System.Data.DataColumn
        
        Private columnW3Wind1 As Global.System.Data.DataColumn
        
        Private columnW3Wind2 As Global.System.Data.DataColumn
        
        Private columnW4BarSize As Global.System.Data.DataColumn
        
        Private columnW4Drain As Global.System.Data.DataColumn
        
        Private columnW4HBar As Global.System.Data.DataColumn
        
        Private columnW4Insul As Global.System.Data.DataColumn
        
        Private columnW4Ledge As Global.System.Data.DataColumn
        
        Private columnW4LF As Global.System.Data.DataColumn
        
        Private columnW4Size As Global.System.Data.DataColumn
        
        Private columnW4Stack As Global.System.Data.DataColumn
        
        Private columnW4TConc As Global.System.Data.DataColumn
        
        Private columnW4VertSpace As Global.System.Data.DataColumn
        
        Private columnW4Wind1 As Global.System.Data.DataColumn
        
        Private columnW4Wind2 As Global.System.Data.DataColumn
        
        Private columnW5BarSize As Global.System.Data.DataColumn
        
        Private columnW5Drain As Global.System.Data.DataColumn
        
        Private columnW5HBar As Global.System.Data.DataColumn
        
        Private columnW5Insul As Global.System.Data.DataColumn
        
        Private columnW5Ledge As Global.System.Data.DataColumn
        
        Private columnW5LF As Global.System.Data.DataColumn
        
        Private columnW5Size As Global.System.Data.DataColumn
        
        Private columnW5Stack As Global.System.Data.DataColumn
        
        Private columnW5TConc As Global.System.Data.DataColumn
        
        Private columnW5VertSpace As Global.System.Data.DataColumn
        
        Private columnW5Wind1 As Global.System.Data.DataColumn
        
        Private columnW5Wind2 As Global.System.Data.DataColumn
        
        Private columnWall2FTInsul As Global.System.Data.DataColumn
        
        Private columnWall4FTInsul As Global.System.Data.DataColumn
        
        Private columnWallActualSize As Global.System.Data.DataColumn
        
        Private columnWallBarAddlCost As Global.System.Data.DataColumn
        
        Private columnWallCalcium As Global.System.Data.DataColumn
        
        Private columnWallHighStrength As Global.System.Data.DataColumn
        
        Private columnWallHotWater As Global.System.Data.DataColumn
        
        Private columnWallPumpTruck As Global.System.Data.DataColumn
        
        Private columnWallTotal3Bar As Global.System.Data.DataColumn
        
        Private columnWallTotal4Bar As Global.System.Data.DataColumn
        
        Private columnWallTotal5Bar As Global.System.Data.DataColumn
        
        Private columnWallTotal6Bar As Global.System.Data.DataColumn
        
        Private columnWallTotalConcrete As Global.System.Data.DataColumn
        
        Private columnWallTotalDrain As Global.System.Data.DataColumn
        
        Private columnWallTotalInsul As Global.System.Data.DataColumn
        
        Private columnWallTotalLedge As Global.System.Data.DataColumn
        
        Private columnWallTotalWindow1 As Global.System.Data.DataColumn
        
        Private columnWallTotalWindow2 As Global.System.Data.DataColumn
        
        Private columnWExtra1 As Global.System.Data.DataColumn
        
        Private columnWExtra2 As Global.System.Data.DataColumn
        
        Private columnWExtra3 As Global.System.Data.DataColumn
        
        Private columnWExtra4 As Global.System.Data.DataColumn
        
        Private columnWExtra5 As Global.System.Data.DataColumn
        
        Private columnWExtra6 As Global.System.Data.DataColumn
        
        Private columnWindowsAddlCost As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("DataWall")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive<>table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString<>table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace<>table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
            End Get
        End Property
        
        Friend ReadOnly Property ToolTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolTip
            End Get
        End Property
        
        Friend ReadOnly Property W1BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W1DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Drain
            End Get
        End Property
        
        Friend ReadOnly Property W1HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1HBar
            End Get
        End Property
        
        Friend ReadOnly Property W1InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Insul
            End Get
        End Property
        
        Friend ReadOnly Property W1LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W1LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1LF
            End Get
        End Property
        
        Friend ReadOnly Property W1SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Size
            End Get
        End Property
        
        Friend ReadOnly Property W1StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Stack
            End Get
        End Property
        
        Friend ReadOnly Property W1TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1TConc
            End Get
        End Property
        
        Friend ReadOnly Property W1VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W1Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W1Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1Wind2
            End Get
        End Property
        
        Friend ReadOnly Property W2BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W2DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Drain
            End Get
        End Property
        
        Friend ReadOnly Property W2HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2HBar
            End Get
        End Property
        
        Friend ReadOnly Property W2InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Insul
            End Get
        End Property
        
        Friend ReadOnly Property W2LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W2LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2LF
            End Get
        End Property
        
        Friend ReadOnly Property W2SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Size
            End Get
        End Property
        
        Friend ReadOnly Property W2StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Stack
            End Get
        End Property
        
        Friend ReadOnly Property W2TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2TConc
            End Get
        End Property
        
        Friend ReadOnly Property W2VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W2Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W2Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Wind2
            End Get
        End Property
        
        Friend ReadOnly Property W3BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W3DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Drain
            End Get
        End Property
        
        Friend ReadOnly Property W3HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3HBar
            End Get
        End Property
        
        Friend ReadOnly Property W3InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Insul
            End Get
        End Property
        
        Friend ReadOnly Property W3LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W3LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3LF
            End Get
        End Property
        
        Friend ReadOnly Property W3SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Size
            End Get
        End Property
        
        Friend ReadOnly Property W3StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Stack
            End Get
        End Property
        
        Friend ReadOnly Property W3TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3TConc
            End Get
        End Property
        
        Friend ReadOnly Property W3VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W3Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W3Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3Wind2
            End Get
        End Property
        
        Friend ReadOnly Property W4BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W4DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Drain
            End Get
        End Property
        
        Friend ReadOnly Property W4HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4HBar
            End Get
        End Property
        
        Friend ReadOnly Property W4InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Insul
            End Get
        End Property
        
        Friend ReadOnly Property W4LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W4LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4LF
            End Get
        End Property
        
        Friend ReadOnly Property W4SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Size
            End Get
        End Property
        
        Friend ReadOnly Property W4StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Stack
            End Get
        End Property
        
        Friend ReadOnly Property W4TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4TConc
            End Get
        End Property
        
        Friend ReadOnly Property W4VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W4Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W4Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW4Wind2
            End Get
        End Property
        
        Friend ReadOnly Property W5BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W5DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Drain
            End Get
        End Property
        
        Friend ReadOnly Property W5HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5HBar
            End Get
        End Property
        
        Friend ReadOnly Property W5InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Insul
            End Get
        End Property
        
        Friend ReadOnly Property W5LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W5LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5LF
            End Get
        End Property
        
        Friend ReadOnly Property W5SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Size
            End Get
        End Property
        
    End Class
    
End Class
