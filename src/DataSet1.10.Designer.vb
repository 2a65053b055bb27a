Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableCustInfo As CustInfoDataTable
    
    Private tableDataFtg As DataFtgDataTable
    
    Private tableDataSlab As DataSlabDataTable
    
    Private tableDataWall As DataWallDataTable
    
    Private tableDataWalls2 As DataWalls2DataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustInfo() As CustInfoDataTable
        Get
            Return Me.tableCustInfo
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataFtg() As DataFtgDataTable
        Get
            Return Me.tableDataFtg
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataSlab() As DataSlabDataTable
        Get
            Return Me.tableDataSlab
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataWall() As DataWallDataTable
        Get
            Return Me.tableDataWall
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataWalls2() As DataWalls2DataTable
        Get
            Return Me.tableDataWalls2
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableCustInfo = CType(MyBase.Tables("CustInfo"),CustInfoDataTable)
        If (Not (Me.tableCustInfo) Is Nothing) Then
            Me.tableCustInfo.InitVars
        End If
        Me.tableDataFtg = CType(MyBase.Tables("DataFtg"),DataFtgDataTable)
        If (Not (Me.tableDataFtg) Is Nothing) Then
            Me.tableDataFtg.InitVars
        End If
        Me.tableDataSlab = CType(MyBase.Tables("DataSlab"),DataSlabDataTable)
        If (Not (Me.tableDataSlab) Is Nothing) Then
            Me.tableDataSlab.InitVars
        End If
        Me.tableDataWall = CType(MyBase.Tables("DataWall"),DataWallDataTable)
        If (Not (Me.tableDataWall) Is Nothing) Then
            Me.tableDataWall.InitVars
        End If
        Me.tableDataWalls2 = CType(MyBase.Tables("DataWalls2"),DataWalls2DataTable)
        If (Not (Me.tableDataWalls2) Is Nothing) Then
            Me.tableDataWalls2.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.EnforceConstraints = true
        Me.tableCustInfo = New CustInfoDataTable
        MyBase.Tables.Add(Me.tableCustInfo)
        Me.tableDataFtg = New DataFtgDataTable
        MyBase.Tables.Add(Me.tableDataFtg)
        Me.tableDataSlab = New DataSlabDataTable
        MyBase.Tables.Add(Me.tableDataSlab)
        Me.tableDataWall = New DataWallDataTable
        MyBase.Tables.Add(Me.tableDataWall)
        Me.tableDataWalls2 = New DataWalls2DataTable
        MyBase.Tables.Add(Me.tableDataWalls2)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class CustInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event CustInfoRowChanged As CustInfoRowChangeEventHandler
        
        Public Event CustInfoRowChanging As CustInfoRowChangeEventHandler
        
        Public Event CustInfoRowDeleted As CustInfoRowChangeEventHandler
        
        Public Event CustInfoRowDeleting As CustInfoRowChangeEventHandler
        
        Private columnBldgAddress As Global.System.Data.DataColumn
        
        Private columnBldgCity As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private column_Date As Global.System.Data.DataColumn
        
        Private columnExtra1 As Global.System.Data.DataColumn
        
        Private columnExtra10 As Global.System.Data.DataColumn
        
        Private columnExtra2 As Global.System.Data.DataColumn
        
        Private columnExtra3 As Global.System.Data.DataColumn
        
        Private columnExtra4 As Global.System.Data.DataColumn
        
        Private columnExtra5 As Global.System.Data.DataColumn
        
        Private columnExtra6 As Global.System.Data.DataColumn
        
        Private columnExtra7 As Global.System.Data.DataColumn
        
        Private columnExtra8 As Global.System.Data.DataColumn
        
        Private columnExtra9 As Global.System.Data.DataColumn
        
        Private columnFName As Global.System.Data.DataColumn
        
        Private columnHomeAddress As Global.System.Data.DataColumn
        
        Private columnHomeCity As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        Private columnLname As Global.System.Data.DataColumn
        
        Private columnMatABolts As Global.System.Data.DataColumn
        
        Private columnMatConcTot As Global.System.Data.DataColumn
        
        Private columnMatDrain As Global.System.Data.DataColumn
        
        Private columnMatFoam As Global.System.Data.DataColumn
        
        Private columnMatLedge As Global.System.Data.DataColumn
        
        Private columnMatPolyTot As Global.System.Data.DataColumn
        
        Private columnMatRebar1Tot As Global.System.Data.DataColumn
        
        Private columnMatReBar2Tot As Global.System.Data.DataColumn
        
        Private columnMatReBar3Tot As Global.System.Data.DataColumn
        
        Private columnMatReBar4Tot As Global.System.Data.DataColumn
        
        Private columnMatStone As Global.System.Data.DataColumn
        
        Private columnMatTotWire As Global.System.Data.DataColumn
        
        Private columnMatWind1Tot As Global.System.Data.DataColumn
        
        Private columnMatWind2Tot As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnPriceBar As Global.System.Data.DataColumn
        
        Private columnPriceCY As Global.System.Data.DataColumn
        
        Private columnPriceDrain As Global.System.Data.DataColumn
        
        Private columnPriceFoam As Global.System.Data.DataColumn
        
        Private columnPriceFoot As Global.System.Data.DataColumn
        
        Private columnPriceFtg As Global.System.Data.DataColumn
        
        Private columnPriceJobTotal As Global.System.Data.DataColumn
        
        Private columnPriceLedge As Global.System.Data.DataColumn
        
        Private columnPriceLevel1 As Global.System.Data.DataColumn
        
        Private columnPriceLevel2 As Global.System.Data.DataColumn
        
        Private columnPriceLevel3 As Global.System.Data.DataColumn
        
        Private columnPriceLevel4 As Global.System.Data.DataColumn
        
        Private columnPriceMisc As Global.System.Data.DataColumn
        
        Private columnPriceSlab As Global.System.Data.DataColumn
        
        Private columnPriceWall As Global.System.Data.DataColumn
        
        Private columnPriceWindow1 As Global.System.Data.DataColumn
        
        Private columnPriceWindow2 As Global.System.Data.DataColumn
        
        Private columnToolTip As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("CustInfo")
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
        
        Friend ReadOnly Property BldgAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBldgAddress
            End Get
        End Property
        
        Friend ReadOnly Property BldgCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBldgCity
            End Get
        End Property
        
        Friend ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property
        
        Friend ReadOnly Property _DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Date
            End Get
        End Property
        
        Friend ReadOnly Property Extra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra1
            End Get
        End Property
        
        Friend ReadOnly Property Extra10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra10
            End Get
        End Property
        
        Friend ReadOnly Property Extra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra2
            End Get
        End Property
        
        Friend ReadOnly Property Extra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra3
            End Get
        End Property
        
        Friend ReadOnly Property Extra4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra4
            End Get
        End Property
        
        Friend ReadOnly Property Extra5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra5
            End Get
        End Property
        
        Friend ReadOnly Property Extra6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra6
            End Get
        End Property
        
        Friend ReadOnly Property Extra7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra7
            End Get
        End Property
        
        Friend ReadOnly Property Extra8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra8
            End Get
        End Property
        
        Friend ReadOnly Property Extra9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra9
            End Get
        End Property
        
        Friend ReadOnly Property FNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFName
            End Get
        End Property
        
        Friend ReadOnly Property HomeAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomeAddress
            End Get
        End Property
        
        Friend ReadOnly Property HomeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomeCity
            End Get
        End Property
        
        Friend ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        Friend ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
            End Get
        End Property
        
        Friend ReadOnly Property LnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLname
            End Get
        End Property
        
        Friend ReadOnly Property MatABoltsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatABolts
            End Get
        End Property
        
        Friend ReadOnly Property MatConcTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatConcTot
            End Get
        End Property
        
        Friend ReadOnly Property MatDrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatDrain
            End Get
        End Property
        
        Friend ReadOnly Property MatFoamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatFoam
            End Get
        End Property
        
        Friend ReadOnly Property MatLedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatLedge
            End Get
        End Property
        
        Friend ReadOnly Property MatPolyTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatPolyTot
            End Get
        End Property
        
        Friend ReadOnly Property MatRebar1TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatRebar1Tot
            End Get
        End Property
        
        Friend ReadOnly Property MatReBar2TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatReBar2Tot
            End Get
        End Property
        
        Friend ReadOnly Property MatReBar3TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatReBar3Tot
            End Get
        End Property
        
        Friend ReadOnly Property MatReBar4TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatReBar4Tot
            End Get
        End Property
        
        Friend ReadOnly Property MatStoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatStone
            End Get
        End Property
        
        Friend ReadOnly Property MatTotWireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatTotWire
            End Get
        End Property
        
        Friend ReadOnly Property MatWind1TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatWind1Tot
            End Get
        End Property
        
        Friend ReadOnly Property MatWind2TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatWind2Tot
            End Get
        End Property
        
        Friend ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        Friend ReadOnly Property PriceBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceBar
            End Get
        End Property
        
        Friend ReadOnly Property PriceCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCY
            End Get
        End Property
        
        Friend ReadOnly Property PriceDrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceDrain
            End Get
        End Property
        
        Friend ReadOnly Property PriceFoamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceFoam
            End Get
        End Property
        
        Friend ReadOnly Property PriceFootColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceFoot
            End Get
        End Property
        
        Friend ReadOnly Property PriceFtgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceFtg
            End Get
        End Property
        
        Friend ReadOnly Property PriceJobTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceJobTotal
            End Get
        End Property
        
        Friend ReadOnly Property PriceLedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceLedge
            End Get
        End Property
        
        Friend ReadOnly Property PriceLevel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceLevel1
            End Get
        End Property
        
        Friend ReadOnly Property PriceLevel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceLevel2
            End Get
        End Property
        
        Friend ReadOnly Property PriceLevel3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceLevel3
            End Get
        End Property
        
        Friend ReadOnly Property PriceLevel4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceLevel4
            End Get
        End Property
        
        Friend ReadOnly Property PriceMiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceMisc
            End Get
        End Property
        
        Friend ReadOnly Property PriceSlabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceSlab
            End Get
        End Property
        
        Friend ReadOnly Property PriceWallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceWall
            End Get
        End Property
        
        Friend ReadOnly Property PriceWindow1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceWindow1
            End Get
        End Property
        
        Friend ReadOnly Property PriceWindow2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceWindow2
            End Get
        End Property
        
        Friend ReadOnly Property ToolTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolTip
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As CustInfoRow
            Get
                Return CType(Me.Rows(index),CustInfoRow)
            End Get
        End Property
        
        Public Overloads Sub AddCustInfoRow(ByVal row As CustInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddCustInfoRow( _
                    ByVal BldgAddress As String,  _
                    ByVal BldgCity As String,  _
                    ByVal CellPhone As String,  _
                    ByVal _Date As Date,  _
                    ByVal Extra1 As String,  _
                    ByVal Extra10 As Boolean,  _
                    ByVal Extra2 As String,  _
                    ByVal Extra3 As String,  _
                    ByVal Extra4 As String,  _
                    ByVal Extra5 As String,  _
                    ByVal Extra6 As Boolean,  _
                    ByVal Extra7 As Boolean,  _
                    ByVal Extra8 As Boolean,  _
                    ByVal Extra9 As Boolean,  _
                    ByVal FName As String,  _
                    ByVal HomeAddress As String,  _
                    ByVal HomeCity As String,  _
                    ByVal HomePhone As String,  _
                    ByVal IdNumber As Integer,  _
                    ByVal Lname As String,  _
                    ByVal MatABolts As String,  _
                    ByVal MatConcTot As String,  _
                    ByVal MatDrain As String,  _
                    ByVal MatFoam As String,  _
                    ByVal MatLedge As String,  _
                    ByVal MatPolyTot As String,  _
                    ByVal MatRebar1Tot As String,  _
                    ByVal MatReBar2Tot As String,  _
                    ByVal MatReBar3Tot As String,  _
                    ByVal MatReBar4Tot As String,  _
                    ByVal MatStone As String,  _
                    ByVal MatTotWire As String,  _
                    ByVal MatWind1Tot As String,  _
                    ByVal MatWind2Tot As String,  _
                    ByVal Notes As String,  _
                    ByVal PriceBar As String,  _
                    ByVal PriceCY As Boolean,  _
                    ByVal PriceDrain As String,  _
                    ByVal PriceFoam As String,  _
                    ByVal PriceFoot As Boolean,  _
                    ByVal PriceFtg As String,  _
                    ByVal PriceJobTotal As String,  _
                    ByVal PriceLedge As String,  _
                    ByVal PriceLevel1 As Boolean,  _
                    ByVal PriceLevel2 As Boolean,  _
                    ByVal PriceLevel3 As Boolean,  _
                    ByVal PriceLevel4 As Boolean,  _
                    ByVal PriceMisc As String,  _
                    ByVal PriceSlab As String,  _
                    ByVal PriceWall As String,  _
                    ByVal PriceWindow1 As String,  _
                    ByVal PriceWindow2 As String,  _
                    ByVal ToolTip As Boolean) As CustInfoRow
            Dim rowCustInfoRow As CustInfoRow = CType(Me.NewRow,CustInfoRow)
            Dim columnValuesArray() As Object = New Object() {BldgAddress, BldgCity, CellPhone, _Date, Extra1, Extra10, Extra2, Extra3, Extra4, Extra5, Extra6, Extra7, Extra8, Extra9, FName, HomeAddress, HomeCity, HomePhone, IdNumber, Lname, MatABolts, MatConcTot, MatDrain, MatFoam, MatLedge, MatPolyTot, MatRebar1Tot, MatReBar2Tot, MatReBar3Tot, MatReBar4Tot, MatStone, MatTotWire, MatWind1Tot, MatWind2Tot, Notes, PriceBar, PriceCY, PriceDrain, PriceFoam, PriceFoot, PriceFtg, PriceJobTotal, PriceLedge, PriceLevel1, PriceLevel2, PriceLevel3, PriceLevel4, PriceMisc, PriceSlab, PriceWall, PriceWindow1, PriceWindow2, ToolTip}
            rowCustInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustInfoRow)
            Return rowCustInfoRow
        End Function
        
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As CustInfoRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),CustInfoRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustInfoDataTable = CType(MyBase.Clone,CustInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustInfoDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnBldgAddress = MyBase.Columns("BldgAddress")
            Me.columnBldgCity = MyBase.Columns("BldgCity")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.column_Date = MyBase.Columns("Date")
            Me.columnExtra1 = MyBase.Columns("Extra1")
            Me.columnExtra10 = MyBase.Columns("Extra10")
            Me.columnExtra2 = MyBase.Columns("Extra2")
            Me.columnExtra3 = MyBase.Columns("Extra3")
            Me.columnExtra4 = MyBase.Columns("Extra4")
            Me.columnExtra5 = MyBase.Columns("Extra5")
            Me.columnExtra6 = MyBase.Columns("Extra6")
            Me.columnExtra7 = MyBase.Columns("Extra7")
            Me.columnExtra8 = MyBase.Columns("Extra8")
            Me.columnExtra9 = MyBase.Columns("Extra9")
            Me.columnFName = MyBase.Columns("FName")
            Me.columnHomeAddress = MyBase.Columns("HomeAddress")
            Me.columnHomeCity = MyBase.Columns("HomeCity")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
            Me.columnLname = MyBase.Columns("Lname")
            Me.columnMatABolts = MyBase.Columns("MatABolts")
            Me.columnMatConcTot = MyBase.Columns("MatConcTot")
            Me.columnMatDrain = MyBase.Columns("MatDrain")
            Me.columnMatFoam = MyBase.Columns("MatFoam")
            Me.columnMatLedge = MyBase.Columns("MatLedge")
            Me.columnMatPolyTot = MyBase.Columns("MatPolyTot")
            Me.columnMatRebar1Tot = MyBase.Columns("MatRebar1Tot")
            Me.columnMatReBar2Tot = MyBase.Columns("MatReBar2Tot")
            Me.columnMatReBar3Tot = MyBase.Columns("MatReBar3Tot")
            Me.columnMatReBar4Tot = MyBase.Columns("MatReBar4Tot")
            Me.columnMatStone = MyBase.Columns("MatStone")
            Me.columnMatTotWire = MyBase.Columns("MatTotWire")
            Me.columnMatWind1Tot = MyBase.Columns("MatWind1Tot")
            Me.columnMatWind2Tot = MyBase.Columns("MatWind2Tot")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnPriceBar = MyBase.Columns("PriceBar")
            Me.columnPriceCY = MyBase.Columns("PriceCY")
            Me.columnPriceDrain = MyBase.Columns("PriceDrain")
            Me.columnPriceFoam = MyBase.Columns("PriceFoam")
            Me.columnPriceFoot = MyBase.Columns("PriceFoot")
            Me.columnPriceFtg = MyBase.Columns("PriceFtg")
            Me.columnPriceJobTotal = MyBase.Columns("PriceJobTotal")
            Me.columnPriceLedge = MyBase.Columns("PriceLedge")
            Me.columnPriceLevel1 = MyBase.Columns("PriceLevel1")
            Me.columnPriceLevel2 = MyBase.Columns("PriceLevel2")
            Me.columnPriceLevel3 = MyBase.Columns("PriceLevel3")
            Me.columnPriceLevel4 = MyBase.Columns("PriceLevel4")
            Me.columnPriceMisc = MyBase.Columns("PriceMisc")
            Me.columnPriceSlab = MyBase.Columns("PriceSlab")
            Me.columnPriceWall = MyBase.Columns("PriceWall")
            Me.columnPriceWindow1 = MyBase.Columns("PriceWindow1")
            Me.columnPriceWindow2 = MyBase.Columns("PriceWindow2")
            Me.columnToolTip = MyBase.Columns("ToolTip")
        End Sub
        
        Private Sub InitClass()
            Me.columnBldgAddress = New Global.System.Data.DataColumn("BldgAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldgAddress)
            Me.columnBldgCity = New Global.System.Data.DataColumn("BldgCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldgCity)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.column_Date = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Date)
            Me.columnExtra1 = New Global.System.Data.DataColumn("Extra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra1)
            Me.columnExtra10 = New Global.System.Data.DataColumn("Extra10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra10)
            Me.columnExtra2 = New Global.System.Data.DataColumn("Extra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra2)
            Me.columnExtra3 = New Global.System.Data.DataColumn("Extra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra3)
            Me.columnExtra4 = New Global.System.Data.DataColumn("Extra4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra4)
            Me.columnExtra5 = New Global.System.Data.DataColumn("Extra5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra5)
            Me.columnExtra6 = New Global.System.Data.DataColumn("Extra6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra6)
            Me.columnExtra7 = New Global.System.Data.DataColumn("Extra7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra7)
            Me.columnExtra8 = New Global.System.Data.DataColumn("Extra8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra8)
            Me.columnExtra9 = New Global.System.Data.DataColumn("Extra9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra9)
            Me.columnFName = New Global.System.Data.DataColumn("FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFName)
            Me.columnHomeAddress = New Global.System.Data.DataColumn("HomeAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeAddress)
            Me.columnHomeCity = New Global.System.Data.DataColumn("HomeCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeCity)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.columnLname = New Global.System.Data.DataColumn("Lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLname)
            Me.columnMatABolts = New Global.System.Data.DataColumn("MatABolts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatABolts)
            Me.columnMatConcTot = New Global.System.Data.DataColumn("MatConcTot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatConcTot)
            Me.columnMatDrain = New Global.System.Data.DataColumn("MatDrain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatDrain)
            Me.columnMatFoam = New Global.System.Data.DataColumn("MatFoam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatFoam)
            Me.columnMatLedge = New Global.System.Data.DataColumn("MatLedge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatLedge)
            Me.columnMatPolyTot = New Global.System.Data.DataColumn("MatPolyTot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatPolyTot)
            Me.columnMatRebar1Tot = New Global.System.Data.DataColumn("MatRebar1Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatRebar1Tot)
            Me.columnMatReBar2Tot = New Global.System.Data.DataColumn("MatReBar2Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatReBar2Tot)
            Me.columnMatReBar3Tot = New Global.System.Data.DataColumn("MatReBar3Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatReBar3Tot)
            Me.columnMatReBar4Tot = New Global.System.Data.DataColumn("MatReBar4Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatReBar4Tot)
            Me.columnMatStone = New Global.System.Data.DataColumn("MatStone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatStone)
            Me.columnMatTotWire = New Global.System.Data.DataColumn("MatTotWire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatTotWire)
            Me.columnMatWind1Tot = New Global.System.Data.DataColumn("MatWind1Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatWind1Tot)
            Me.columnMatWind2Tot = New Global.System.Data.DataColumn("MatWind2Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatWind2Tot)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnPriceBar = New Global.System.Data.DataColumn("PriceBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceBar)
            Me.columnPriceCY = New Global.System.Data.DataColumn("PriceCY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCY)
            Me.columnPriceDrain = New Global.System.Data.DataColumn("PriceDrain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceDrain)
            Me.columnPriceFoam = New Global.System.Data.DataColumn("PriceFoam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFoam)
            Me.columnPriceFoot = New Global.System.Data.DataColumn("PriceFoot", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFoot)
            Me.columnPriceFtg = New Global.System.Data.DataColumn("PriceFtg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFtg)
            Me.columnPriceJobTotal = New Global.System.Data.DataColumn("PriceJobTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceJobTotal)
            Me.columnPriceLedge = New Global.System.Data.DataColumn("PriceLedge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceLedge)
            Me.columnPriceLevel1 = New Global.System.Data.DataColumn("PriceLevel1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceLevel1)
            Me.columnPriceLevel2 = New Global.System.Data.DataColumn("PriceLevel2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceLevel2)
            Me.columnPriceLevel3 = New Global.System.Data.DataColumn("PriceLevel3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceLevel3)
            Me.columnPriceLevel4 = New Global.System.Data.DataColumn("PriceLevel4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceLevel4)
            Me.columnPriceMisc = New Global.System.Data.DataColumn("PriceMisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceMisc)
            Me.columnPriceSlab = New Global.System.Data.DataColumn("PriceSlab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSlab)
            Me.columnPriceWall = New Global.System.Data.DataColumn("PriceWall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWall)
            Me.columnPriceWindow1 = New Global.System.Data.DataColumn("PriceWindow1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWindow1)
            Me.columnPriceWindow2 = New Global.System.Data.DataColumn("PriceWindow2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceWindow2)
            Me.columnToolTip = New Global.System.Data.DataColumn("ToolTip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolTip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.Unique = true
        End Sub
        
        Public Function NewCustInfoRow() As CustInfoRow
            Return CType(Me.NewRow,CustInfoRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustInfoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustInfoRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustInfoRowChanged(Me, New CustInfoRowChangeEvent(CType(e.Row,CustInfoRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustInfoRowChanging(Me, New CustInfoRowChangeEvent(CType(e.Row,CustInfoRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustInfoRowDeleted(Me, New CustInfoRowChangeEvent(CType(e.Row,CustInfoRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustInfoRowDeleting(Me, New CustInfoRowChangeEvent(CType(e.Row,CustInfoRow), e.Action))
        End Sub
        
        Public Sub RemoveCustInfoRow(ByVal row As CustInfoRow)
            Me.Rows.Remove(row)
        End Sub

    End Class
    
    Partial Public Class CustInfoRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustInfo = CType(Me.Table,CustInfoDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DataFtgDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DataFtgRowChanged As DataFtgRowChangeEventHandler
        
        Public Event DataFtgRowChanging As DataFtgRowChangeEventHandler
        
        Public Event DataFtgRowDeleted As DataFtgRowChangeEventHandler
        
        Public Event DataFtgRowDeleting As DataFtgRowChangeEventHandler
        
        Private columnCalcium As Global.System.Data.DataColumn
        
        Private columnF1Barsize As Global.System.Data.DataColumn
        
        Private columnF1Bulk As Global.System.Data.DataColumn
        
        Private columnF1Dowel As Global.System.Data.DataColumn
        
        Private columnF1Hbar As Global.System.Data.DataColumn
        
        Private columnF1LF As Global.System.Data.DataColumn
        
        Private columnF1PPCY As Global.System.Data.DataColumn
        
        Private columnF1PPFt As Global.System.Data.DataColumn
        
        Private columnF1Size As Global.System.Data.DataColumn
        
        Private columnF1Waste As Global.System.Data.DataColumn
        
        Private columnF2Barsize As Global.System.Data.DataColumn
        
        Private columnF2Bulk As Global.System.Data.DataColumn
        
        Private columnF2Dowel As Global.System.Data.DataColumn
        
        Private columnF2HBar As Global.System.Data.DataColumn
        
        Private columnF2LF As Global.System.Data.DataColumn
        
        Private columnF2PPCY As Global.System.Data.DataColumn
        
        Private columnF2PPFt As Global.System.Data.DataColumn
        
        Private columnF2Size As Global.System.Data.DataColumn
        
        Private columnF2Waste As Global.System.Data.DataColumn
        
        Private columnFtgTotConc As Global.System.Data.DataColumn
        
        Private columnHiStrength As Global.System.Data.DataColumn
        
        Private columnHW As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        Private columnPierPriceEa As Global.System.Data.DataColumn
        
        Private columnPierSize As Global.System.Data.DataColumn
        
        Private columnPiersNo As Global.System.Data.DataColumn
        
        Private columnPierTotConc As Global.System.Data.DataColumn
        
        Private columnPierTotPrice As Global.System.Data.DataColumn
        
        Private columnPumpTruck As Global.System.Data.DataColumn
        
        Private columnReBarAddCost As Global.System.Data.DataColumn
        
        Private columnTotBar1 As Global.System.Data.DataColumn
        
        Private columnTotBar2 As Global.System.Data.DataColumn
        
        Private columnTotConc As Global.System.Data.DataColumn
        
        Private columnVar1 As Global.System.Data.DataColumn
        
        Private columnVar2 As Global.System.Data.DataColumn
        
        Private columnVar3 As Global.System.Data.DataColumn
        
        Private columnVar4 As Global.System.Data.DataColumn
        
        Private columnVar5 As Global.System.Data.DataColumn
        
        Private columnVar6 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("DataFtg")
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
        
        Friend ReadOnly Property CalciumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcium
            End Get
        End Property
        
        Friend ReadOnly Property F1BarsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Barsize
            End Get
        End Property
        
        Friend ReadOnly Property F1BulkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Bulk
            End Get
        End Property
        
        Friend ReadOnly Property F1DowelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Dowel
            End Get
        End Property
        
        Friend ReadOnly Property F1HbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Hbar
            End Get
        End Property
        
        Friend ReadOnly Property F1LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1LF
            End Get
        End Property
        
        Friend ReadOnly Property F1PPCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1PPCY
            End Get
        End Property
        
        Friend ReadOnly Property F1PPFtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1PPFt
            End Get
        End Property
        
        Friend ReadOnly Property F1SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Size
            End Get
        End Property
        
        Friend ReadOnly Property F1WasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Waste
            End Get
        End Property
        
        Friend ReadOnly Property F2BarsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Barsize
            End Get
        End Property
        
        Friend ReadOnly Property F2BulkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Bulk
            End Get
        End Property
        
        Friend ReadOnly Property F2DowelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Dowel
            End Get
        End Property
        
        Friend ReadOnly Property F2HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2HBar
            End Get
        End Property
        
        Friend ReadOnly Property F2LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2LF
            End Get
        End Property
        
        Friend ReadOnly Property F2PPCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2PPCY
            End Get
        End Property
        
        Friend ReadOnly Property F2PPFtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2PPFt
            End Get
        End Property
        
        Friend ReadOnly Property F2SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Size
            End Get
        End Property
        
        Friend ReadOnly Property F2WasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Waste
            End Get
        End Property
        
        Friend ReadOnly Property FtgTotConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFtgTotConc
            End Get
        End Property
        
        Friend ReadOnly Property HiStrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiStrength
            End Get
        End Property
        
        Friend ReadOnly Property HWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHW
            End Get
        End Property
        
        Friend ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
            End Get
        End Property
        
        Friend ReadOnly Property PierPriceEaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPierPriceEa
            End Get
        End Property
        
        Friend ReadOnly Property PierSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPierSize
            End Get
        End Property
        
        Friend ReadOnly Property PiersNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPiersNo
            End Get
        End Property
        
        Friend ReadOnly Property PierTotConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPierTotConc
            End Get
        End Property
        
        Friend ReadOnly Property PierTotPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPierTotPrice
            End Get
        End Property
        
        Friend ReadOnly Property PumpTruckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpTruck
            End Get
        End Property
        
        Friend ReadOnly Property ReBarAddCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReBarAddCost
            End Get
        End Property
        
        Friend ReadOnly Property TotBar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotBar1
            End Get
        End Property
        
        Friend ReadOnly Property TotBar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotBar2
            End Get
        End Property
        
        Friend ReadOnly Property TotConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotConc
            End Get
        End Property
        
        Friend ReadOnly Property Var1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVar1
            End Get
        End Property
        
        Friend ReadOnly Property Var2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVar2
            End Get
        End Property
        
        Friend ReadOnly Property Var3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVar3
            End Get
        End Property
        
        Friend ReadOnly Property Var4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVar4
            End Get
        End Property
        
        Friend ReadOnly Property Var5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVar5
            End Get
        End Property
        
        Friend ReadOnly Property Var6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVar6
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As DataFtgRow
            Get
                Return CType(Me.Rows(index),DataFtgRow)
            End Get
        End Property
        
        Public Overloads Sub AddDataFtgRow(ByVal row As DataFtgRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddDataFtgRow( _
                    ByVal Calcium As Decimal,  _
                    ByVal F1Barsize As String,  _
                    ByVal F1Bulk As String,  _
                    ByVal F1Dowel As String,  _
                    ByVal F1Hbar As String,  _
                    ByVal F1LF As String,  _
                    ByVal F1PPCY As String,  _
                    ByVal F1PPFt As String,  _
                    ByVal F1Size As String,  _
                    ByVal F1Waste As String,  _
                    ByVal F2Barsize As String,  _
                    ByVal F2Bulk As String,  _
                    ByVal F2Dowel As String,  _
                    ByVal F2HBar As String,  _
                    ByVal F2LF As String,  _
                    ByVal F2PPCY As String,  _
                    ByVal F2PPFt As String,  _
                    ByVal F2Size As String,  _
                    ByVal F2Waste As String,  _
                    ByVal FtgTotConc As String,  _
                    ByVal HiStrength As Decimal,  _
                    ByVal HW As Decimal,  _
                    ByVal IdNumber As Integer,  _
                    ByVal PierPriceEa As String,  _
                    ByVal PierSize As String,  _
                    ByVal PiersNo As String,  _
                    ByVal PierTotConc As String,  _
                    ByVal PierTotPrice As String,  _
                    ByVal PumpTruck As Decimal,  _
                    ByVal ReBarAddCost As Decimal,  _
                    ByVal TotBar1 As String,  _
                    ByVal TotBar2 As String,  _
                    ByVal TotConc As String,  _
                    ByVal Var1 As String,  _
                    ByVal Var2 As String,  _
                    ByVal Var3 As String,  _
                    ByVal Var4 As String,  _
                    ByVal Var5 As String,  _
                    ByVal Var6 As String) As DataFtgRow
            Dim rowDataFtgRow As DataFtgRow = CType(Me.NewRow,DataFtgRow)
            Dim columnValuesArray() As Object = New Object() {Calcium, F1Barsize, F1Bulk, F1Dowel, F1Hbar, F1LF, F1PPCY, F1PPFt, F1Size, F1Waste, F2Barsize, F2Bulk, F2Dowel, F2HBar, F2LF, F2PPCY, F2PPFt, F2Size, F2Waste, FtgTotConc, HiStrength, HW, IdNumber, PierPriceEa, PierSize, PiersNo, PierTotConc, PierTotPrice, PumpTruck, ReBarAddCost, TotBar1, TotBar2, TotConc, Var1, Var2, Var3, Var4, Var5, Var6}
            rowDataFtgRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataFtgRow)
            Return rowDataFtgRow
        End Function
        
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As DataFtgRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),DataFtgRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataFtgDataTable = CType(MyBase.Clone,DataFtgDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataFtgDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnCalcium = MyBase.Columns("Calcium")
            Me.columnF1Barsize = MyBase.Columns("F1Barsize")
            Me.columnF1Bulk = MyBase.Columns("F1Bulk")
            Me.columnF1Dowel = MyBase.Columns("F1Dowel")
            Me.columnF1Hbar = MyBase.Columns("F1Hbar")
            Me.columnF1LF = MyBase.Columns("F1LF")
            Me.columnF1PPCY = MyBase.Columns("F1PPCY")
            Me.columnF1PPFt = MyBase.Columns("F1PPFt")
            Me.columnF1Size = MyBase.Columns("F1Size")
            Me.columnF1Waste = MyBase.Columns("F1Waste")
            Me.columnF2Barsize = MyBase.Columns("F2Barsize")
            Me.columnF2Bulk = MyBase.Columns("F2Bulk")
            Me.columnF2Dowel = MyBase.Columns("F2Dowel")
            Me.columnF2HBar = MyBase.Columns("F2HBar")
            Me.columnF2LF = MyBase.Columns("F2LF")
            Me.columnF2PPCY = MyBase.Columns("F2PPCY")
            Me.columnF2PPFt = MyBase.Columns("F2PPFt")
            Me.columnF2Size = MyBase.Columns("F2Size")
            Me.columnF2Waste = MyBase.Columns("F2Waste")
            Me.columnFtgTotConc = MyBase.Columns("FtgTotConc")
            Me.columnHiStrength = MyBase.Columns("HiStrength")
            Me.columnHW = MyBase.Columns("HW")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
            Me.columnPierPriceEa = MyBase.Columns("PierPriceEa")
            Me.columnPierSize = MyBase.Columns("PierSize")
            Me.columnPiersNo = MyBase.Columns("PiersNo")
            Me.columnPierTotConc = MyBase.Columns("PierTotConc")
            Me.columnPierTotPrice = MyBase.Columns("PierTotPrice")
            Me.columnPumpTruck = MyBase.Columns("PumpTruck")
            Me.columnReBarAddCost = MyBase.Columns("ReBarAddCost")
            Me.columnTotBar1 = MyBase.Columns("TotBar1")
            Me.columnTotBar2 = MyBase.Columns("TotBar2")
            Me.columnTotConc = MyBase.Columns("TotConc")
            Me.columnVar1 = MyBase.Columns("Var1")
            Me.columnVar2 = MyBase.Columns("Var2")
            Me.columnVar3 = MyBase.Columns("Var3")
            Me.columnVar4 = MyBase.Columns("Var4")
            Me.columnVar5 = MyBase.Columns("Var5")
            Me.columnVar6 = MyBase.Columns("Var6")
        End Sub
        
        Private Sub InitClass()
            Me.columnCalcium = New Global.System.Data.DataColumn("Calcium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcium)
            Me.columnF1Barsize = New Global.System.Data.DataColumn("F1Barsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Barsize)
            Me.columnF1Bulk = New Global.System.Data.DataColumn("F1Bulk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Bulk)
            Me.columnF1Dowel = New Global.System.Data.DataColumn("F1Dowel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Dowel)
            Me.columnF1Hbar = New Global.System.Data.DataColumn("F1Hbar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Hbar)
            Me.columnF1LF = New Global.System.Data.DataColumn("F1LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1LF)
            Me.columnF1PPCY = New Global.System.Data.DataColumn("F1PPCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1PPCY)
            Me.columnF1PPFt = New Global.System.Data.DataColumn("F1PPFt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1PPFt)
            Me.columnF1Size = New Global.System.Data.DataColumn("F1Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Size)
            Me.columnF1Waste = New Global.System.Data.DataColumn("F1Waste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Waste)
            Me.columnF2Barsize = New Global.System.Data.DataColumn("F2Barsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Barsize)
            Me.columnF2Bulk = New Global.System.Data.DataColumn("F2Bulk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Bulk)
            Me.columnF2Dowel = New Global.System.Data.DataColumn("F2Dowel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Dowel)
            Me.columnF2HBar = New Global.System.Data.DataColumn("F2HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2HBar)
            Me.columnF2LF = New Global.System.Data.DataColumn("F2LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2LF)
            Me.columnF2PPCY = New Global.System.Data.DataColumn("F2PPCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2PPCY)
            Me.columnF2PPFt = New Global.System.Data.DataColumn("F2PPFt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2PPFt)
            Me.columnF2Size = New Global.System.Data.DataColumn("F2Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Size)
            Me.columnF2Waste = New Global.System.Data.DataColumn("F2Waste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Waste)
            Me.columnFtgTotConc = New Global.System.Data.DataColumn("FtgTotConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFtgTotConc)
            Me.columnHiStrength = New Global.System.Data.DataColumn("HiStrength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiStrength)
            Me.columnHW = New Global.System.Data.DataColumn("HW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHW)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.columnPierPriceEa = New Global.System.Data.DataColumn("PierPriceEa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPierPriceEa)
            Me.columnPierSize = New Global.System.Data.DataColumn("PierSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPierSize)
            Me.columnPiersNo = New Global.System.Data.DataColumn("PiersNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPiersNo)
            Me.columnPierTotConc = New Global.System.Data.DataColumn("PierTotConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPierTotConc)
            Me.columnPierTotPrice = New Global.System.Data.DataColumn("PierTotPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPierTotPrice)
            Me.columnPumpTruck = New Global.System.Data.DataColumn("PumpTruck", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpTruck)
            Me.columnReBarAddCost = New Global.System.Data.DataColumn("ReBarAddCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReBarAddCost)
            Me.columnTotBar1 = New Global.System.Data.DataColumn("TotBar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotBar1)
            Me.columnTotBar2 = New Global.System.Data.DataColumn("TotBar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotBar2)
            Me.columnTotConc = New Global.System.Data.DataColumn("TotConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotConc)
            Me.columnVar1 = New Global.System.Data.DataColumn("Var1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar1)
            Me.columnVar2 = New Global.System.Data.DataColumn("Var2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar2)
            Me.columnVar3 = New Global.System.Data.DataColumn("Var3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar3)
            Me.columnVar4 = New Global.System.Data.DataColumn("Var4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar4)
            Me.columnVar5 = New Global.System.Data.DataColumn("Var5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar5)
            Me.columnVar6 = New Global.System.Data.DataColumn("Var6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.Unique = true
        End Sub
        
        Public Function NewDataFtgRow() As DataFtgRow
            Return CType(Me.NewRow,DataFtgRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataFtgRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataFtgRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataFtgRowChanged(Me, New DataFtgRowChangeEvent(CType(e.Row,DataFtgRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataFtgRowChanging(Me, New DataFtgRowChangeEvent(CType(e.Row,DataFtgRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataFtgRowDeleted(Me, New DataFtgRowChangeEvent(CType(e.Row,DataFtgRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataFtgRowDeleting(Me, New DataFtgRowChangeEvent(CType(e.Row,DataFtgRow), e.Action))
        End Sub
        
        Public Sub RemoveDataFtgRow(ByVal row As DataFtgRow)
            Me.Rows.Remove(row)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DataFtgRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataFtg As DataFtgDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataFtg = CType(Me.Table,DataFtgDataTable)
        End Sub
        
        Public Property Calcium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.CalciumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.CalciumColumn) = value
            End Set
        End Property
        
        Public Property F1Barsize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1BarsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1BarsizeColumn) = value
            End Set
        End Property
        
        Public Property F1Bulk() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1BulkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1BulkColumn) = value
            End Set
        End Property
        
        Public Property F1Dowel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1DowelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1DowelColumn) = value
            End Set
        End Property
        
        Public Property F1Hbar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1HbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1HbarColumn) = value
            End Set
        End Property
        
        Public Property F1LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1LFColumn) = value
            End Set
        End Property
        
        Public Property F1PPCY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1PPCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1PPCYColumn) = value
            End Set
        End Property
        
        Public Property F1PPFt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1PPFtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1PPFtColumn) = value
            End Set
        End Property
        
        Public Property F1Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1SizeColumn) = value
            End Set
        End Property
        
        Public Property F1Waste() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F1WasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F1WasteColumn) = value
            End Set
        End Property
        
        Public Property F2Barsize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2BarsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2BarsizeColumn) = value
            End Set
        End Property
        
        Public Property F2Bulk() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2BulkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2BulkColumn) = value
            End Set
        End Property
        
        Public Property F2Dowel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2DowelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2DowelColumn) = value
            End Set
        End Property
        
        Public Property F2HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2HBarColumn) = value
            End Set
        End Property
        
        Public Property F2LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2LFColumn) = value
            End Set
        End Property
        
        Public Property F2PPCY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2PPCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2PPCYColumn) = value
            End Set
        End Property
        
        Public Property F2PPFt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2PPFtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2PPFtColumn) = value
            End Set
        End Property
        
        Public Property F2Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2SizeColumn) = value
            End Set
        End Property
        
        Public Property F2Waste() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.F2WasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.F2WasteColumn) = value
            End Set
        End Property
        
        Public Property FtgTotConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.FtgTotConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.FtgTotConcColumn) = value
            End Set
        End Property
        
        Public Property HiStrength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.HiStrengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.HiStrengthColumn) = value
            End Set
        End Property
        
        Public Property HW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.HWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.HWColumn) = value
            End Set
        End Property
        
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableDataFtg.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDataFtg.IdNumberColumn) = value
            End Set
        End Property
        
        Public Property PierPriceEa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.PierPriceEaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.PierPriceEaColumn) = value
            End Set
        End Property
        
        Public Property PierSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.PierSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.PierSizeColumn) = value
            End Set
        End Property
        
        Public Property PiersNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.PiersNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.PiersNoColumn) = value
            End Set
        End Property
        
        Public Property PierTotConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.PierTotConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.PierTotConcColumn) = value
            End Set
        End Property
        
        Public Property PierTotPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.PierTotPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.PierTotPriceColumn) = value
            End Set
        End Property
        
        Public Property PumpTruck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.PumpTruckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.PumpTruckColumn) = value
            End Set
        End Property
        
        Public Property ReBarAddCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.ReBarAddCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.ReBarAddCostColumn) = value
            End Set
        End Property
        
        Public Property TotBar1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.TotBar1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.TotBar1Column) = value
            End Set
        End Property
        
        Public Property TotBar2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.TotBar2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.TotBar2Column) = value
            End Set
        End Property
        
        Public Property TotConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.TotConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.TotConcColumn) = value
            End Set
        End Property
        
        Public Property Var1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.Var1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.Var1Column) = value
            End Set
        End Property
        
        Public Property Var2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.Var2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.Var2Column) = value
            End Set
        End Property
        
        Public Property Var3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.Var3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.Var3Column) = value
            End Set
        End Property
        
        Public Property Var4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.Var4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.Var4Column) = value
            End Set
        End Property
        
        Public Property Var5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.Var5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.Var5Column) = value
            End Set
        End Property
        
        Public Property Var6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFtg.Var6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFtg.Var6Column) = value
            End Set
        End Property
        
        Public Function IsCalciumNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.CalciumColumn)
        End Function
        
        Public Sub SetCalciumNull()
            Me(Me.tableDataFtg.CalciumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1BarsizeNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1BarsizeColumn)
        End Function
        
        Public Sub SetF1BarsizeNull()
            Me(Me.tableDataFtg.F1BarsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1BulkNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1BulkColumn)
        End Function
        
        Public Sub SetF1BulkNull()
            Me(Me.tableDataFtg.F1BulkColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1DowelNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1DowelColumn)
        End Function
        
        Public Sub SetF1DowelNull()
            Me(Me.tableDataFtg.F1DowelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1HbarNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1HbarColumn)
        End Function
        
        Public Sub SetF1HbarNull()
            Me(Me.tableDataFtg.F1HbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1LFNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1LFColumn)
        End Function
        
        Public Sub SetF1LFNull()
            Me(Me.tableDataFtg.F1LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1PPCYNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1PPCYColumn)
        End Function
        
        Public Sub SetF1PPCYNull()
            Me(Me.tableDataFtg.F1PPCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1PPFtNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1PPFtColumn)
        End Function
        
        Public Sub SetF1PPFtNull()
            Me(Me.tableDataFtg.F1PPFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1SizeColumn)
        End Function
        
        Public Sub SetF1SizeNull()
            Me(Me.tableDataFtg.F1SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF1WasteNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F1WasteColumn)
        End Function
        
        Public Sub SetF1WasteNull()
            Me(Me.tableDataFtg.F1WasteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2BarsizeNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2BarsizeColumn)
        End Function
        
        Public Sub SetF2BarsizeNull()
            Me(Me.tableDataFtg.F2BarsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2BulkNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2BulkColumn)
        End Function
        
        Public Sub SetF2BulkNull()
            Me(Me.tableDataFtg.F2BulkColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2DowelNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2DowelColumn)
        End Function
        
        Public Sub SetF2DowelNull()
            Me(Me.tableDataFtg.F2DowelColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2HBarColumn)
        End Function
        
        Public Sub SetF2HBarNull()
            Me(Me.tableDataFtg.F2HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2LFNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2LFColumn)
        End Function
        
        Public Sub SetF2LFNull()
            Me(Me.tableDataFtg.F2LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2PPCYNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2PPCYColumn)
        End Function
        
        Public Sub SetF2PPCYNull()
            Me(Me.tableDataFtg.F2PPCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2PPFtNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2PPFtColumn)
        End Function
        
        Public Sub SetF2PPFtNull()
            Me(Me.tableDataFtg.F2PPFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2SizeColumn)
        End Function
        
        Public Sub SetF2SizeNull()
            Me(Me.tableDataFtg.F2SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsF2WasteNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.F2WasteColumn)
        End Function
        
        Public Sub SetF2WasteNull()
            Me(Me.tableDataFtg.F2WasteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFtgTotConcNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.FtgTotConcColumn)
        End Function
        
        Public Sub SetFtgTotConcNull()
            Me(Me.tableDataFtg.FtgTotConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHiStrengthNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.HiStrengthColumn)
        End Function
        
        Public Sub SetHiStrengthNull()
            Me(Me.tableDataFtg.HiStrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHWNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.HWColumn)
        End Function
        
        Public Sub SetHWNull()
            Me(Me.tableDataFtg.HWColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPierPriceEaNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.PierPriceEaColumn)
        End Function
        
        Public Sub SetPierPriceEaNull()
            Me(Me.tableDataFtg.PierPriceEaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPierSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.PierSizeColumn)
        End Function
        
        Public Sub SetPierSizeNull()
            Me(Me.tableDataFtg.PierSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPiersNoNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.PiersNoColumn)
        End Function
        
        Public Sub SetPiersNoNull()
            Me(Me.tableDataFtg.PiersNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPierTotConcNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.PierTotConcColumn)
        End Function
        
        Public Sub SetPierTotConcNull()
            Me(Me.tableDataFtg.PierTotConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPierTotPriceNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.PierTotPriceColumn)
        End Function
        
        Public Sub SetPierTotPriceNull()
            Me(Me.tableDataFtg.PierTotPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPumpTruckNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.PumpTruckColumn)
        End Function
        
        Public Sub SetPumpTruckNull()
            Me(Me.tableDataFtg.PumpTruckColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsReBarAddCostNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.ReBarAddCostColumn)
        End Function
        
        Public Sub SetReBarAddCostNull()
            Me(Me.tableDataFtg.ReBarAddCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotBar1Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.TotBar1Column)
        End Function
        
        Public Sub SetTotBar1Null()
            Me(Me.tableDataFtg.TotBar1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotBar2Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.TotBar2Column)
        End Function
        
        Public Sub SetTotBar2Null()
            Me(Me.tableDataFtg.TotBar2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotConcNull() As Boolean
            Return Me.IsNull(Me.tableDataFtg.TotConcColumn)
        End Function
        
        Public Sub SetTotConcNull()
            Me(Me.tableDataFtg.TotConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVar1Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.Var1Column)
        End Function
        
        Public Sub SetVar1Null()
            Me(Me.tableDataFtg.Var1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVar2Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.Var2Column)
        End Function
        
        Public Sub SetVar2Null()
            Me(Me.tableDataFtg.Var2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVar3Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.Var3Column)
        End Function
        
        Public Sub SetVar3Null()
            Me(Me.tableDataFtg.Var3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVar4Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.Var4Column)
        End Function
        
        Public Sub SetVar4Null()
            Me(Me.tableDataFtg.Var4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVar5Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.Var5Column)
        End Function
        
        Public Sub SetVar5Null()
            Me(Me.tableDataFtg.Var5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVar6Null() As Boolean
            Return Me.IsNull(Me.tableDataFtg.Var6Column)
        End Function
        
        Public Sub SetVar6Null()
            Me(Me.tableDataFtg.Var6Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DataFtgRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataFtgRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DataFtgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DataFtgRow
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
    
    Partial Public Class DataSlabDataTable
        
        Public Event DataSlabRowChanged As DataSlabRowChangeEventHandler
        
        Public Event DataSlabRowChanging As DataSlabRowChangeEventHandler
        
        Public Event DataSlabRowDeleted As DataSlabRowChangeEventHandler
        
        Public Event DataSlabRowDeleting As DataSlabRowChangeEventHandler
        
        Private columnbt1depth As Global.System.Data.DataColumn
        
        Private columnbt1dia As Global.System.Data.DataColumn
        
        Private columnbt2depth As Global.System.Data.DataColumn
        
        Private columnbt2dia As Global.System.Data.DataColumn
        
        Private columnbtTcy As Global.System.Data.DataColumn
        
        Private columncalcium As Global.System.Data.DataColumn
        
        Private columnhistrength As Global.System.Data.DataColumn
        
        Private columnhotwater As Global.System.Data.DataColumn
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        Private columnPolyAddl As Global.System.Data.DataColumn
        
        Private columnPolyCost As Global.System.Data.DataColumn
        
        Private columnpsf As Global.System.Data.DataColumn
        
        Private columnpt As Global.System.Data.DataColumn
        
        Private columnptcy As Global.System.Data.DataColumn
        
        Private columnpump As Global.System.Data.DataColumn
        
        Private columnpw As Global.System.Data.DataColumn
        
        Private columnReBarAddl As Global.System.Data.DataColumn
        
        Private columnS1BarSize As Global.System.Data.DataColumn
        
        Private columnS1HBar As Global.System.Data.DataColumn
        
        Private columnS1HLf As Global.System.Data.DataColumn
        
        Private columns1HSize As Global.System.Data.DataColumn
        
        Private columns1SF As Global.System.Data.DataColumn
        
        Private columns1T As Global.System.Data.DataColumn
        
        Private columns1tcy As Global.System.Data.DataColumn
        
        Private columns1W As Global.System.Data.DataColumn
        
        Private columnS2BarSize As Global.System.Data.DataColumn
        
        Private columnS2HBar As Global.System.Data.DataColumn
        
        Private columnS2HLF As Global.System.Data.DataColumn
        
        Private columnS2HSize As Global.System.Data.DataColumn
        
        Private columns2sf As Global.System.Data.DataColumn
        
        Private columns2t As Global.System.Data.DataColumn
        
        Private columns2tcy As Global.System.Data.DataColumn
        
        Private columns2w As Global.System.Data.DataColumn
        
        Private columnS3BarSize As Global.System.Data.DataColumn
        
        Private columnS3HBar As Global.System.Data.DataColumn
        
        Private columnS3HLF As Global.System.Data.DataColumn
        
        Private columnS3HSize As Global.System.Data.DataColumn
        
        Private columns3sf As Global.System.Data.DataColumn
        
        Private columns3t As Global.System.Data.DataColumn
        
        Private columns3tcy As Global.System.Data.DataColumn
        
        Private columns3w As Global.System.Data.DataColumn
        
        Private columntotalconc As Global.System.Data.DataColumn
        
        Private columntotpoly As Global.System.Data.DataColumn
        
        Private columnTotSBar3 As Global.System.Data.DataColumn
        
        Private columnTotSBar4 As Global.System.Data.DataColumn
        
        Private columnTotSBar5 As Global.System.Data.DataColumn
        
        Private columnTotSBar6 As Global.System.Data.DataColumn
        
        Private columntotwire As Global.System.Data.DataColumn
        
        Private columnWireAddl As Global.System.Data.DataColumn
        
        Private columnWireCost As Global.System.Data.DataColumn
        
        Private columnwwsf As Global.System.Data.DataColumn
        
        Private columnwwt As Global.System.Data.DataColumn
        
        Private columnwwtcy As Global.System.Data.DataColumn
        
        Private columnwww As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("DataSlab")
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
        
        Friend ReadOnly Property bt1depthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbt1depth
            End Get
        End Property
        
        Friend ReadOnly Property bt1diaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbt1dia
            End Get
        End Property
        
        Friend ReadOnly Property bt2depthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbt2depth
            End Get
        End Property
        
        Friend ReadOnly Property bt2diaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbt2dia
            End Get
        End Property
        
        Friend ReadOnly Property btTcyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtTcy
            End Get
        End Property
        
        Friend ReadOnly Property calciumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalcium
            End Get
        End Property
        
        Friend ReadOnly Property histrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhistrength
            End Get
        End Property
        
        Friend ReadOnly Property hotwaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhotwater
            End Get
        End Property
        
        Friend ReadOnly Property IdNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNumber
            End Get
        End Property
        
        Friend ReadOnly Property PolyAddlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolyAddl
            End Get
        End Property
        
        Friend ReadOnly Property PolyCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolyCost
            End Get
        End Property
        
        Friend ReadOnly Property psfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpsf
            End Get
        End Property
        
        Friend ReadOnly Property ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpt
            End Get
        End Property
        
        Friend ReadOnly Property ptcyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptcy
            End Get
        End Property
        
        Friend ReadOnly Property pumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpump
            End Get
        End Property
        
        Friend ReadOnly Property pwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpw
            End Get
        End Property
        
        Friend ReadOnly Property ReBarAddlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReBarAddl
            End Get
        End Property
        
        Friend ReadOnly Property S1BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1BarSize
            End Get
        End Property
        
        Friend ReadOnly Property S1HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1HBar
            End Get
        End Property
        
        Friend ReadOnly Property S1HLfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1HLf
            End Get
        End Property
        
        Friend ReadOnly Property s1HSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns1HSize
            End Get
        End Property
        
        Friend ReadOnly Property s1SFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns1SF
            End Get
        End Property
        
        Friend ReadOnly Property s1TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns1T
            End Get
        End Property
        
        Friend ReadOnly Property s1tcyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns1tcy
            End Get
        End Property
        
        Friend ReadOnly Property s1WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns1W
            End Get
        End Property
        
        Friend ReadOnly Property S2BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2BarSize
            End Get
        End Property
        
        Friend ReadOnly Property S2HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2HBar
            End Get
        End Property
        
        Friend ReadOnly Property S2HLFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2HLF
            End Get
        End Property
        
        Friend ReadOnly Property S2HSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2HSize
            End Get
        End Property
        
        Friend ReadOnly Property s2sfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns2sf
            End Get
        End Property
        
        Friend ReadOnly Property s2tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns2t
            End Get
        End Property
        
        Friend ReadOnly Property s2tcyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns2tcy
            End Get
        End Property
        
        Friend ReadOnly Property s2wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns2w
            End Get
        End Property
        
        Friend ReadOnly Property S3BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3BarSize
            End Get
        End Property
        
        Friend ReadOnly Property S3HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3HBar
            End Get
        End Property
        
        Friend ReadOnly Property S3HLFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3HLF
            End Get
        End Property
        
        Friend ReadOnly Property S3HSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3HSize
            End Get
        End Property
        
        Friend ReadOnly Property s3sfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns3sf
            End Get
        End Property
        
        Friend ReadOnly Property s3tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns3t
            End Get
        End Property
        
        Friend ReadOnly Property s3tcyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns3tcy
            End Get
        End Property
        
        Friend ReadOnly Property s3wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns3w
            End Get
        End Property
        
        Friend ReadOnly Property totalconcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalconc
            End Get
        End Property
        
        Friend ReadOnly Property totpolyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotpoly
            End Get
        End Property
        
        Friend ReadOnly Property TotSBar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotSBar3
            End Get
        End Property
        
        Friend ReadOnly Property TotSBar4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotSBar4
            End Get
        End Property
        
        Friend ReadOnly Property TotSBar5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotSBar5
            End Get
        End Property
        
        Friend ReadOnly Property TotSBar6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotSBar6
            End Get
        End Property
        
        Friend ReadOnly Property totwireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotwire
            End Get
        End Property
        
        Friend ReadOnly Property WireAddlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWireAddl
            End Get
        End Property
        
        Friend ReadOnly Property WireCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWireCost
            End Get
        End Property
        
        Friend ReadOnly Property wwsfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwwsf
            End Get
        End Property
        
        Friend ReadOnly Property wwtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwwt
            End Get
        End Property
        
        Friend ReadOnly Property wwtcyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwwtcy
            End Get
        End Property
        
        Friend ReadOnly Property wwwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwww
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As DataSlabRow
            Get
                Return CType(Me.Rows(index),DataSlabRow)
            End Get
        End Property
        
        Public Overloads Sub AddDataSlabRow(ByVal row As DataSlabRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddDataSlabRow( _
                    ByVal bt1depth As String,  _
                    ByVal bt1dia As String,  _
                    ByVal bt2depth As String,  _
                    ByVal bt2dia As String,  _
                    ByVal btTcy As String,  _
                    ByVal calcium As Boolean,  _
                    ByVal histrength As Boolean,  _
                    ByVal hotwater As Boolean,  _
                    ByVal IdNumber As Integer,  _
                    ByVal PolyAddl As Boolean,  _
                    ByVal PolyCost As String,  _
                    ByVal psf As String,  _
                    ByVal pt As String,  _
                    ByVal ptcy As String,  _
                    ByVal pump As Boolean,  _
                    ByVal pw As String,  _
                    ByVal ReBarAddl As Boolean,  _
                    ByVal S1BarSize As String,  _
                    ByVal S1HBar As String,  _
                    ByVal S1HLf As String,  _
                    ByVal s1HSize As String,  _
                    ByVal s1SF As String,  _
                    ByVal s1T As String,  _
                    ByVal s1tcy As String,  _
                    ByVal s1W As String,  _
                    ByVal S2BarSize As String,  _
                    ByVal S2HBar As String,  _
                    ByVal S2HLF As String,  _
                    ByVal S2HSize As String,  _
                    ByVal s2sf As String,  _
                    ByVal s2t As String,  _
                    ByVal s2tcy As String,  _
                    ByVal s2w As String,  _
                    ByVal S3BarSize As String,  _
                    ByVal S3HBar As String,  _
                    ByVal S3HLF As String,  _
                    ByVal S3HSize As String,  _
                    ByVal s3sf As String,  _
                    ByVal s3t As String,  _
                    ByVal s3tcy As String,  _
                    ByVal s3w As String,  _
                    ByVal totalconc As String,  _
                    ByVal totpoly As String,  _
                    ByVal TotSBar3 As String,  _
                    ByVal TotSBar4 As String,  _
                    ByVal TotSBar5 As String,  _
                    ByVal TotSBar6 As String,  _
                    ByVal totwire As String,  _
                    ByVal WireAddl As Boolean,  _
                    ByVal WireCost As String,  _
                    ByVal wwsf As String,  _
                    ByVal wwt As String,  _
                    ByVal wwtcy As String,  _
                    ByVal www As String) As DataSlabRow
            Dim rowDataSlabRow As DataSlabRow = CType(Me.NewRow,DataSlabRow)
            Dim columnValuesArray() As Object = New Object() {bt1depth, bt1dia, bt2depth, bt2dia, btTcy, calcium, histrength, hotwater, IdNumber, PolyAddl, PolyCost, psf, pt, ptcy, pump, pw, ReBarAddl, S1BarSize, S1HBar, S1HLf, s1HSize, s1SF, s1T, s1tcy, s1W, S2BarSize, S2HBar, S2HLF, S2HSize, s2sf, s2t, s2tcy, s2w, S3BarSize, S3HBar, S3HLF, S3HSize, s3sf, s3t, s3tcy, s3w, totalconc, totpoly, TotSBar3, TotSBar4, TotSBar5, TotSBar6, totwire, WireAddl, WireCost, wwsf, wwt, wwtcy, www}
            rowDataSlabRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataSlabRow)
            Return rowDataSlabRow
        End Function
        
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As DataSlabRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),DataSlabRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataSlabDataTable = CType(MyBase.Clone,DataSlabDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataSlabDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnbt1depth = MyBase.Columns("bt1depth")
            Me.columnbt1dia = MyBase.Columns("bt1dia")
            Me.columnbt2depth = MyBase.Columns("bt2depth")
            Me.columnbt2dia = MyBase.Columns("bt2dia")
            Me.columnbtTcy = MyBase.Columns("btTcy")
            Me.columncalcium = MyBase.Columns("calcium")
            Me.columnhistrength = MyBase.Columns("histrength")
            Me.columnhotwater = MyBase.Columns("hotwater")
            Me.columnIdNumber = MyBase.Columns("IdNumber")
            Me.columnPolyAddl = MyBase.Columns("PolyAddl")
            Me.columnPolyCost = MyBase.Columns("PolyCost")
            Me.columnpsf = MyBase.Columns("psf")
            Me.columnpt = MyBase.Columns("pt")
            Me.columnptcy = MyBase.Columns("ptcy")
            Me.columnpump = MyBase.Columns("pump")
            Me.columnpw = MyBase.Columns("pw")
            Me.columnReBarAddl = MyBase.Columns("ReBarAddl")
            Me.columnS1BarSize = MyBase.Columns("S1BarSize")
            Me.columnS1HBar = MyBase.Columns("S1HBar")
            Me.columnS1HLf = MyBase.Columns("S1HLf")
            Me.columns1HSize = MyBase.Columns("s1HSize")
            Me.columns1SF = MyBase.Columns("s1SF")
            Me.columns1T = MyBase.Columns("s1T")
            Me.columns1tcy = MyBase.Columns("s1tcy")
            Me.columns1W = MyBase.Columns("s1W")
            Me.columnS2BarSize = MyBase.Columns("S2BarSize")
            Me.columnS2HBar = MyBase.Columns("S2HBar")
            Me.columnS2HLF = MyBase.Columns("S2HLF")
            Me.columnS2HSize = MyBase.Columns("S2HSize")
            Me.columns2sf = MyBase.Columns("s2sf")
            Me.columns2t = MyBase.Columns("s2t")
            Me.columns2tcy = MyBase.Columns("s2tcy")
            Me.columns2w = MyBase.Columns("s2w")
            Me.columnS3BarSize = MyBase.Columns("S3BarSize")
            Me.columnS3HBar = MyBase.Columns("S3HBar")
            Me.columnS3HLF = MyBase.Columns("S3HLF")
            Me.columnS3HSize = MyBase.Columns("S3HSize")
            Me.columns3sf = MyBase.Columns("s3sf")
            Me.columns3t = MyBase.Columns("s3t")
            Me.columns3tcy = MyBase.Columns("s3tcy")
            Me.columns3w = MyBase.Columns("s3w")
            Me.columntotalconc = MyBase.Columns("totalconc")
            Me.columntotpoly = MyBase.Columns("totpoly")
            Me.columnTotSBar3 = MyBase.Columns("TotSBar3")
            Me.columnTotSBar4 = MyBase.Columns("TotSBar4")
            Me.columnTotSBar5 = MyBase.Columns("TotSBar5")
            Me.columnTotSBar6 = MyBase.Columns("TotSBar6")
            Me.columntotwire = MyBase.Columns("totwire")
            Me.columnWireAddl = MyBase.Columns("WireAddl")
            Me.columnWireCost = MyBase.Columns("WireCost")
            Me.columnwwsf = MyBase.Columns("wwsf")
            Me.columnwwt = MyBase.Columns("wwt")
            Me.columnwwtcy = MyBase.Columns("wwtcy")
            Me.columnwww = MyBase.Columns("www")
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DataWallRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataWallRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DataWallRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DataWallRow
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
    
    Partial Public Class DataWalls2DataTable
        
        Public Event DataWalls2RowChanged As DataWalls2RowChangeEventHandler
        
        Public Event DataWalls2RowChanging As DataWalls2RowChangeEventHandler
        
        Public Event DataWalls2RowDeleted As DataWalls2RowChangeEventHandler
        
        Public Event DataWalls2RowDeleting As DataWalls2RowChangeEventHandler
        
        Private columnIdNumber As Global.System.Data.DataColumn
        
        Private columnW6BarSize As Global.System.Data.DataColumn
        
        Private columnW6Drain As Global.System.Data.DataColumn
        
        Private columnW6HBar As Global.System.Data.DataColumn
        
        Private columnW6Insul As Global.System.Data.DataColumn
        
        Private columnW6Ledge As Global.System.Data.DataColumn
        
        Private columnW6LF As Global.System.Data.DataColumn
        
        Private columnW6Size As Global.System.Data.DataColumn
        
        Private columnW6Stack As Global.System.Data.DataColumn
        
        Private columnW6TConc As Global.System.Data.DataColumn
        
        Private columnW6VertSpace As Global.System.Data.DataColumn
        
        Private columnW6Wind1 As Global.System.Data.DataColumn
        
        Private columnW6Wind2 As Global.System.Data.DataColumn
        
        Private columnW7BarSize As Global.System.Data.DataColumn
        
        Private columnW7Drain As Global.System.Data.DataColumn
        
        Private columnW7HBar As Global.System.Data.DataColumn
        
        Private columnW7Insul As Global.System.Data.DataColumn
        
        Private columnW7Ledge As Global.System.Data.DataColumn
        
        Private columnW7LF As Global.System.Data.DataColumn
        
        Private columnW7Size As Global.System.Data.DataColumn
        
        Private columnW7Stack As Global.System.Data.DataColumn
        
        Private columnW7TConc As Global.System.Data.DataColumn
        
        Private columnW7VertSpace As Global.System.Data.DataColumn
        
        Private columnW7Wind1 As Global.System.Data.DataColumn
        
        Private columnW7Wind2 As Global.System.Data.DataColumn
        
        Private columnW8BarSize As Global.System.Data.DataColumn
        
        Private columnW8Drain As Global.System.Data.DataColumn
        
        Private columnW8HBar As Global.System.Data.DataColumn
        
        Private columnW8Insul As Global.System.Data.DataColumn
        
        Private columnW8Ledge As Global.System.Data.DataColumn
        
        Private columnW8LF As Global.System.Data.DataColumn
        
        Private columnW8Size As Global.System.Data.DataColumn
        
        Private columnW8Stack As Global.System.Data.DataColumn
        
        Private columnW8TConc As Global.System.Data.DataColumn
        
        Private columnW8VertSpace As Global.System.Data.DataColumn
        
        Private columnW8Wind1 As Global.System.Data.DataColumn
        
        Private columnW8Wind2 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("DataWalls2")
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
        
        Friend ReadOnly Property W6BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W6DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Drain
            End Get
        End Property
        
        Friend ReadOnly Property W6HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6HBar
            End Get
        End Property
        
        Friend ReadOnly Property W6InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Insul
            End Get
        End Property
        
        Friend ReadOnly Property W6LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W6LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6LF
            End Get
        End Property
        
        Friend ReadOnly Property W6SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Size
            End Get
        End Property
        
        Friend ReadOnly Property W6StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Stack
            End Get
        End Property
        
        Friend ReadOnly Property W6TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6TConc
            End Get
        End Property
        
        Friend ReadOnly Property W6VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W6Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W6Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW6Wind2
            End Get
        End Property
        
        Friend ReadOnly Property W7BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W7DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Drain
            End Get
        End Property
        
        Friend ReadOnly Property W7HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7HBar
            End Get
        End Property
        
        Friend ReadOnly Property W7InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Insul
            End Get
        End Property
        
        Friend ReadOnly Property W7LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W7LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7LF
            End Get
        End Property
        
        Friend ReadOnly Property W7SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Size
            End Get
        End Property
        
        Friend ReadOnly Property W7StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Stack
            End Get
        End Property
        
        Friend ReadOnly Property W7TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7TConc
            End Get
        End Property
        
        Friend ReadOnly Property W7VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W7Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W7Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW7Wind2
            End Get
        End Property
        
        Friend ReadOnly Property W8BarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8BarSize
            End Get
        End Property
        
        Friend ReadOnly Property W8DrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Drain
            End Get
        End Property
        
        Friend ReadOnly Property W8HBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8HBar
            End Get
        End Property
        
        Friend ReadOnly Property W8InsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Insul
            End Get
        End Property
        
        Friend ReadOnly Property W8LedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Ledge
            End Get
        End Property
        
        Friend ReadOnly Property W8LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8LF
            End Get
        End Property
        
        Friend ReadOnly Property W8SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Size
            End Get
        End Property
        
        Friend ReadOnly Property W8StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Stack
            End Get
        End Property
        
        Friend ReadOnly Property W8TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8TConc
            End Get
        End Property
        
        Friend ReadOnly Property W8VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W8Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W8Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW8Wind2
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As DataWalls2Row
            Get
                Return CType(Me.Rows(index),DataWalls2Row)
            End Get
        End Property
        
        Public Overloads Sub AddDataWalls2Row(ByVal row As DataWalls2Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddDataWalls2Row( _
                    ByVal IdNumber As Integer,  _
                    ByVal W6BarSize As String,  _
                    ByVal W6Drain As Boolean,  _
                    ByVal W6HBar As String,  _
                    ByVal W6Insul As Boolean,  _
                    ByVal W6Ledge As Boolean,  _
                    ByVal W6LF As String,  _
                    ByVal W6Size As String,  _
                    ByVal W6Stack As Boolean,  _
                    ByVal W6TConc As String,  _
                    ByVal W6VertSpace As String,  _
                    ByVal W6Wind1 As String,  _
                    ByVal W6Wind2 As String,  _
                    ByVal W7BarSize As String,  _
                    ByVal W7Drain As Boolean,  _
                    ByVal W7HBar As String,  _
                    ByVal W7Insul As Boolean,  _
                    ByVal W7Ledge As Boolean,  _
                    ByVal W7LF As String,  _
                    ByVal W7Size As String,  _
                    ByVal W7Stack As Boolean,  _
                    ByVal W7TConc As String,  _
                    ByVal W7VertSpace As String,  _
                    ByVal W7Wind1 As String,  _
                    ByVal W7Wind2 As String,  _
                    ByVal W8BarSize As String,  _
                    ByVal W8Drain As Boolean,  _
                    ByVal W8HBar As String,  _
                    ByVal W8Insul As Boolean,  _
                    ByVal W8Ledge As Boolean,  _
                    ByVal W8LF As String,  _
                    ByVal W8Size As String,  _
                    ByVal W8Stack As Boolean,  _
                    ByVal W8TConc As String,  _
                    ByVal W8VertSpace As String,  _
                    ByVal W8Wind1 As String,  _
                    ByVal W8Wind2 As String) As DataWalls2Row
            Dim rowDataWalls2Row As DataWalls2Row = CType(Me.NewRow,DataWalls2Row)
            Dim columnValuesArray() As Object = New Object() {IdNumber, W6BarSize, W6Drain, W6HBar, W6Insul, W6Ledge, W6LF, W6Size, W6Stack, W6TConc, W6VertSpace, W6Wind1, W6Wind2, W7BarSize, W7Drain, W7HBar, W7Insul, W7Ledge, W7LF, W7Size, W7Stack, W7TConc, W7VertSpace, W7Wind1, W7Wind2, W8BarSize, W8Drain, W8HBar, W8Insul, W8Ledge, W8LF, W8Size, W8Stack, W8TConc, W8VertSpace, W8Wind1, W8Wind2}
            rowDataWalls2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataWalls2Row)
            Return rowDataWalls2Row
        End Function
        
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As DataWalls2Row
            Return CType(Me.Rows.Find(New Object() {IdNumber}),DataWalls2Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataWalls2DataTable = CType(MyBase.Clone,DataWalls2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataWalls2DataTable
        End Function
        
    End Class
    
    '''<summary>
    '''Row event argument class; only its handler delegate names it.
    '''</summary>
    Public Class CountPRowChangeEvent
        Inherits Global.System.EventArgs
    End Class
    
    '''<summary>
    '''Row event argument class; only its handler delegate names it.
    '''</summary>
    Public Class FtgPriceRowChangeEvent
        Inherits Global.System.EventArgs
    End Class
    
End Class
