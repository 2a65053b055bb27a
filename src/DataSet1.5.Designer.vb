Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataWallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property W5StackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Stack
            End Get
        End Property
        
        Friend ReadOnly Property W5TConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5TConc
            End Get
        End Property
        
        Friend ReadOnly Property W5VertSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5VertSpace
            End Get
        End Property
        
        Friend ReadOnly Property W5Wind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Wind1
            End Get
        End Property
        
        Friend ReadOnly Property W5Wind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW5Wind2
            End Get
        End Property
        
        Friend ReadOnly Property Wall2FTInsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWall2FTInsul
            End Get
        End Property
        
        Friend ReadOnly Property Wall4FTInsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWall4FTInsul
            End Get
        End Property
        
        Friend ReadOnly Property WallActualSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallActualSize
            End Get
        End Property
        
        Friend ReadOnly Property WallBarAddlCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallBarAddlCost
            End Get
        End Property
        
        Friend ReadOnly Property WallCalciumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallCalcium
            End Get
        End Property
        
        Friend ReadOnly Property WallHighStrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallHighStrength
            End Get
        End Property
        
        Friend ReadOnly Property WallHotWaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallHotWater
            End Get
        End Property
        
        Friend ReadOnly Property WallPumpTruckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallPumpTruck
            End Get
        End Property
        
        Friend ReadOnly Property WallTotal3BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotal3Bar
            End Get
        End Property
        
        Friend ReadOnly Property WallTotal4BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotal4Bar
            End Get
        End Property
        
        Friend ReadOnly Property WallTotal5BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotal5Bar
            End Get
        End Property
        
        Friend ReadOnly Property WallTotal6BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotal6Bar
            End Get
        End Property
        
        Friend ReadOnly Property WallTotalConcreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotalConcrete
            End Get
        End Property
        
        Friend ReadOnly Property WallTotalDrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotalDrain
            End Get
        End Property
        
        Friend ReadOnly Property WallTotalInsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotalInsul
            End Get
        End Property
        
        Friend ReadOnly Property WallTotalLedgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotalLedge
            End Get
        End Property
        
        Friend ReadOnly Property WallTotalWindow1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotalWindow1
            End Get
        End Property
        
        Friend ReadOnly Property WallTotalWindow2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWallTotalWindow2
            End Get
        End Property
        
        Friend ReadOnly Property WExtra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExtra1
            End Get
        End Property
        
        Friend ReadOnly Property WExtra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExtra2
            End Get
        End Property
        
        Friend ReadOnly Property WExtra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExtra3
            End Get
        End Property
        
        Friend ReadOnly Property WExtra4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExtra4
            End Get
        End Property
        
        Friend ReadOnly Property WExtra5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExtra5
            End Get
        End Property
        
        Friend ReadOnly Property WExtra6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWExtra6
            End Get
        End Property
        
        Friend ReadOnly Property WindowsAddlCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindowsAddlCost
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As DataWallRow
            Get
                Return CType(Me.Rows(index),DataWallRow)
            End Get
        End Property
        
        Public Overloads Sub AddDataWallRow(ByVal row As DataWallRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddDataWallRow( _
                    ByVal IdNumber As Integer,  _
                    ByVal ToolTip As Boolean,  _
                    ByVal W1BarSize As String,  _
                    ByVal W1Drain As Boolean,  _
                    ByVal W1HBar As String,  _
                    ByVal W1Insul As Boolean,  _
                    ByVal W1Ledge As Boolean,  _
                    ByVal W1LF As String,  _
                    ByVal W1Size As String,  _
                    ByVal W1Stack As Boolean,  _
                    ByVal W1TConc As String,  _
                    ByVal W1VertSpace As String,  _
                    ByVal W1Wind1 As String,  _
                    ByVal W1Wind2 As String,  _
                    ByVal W2BarSize As String,  _
                    ByVal W2Drain As Boolean,  _
                    ByVal W2HBar As String,  _
                    ByVal W2Insul As Boolean,  _
                    ByVal W2Ledge As Boolean,  _
                    ByVal W2LF As String,  _
                    ByVal W2Size As String,  _
                    ByVal W2Stack As Boolean,  _
                    ByVal W2TConc As String,  _
                    ByVal W2VertSpace As String,  _
                    ByVal W2Wind1 As String,  _
                    ByVal W2Wind2 As String,  _
                    ByVal W3BarSize As String,  _
                    ByVal W3Drain As Boolean,  _
                    ByVal W3HBar As String,  _
                    ByVal W3Insul As Boolean,  _
                    ByVal W3Ledge As Boolean,  _
                    ByVal W3LF As String,  _
                    ByVal W3Size As String,  _
                    ByVal W3Stack As Boolean,  _
                    ByVal W3TConc As String,  _
                    ByVal W3VertSpace As String,  _
                    ByVal W3Wind1 As String,  _
                    ByVal W3Wind2 As String,  _
                    ByVal W4BarSize As String,  _
                    ByVal W4Drain As Boolean,  _
                    ByVal W4HBar As String,  _
                    ByVal W4Insul As Boolean,  _
                    ByVal W4Ledge As Boolean,  _
                    ByVal W4LF As String,  _
                    ByVal W4Size As String,  _
                    ByVal W4Stack As Boolean,  _
                    ByVal W4TConc As String,  _
                    ByVal W4VertSpace As String,  _
                    ByVal W4Wind1 As String,  _
                    ByVal W4Wind2 As String,  _
                    ByVal W5BarSize As String,  _
                    ByVal W5Drain As Boolean,  _
                    ByVal W5HBar As String,  _
                    ByVal W5Insul As Boolean,  _
                    ByVal W5Ledge As Boolean,  _
                    ByVal W5LF As String,  _
                    ByVal W5Size As String,  _
                    ByVal W5Stack As Boolean,  _
                    ByVal W5TConc As String,  _
                    ByVal W5VertSpace As String,  _
                    ByVal W5Wind1 As String,  _
                    ByVal W5Wind2 As String,  _
                    ByVal Wall2FTInsul As Boolean,  _
                    ByVal Wall4FTInsul As Boolean,  _
                    ByVal WallActualSize As Boolean,  _
                    ByVal WallBarAddlCost As Boolean,  _
                    ByVal WallCalcium As Boolean,  _
                    ByVal WallHighStrength As Boolean,  _
                    ByVal WallHotWater As Boolean,  _
                    ByVal WallPumpTruck As Boolean,  _
                    ByVal WallTotal3Bar As String,  _
                    ByVal WallTotal4Bar As String,  _
                    ByVal WallTotal5Bar As String,  _
                    ByVal WallTotal6Bar As String,  _
                    ByVal WallTotalConcrete As String,  _
                    ByVal WallTotalDrain As String,  _
                    ByVal WallTotalInsul As String,  _
                    ByVal WallTotalLedge As String,  _
                    ByVal WallTotalWindow1 As String,  _
                    ByVal WallTotalWindow2 As String,  _
                    ByVal WExtra1 As String,  _
                    ByVal WExtra2 As String,  _
                    ByVal WExtra3 As String,  _
                    ByVal WExtra4 As Boolean,  _
                    ByVal WExtra5 As Boolean,  _
                    ByVal WExtra6 As Boolean,  _
                    ByVal WindowsAddlCost As Boolean) As DataWallRow
            Dim rowDataWallRow As DataWallRow = CType(Me.NewRow,DataWallRow)
            Dim columnValuesArray() As Object = New Object() {IdNumber, ToolTip, W1BarSize, W1Drain, W1HBar, W1Insul, W1Ledge, W1LF, W1Size, W1Stack, W1TConc, W1VertSpace, W1Wind1, W1Wind2, W2BarSize, W2Drain, W2HBar, W2Insul, W2Ledge, W2LF, W2Size, W2Stack, W2TConc, W2VertSpace, W2Wind1, W2Wind2, W3BarSize, W3Drain, W3HBar, W3Insul, W3Ledge, W3LF, W3Size, W3Stack, W3TConc, W3VertSpace, W3Wind1, W3Wind2, W4BarSize, W4Drain, W4HBar, W4Insul, W4Ledge, W4LF, W4Size, W4Stack, W4TConc, W4VertSpace, W4Wind1, W4Wind2, W5BarSize, W5Drain, W5HBar, W5Insul, W5Ledge, W5LF, W5Size, W5Stack, W5TConc, W5VertSpace, W5Wind1, W5Wind2, Wall2FTInsul, Wall4FTInsul, WallActualSize, WallBarAddlCost, WallCalcium, WallHighStrength, WallHotWater, WallPumpTruck, WallTotal3Bar, WallTotal4Bar, WallTotal5Bar, WallTotal6Bar, WallTotalConcrete, WallTotalDrain, WallTotalInsul, WallTotalLedge, WallTotalWindow1, WallTotalWindow2, WExtra1, WExtra2, WExtra3, WExtra4, WExtra5, WExtra6, WindowsAddlCost}
            rowDataWallRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataWallRow)
            Return rowDataWallRow
        End Function
        
        Public Function FindByIdNumber(ByVal IdNumber As Integer) As DataWallRow
            Return CType(Me.Rows.Find(New Object() {IdNumber}),DataWallRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataWallDataTable = CType(MyBase.Clone,DataWallDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataWallDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnIdNumber = MyBase.Columns("IdNumber")
            Me.columnToolTip = MyBase.Columns("ToolTip")
            Me.columnW1BarSize = MyBase.Columns("W1BarSize")
            Me.columnW1Drain = MyBase.Columns("W1Drain")
            Me.columnW1HBar = MyBase.Columns("W1HBar")
            Me.columnW1Insul = MyBase.Columns("W1Insul")
            Me.columnW1Ledge = MyBase.Columns("W1Ledge")
            Me.columnW1LF = MyBase.Columns("W1LF")
            Me.columnW1Size = MyBase.Columns("W1Size")
            Me.columnW1Stack = MyBase.Columns("W1Stack")
            Me.columnW1TConc = MyBase.Columns("W1TConc")
            Me.columnW1VertSpace = MyBase.Columns("W1VertSpace")
            Me.columnW1Wind1 = MyBase.Columns("W1Wind1")
            Me.columnW1Wind2 = MyBase.Columns("W1Wind2")
            Me.columnW2BarSize = MyBase.Columns("W2BarSize")
            Me.columnW2Drain = MyBase.Columns("W2Drain")
            Me.columnW2HBar = MyBase.Columns("W2HBar")
            Me.columnW2Insul = MyBase.Columns("W2Insul")
            Me.columnW2Ledge = MyBase.Columns("W2Ledge")
            Me.columnW2LF = MyBase.Columns("W2LF")
            Me.columnW2Size = MyBase.Columns("W2Size")
            Me.columnW2Stack = MyBase.Columns("W2Stack")
            Me.columnW2TConc = MyBase.Columns("W2TConc")
            Me.columnW2VertSpace = MyBase.Columns("W2VertSpace")
            Me.columnW2Wind1 = MyBase.Columns("W2Wind1")
            Me.columnW2Wind2 = MyBase.Columns("W2Wind2")
            Me.columnW3BarSize = MyBase.Columns("W3BarSize")
            Me.columnW3Drain = MyBase.Columns("W3Drain")
            Me.columnW3HBar = MyBase.Columns("W3HBar")
            Me.columnW3Insul = MyBase.Columns("W3Insul")
            Me.columnW3Ledge = MyBase.Columns("W3Ledge")
            Me.columnW3LF = MyBase.Columns("W3LF")
            Me.columnW3Size = MyBase.Columns("W3Size")
            Me.columnW3Stack = MyBase.Columns("W3Stack")
            Me.columnW3TConc = MyBase.Columns("W3TConc")
            Me.columnW3VertSpace = MyBase.Columns("W3VertSpace")
            Me.columnW3Wind1 = MyBase.Columns("W3Wind1")
            Me.columnW3Wind2 = MyBase.Columns("W3Wind2")
            Me.columnW4BarSize = MyBase.Columns("W4BarSize")
            Me.columnW4Drain = MyBase.Columns("W4Drain")
            Me.columnW4HBar = MyBase.Columns("W4HBar")
            Me.columnW4Insul = MyBase.Columns("W4Insul")
            Me.columnW4Ledge = MyBase.Columns("W4Ledge")
            Me.columnW4LF = MyBase.Columns("W4LF")
            Me.columnW4Size = MyBase.Columns("W4Size")
            Me.columnW4Stack = MyBase.Columns("W4Stack")
            Me.columnW4TConc = MyBase.Columns("W4TConc")
            Me.columnW4VertSpace = MyBase.Columns("W4VertSpace")
            Me.columnW4Wind1 = MyBase.Columns("W4Wind1")
            Me.columnW4Wind2 = MyBase.Columns("W4Wind2")
            Me.columnW5BarSize = MyBase.Columns("W5BarSize")
            Me.columnW5Drain = MyBase.Columns("W5Drain")
            Me.columnW5HBar = MyBase.Columns("W5HBar")
            Me.columnW5Insul = MyBase.Columns("W5Insul")
            Me.columnW5Ledge = MyBase.Columns("W5Ledge")
            Me.columnW5LF = MyBase.Columns("W5LF")
            Me.columnW5Size = MyBase.Columns("W5Size")
            Me.columnW5Stack = MyBase.Columns("W5Stack")
            Me.columnW5TConc = MyBase.Columns("W5TConc")
            Me.columnW5VertSpace = MyBase.Columns("W5VertSpace")
            Me.columnW5Wind1 = MyBase.Columns("W5Wind1")
            Me.columnW5Wind2 = MyBase.Columns("W5Wind2")
            Me.columnWall2FTInsul = MyBase.Columns("Wall2FTInsul")
            Me.columnWall4FTInsul = MyBase.Columns("Wall4FTInsul")
            Me.columnWallActualSize = MyBase.Columns("WallActualSize")
            Me.columnWallBarAddlCost = MyBase.Columns("WallBarAddlCost")
            Me.columnWallCalcium = MyBase.Columns("WallCalcium")
            Me.columnWallHighStrength = MyBase.Columns("WallHighStrength")
            Me.columnWallHotWater = MyBase.Columns("WallHotWater")
            Me.columnWallPumpTruck = MyBase.Columns("WallPumpTruck")
            Me.columnWallTotal3Bar = MyBase.Columns("WallTotal3Bar")
            Me.columnWallTotal4Bar = MyBase.Columns("WallTotal4Bar")
            Me.columnWallTotal5Bar = MyBase.Columns("WallTotal5Bar")
            Me.columnWallTotal6Bar = MyBase.Columns("WallTotal6Bar")
            Me.columnWallTotalConcrete = MyBase.Columns("WallTotalConcrete")
            Me.columnWallTotalDrain = MyBase.Columns("WallTotalDrain")
            Me.columnWallTotalInsul = MyBase.Columns("WallTotalInsul")
            Me.columnWallTotalLedge = MyBase.Columns("WallTotalLedge")
            Me.columnWallTotalWindow1 = MyBase.Columns("WallTotalWindow1")
            Me.columnWallTotalWindow2 = MyBase.Columns("WallTotalWindow2")
            Me.columnWExtra1 = MyBase.Columns("WExtra1")
            Me.columnWExtra2 = MyBase.Columns("WExtra2")
            Me.columnWExtra3 = MyBase.Columns("WExtra3")
            Me.columnWExtra4 = MyBase.Columns("WExtra4")
            Me.columnWExtra5 = MyBase.Columns("WExtra5")
            Me.columnWExtra6 = MyBase.Columns("WExtra6")
            Me.columnWindowsAddlCost = MyBase.Columns("WindowsAddlCost")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.columnToolTip = New Global.System.Data.DataColumn("ToolTip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolTip)
            Me.columnW1BarSize = New Global.System.Data.DataColumn("W1BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1BarSize)
            Me.columnW1Drain = New Global.System.Data.DataColumn("W1Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Drain)
            Me.columnW1HBar = New Global.System.Data.DataColumn("W1HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1HBar)
            Me.columnW1Insul = New Global.System.Data.DataColumn("W1Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Insul)
            Me.columnW1Ledge = New Global.System.Data.DataColumn("W1Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Ledge)
            Me.columnW1LF = New Global.System.Data.DataColumn("W1LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1LF)
            Me.columnW1Size = New Global.System.Data.DataColumn("W1Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Size)
            Me.columnW1Stack = New Global.System.Data.DataColumn("W1Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Stack)
            Me.columnW1TConc = New Global.System.Data.DataColumn("W1TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1TConc)
            Me.columnW1VertSpace = New Global.System.Data.DataColumn("W1VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1VertSpace)
            Me.columnW1Wind1 = New Global.System.Data.DataColumn("W1Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Wind1)
            Me.columnW1Wind2 = New Global.System.Data.DataColumn("W1Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1Wind2)
            Me.columnW2BarSize = New Global.System.Data.DataColumn("W2BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2BarSize)
            Me.columnW2Drain = New Global.System.Data.DataColumn("W2Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Drain)
            Me.columnW2HBar = New Global.System.Data.DataColumn("W2HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2HBar)
            Me.columnW2Insul = New Global.System.Data.DataColumn("W2Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Insul)
            Me.columnW2Ledge = New Global.System.Data.DataColumn("W2Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Ledge)
            Me.columnW2LF = New Global.System.Data.DataColumn("W2LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2LF)
            Me.columnW2Size = New Global.System.Data.DataColumn("W2Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Size)
            Me.columnW2Stack = New Global.System.Data.DataColumn("W2Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Stack)
            Me.columnW2TConc = New Global.System.Data.DataColumn("W2TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2TConc)
            Me.columnW2VertSpace = New Global.System.Data.DataColumn("W2VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2VertSpace)
            Me.columnW2Wind1 = New Global.System.Data.DataColumn("W2Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Wind1)
            Me.columnW2Wind2 = New Global.System.Data.DataColumn("W2Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Wind2)
            Me.columnW3BarSize = New Global.System.Data.DataColumn("W3BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3BarSize)
            Me.columnW3Drain = New Global.System.Data.DataColumn("W3Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Drain)
            Me.columnW3HBar = New Global.System.Data.DataColumn("W3HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3HBar)
            Me.columnW3Insul = New Global.System.Data.DataColumn("W3Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Insul)
            Me.columnW3Ledge = New Global.System.Data.DataColumn("W3Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Ledge)
            Me.columnW3LF = New Global.System.Data.DataColumn("W3LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3LF)
            Me.columnW3Size = New Global.System.Data.DataColumn("W3Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Size)
            Me.columnW3Stack = New Global.System.Data.DataColumn("W3Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Stack)
            Me.columnW3TConc = New Global.System.Data.DataColumn("W3TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3TConc)
            Me.columnW3VertSpace = New Global.System.Data.DataColumn("W3VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3VertSpace)
            Me.columnW3Wind1 = New Global.System.Data.DataColumn("W3Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Wind1)
            Me.columnW3Wind2 = New Global.System.Data.DataColumn("W3Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3Wind2)
            Me.columnW4BarSize = New Global.System.Data.DataColumn("W4BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4BarSize)
            Me.columnW4Drain = New Global.System.Data.DataColumn("W4Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Drain)
            Me.columnW4HBar = New Global.System.Data.DataColumn("W4HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4HBar)
            Me.columnW4Insul = New Global.System.Data.DataColumn("W4Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Insul)
            Me.columnW4Ledge = New Global.System.Data.DataColumn("W4Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Ledge)
            Me.columnW4LF = New Global.System.Data.DataColumn("W4LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4LF)
            Me.columnW4Size = New Global.System.Data.DataColumn("W4Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Size)
            Me.columnW4Stack = New Global.System.Data.DataColumn("W4Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Stack)
            Me.columnW4TConc = New Global.System.Data.DataColumn("W4TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4TConc)
            Me.columnW4VertSpace = New Global.System.Data.DataColumn("W4VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4VertSpace)
            Me.columnW4Wind1 = New Global.System.Data.DataColumn("W4Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Wind1)
            Me.columnW4Wind2 = New Global.System.Data.DataColumn("W4Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW4Wind2)
            Me.columnW5BarSize = New Global.System.Data.DataColumn("W5BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5BarSize)
            Me.columnW5Drain = New Global.System.Data.DataColumn("W5Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Drain)
            Me.columnW5HBar = New Global.System.Data.DataColumn("W5HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5HBar)
            Me.columnW5Insul = New Global.System.Data.DataColumn("W5Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Insul)
            Me.columnW5Ledge = New Global.System.Data.DataColumn("W5Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Ledge)
            Me.columnW5LF = New Global.System.Data.DataColumn("W5LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5LF)
            Me.columnW5Size = New Global.System.Data.DataColumn("W5Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Size)
            Me.columnW5Stack = New Global.System.Data.DataColumn("W5Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Stack)
            Me.columnW5TConc = New Global.System.Data.DataColumn("W5TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5TConc)
            Me.columnW5VertSpace = New Global.System.Data.DataColumn("W5VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5VertSpace)
            Me.columnW5Wind1 = New Global.System.Data.DataColumn("W5Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Wind1)
            Me.columnW5Wind2 = New Global.System.Data.DataColumn("W5Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW5Wind2)
            Me.columnWall2FTInsul = New Global.System.Data.DataColumn("Wall2FTInsul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWall2FTInsul)
            Me.columnWall4FTInsul = New Global.System.Data.DataColumn("Wall4FTInsul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWall4FTInsul)
            Me.columnWallActualSize = New Global.System.Data.DataColumn("WallActualSize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallActualSize)
            Me.columnWallBarAddlCost = New Global.System.Data.DataColumn("WallBarAddlCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallBarAddlCost)
            Me.columnWallCalcium = New Global.System.Data.DataColumn("WallCalcium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallCalcium)
            Me.columnWallHighStrength = New Global.System.Data.DataColumn("WallHighStrength", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallHighStrength)
            Me.columnWallHotWater = New Global.System.Data.DataColumn("WallHotWater", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallHotWater)
            Me.columnWallPumpTruck = New Global.System.Data.DataColumn("WallPumpTruck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallPumpTruck)
            Me.columnWallTotal3Bar = New Global.System.Data.DataColumn("WallTotal3Bar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotal3Bar)
            Me.columnWallTotal4Bar = New Global.System.Data.DataColumn("WallTotal4Bar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotal4Bar)
            Me.columnWallTotal5Bar = New Global.System.Data.DataColumn("WallTotal5Bar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotal5Bar)
            Me.columnWallTotal6Bar = New Global.System.Data.DataColumn("WallTotal6Bar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotal6Bar)
            Me.columnWallTotalConcrete = New Global.System.Data.DataColumn("WallTotalConcrete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotalConcrete)
            Me.columnWallTotalDrain = New Global.System.Data.DataColumn("WallTotalDrain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotalDrain)
            Me.columnWallTotalInsul = New Global.System.Data.DataColumn("WallTotalInsul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotalInsul)
            Me.columnWallTotalLedge = New Global.System.Data.DataColumn("WallTotalLedge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotalLedge)
            Me.columnWallTotalWindow1 = New Global.System.Data.DataColumn("WallTotalWindow1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotalWindow1)
            Me.columnWallTotalWindow2 = New Global.System.Data.DataColumn("WallTotalWindow2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWallTotalWindow2)
            Me.columnWExtra1 = New Global.System.Data.DataColumn("WExtra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExtra1)
            Me.columnWExtra2 = New Global.System.Data.DataColumn("WExtra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExtra2)
            Me.columnWExtra3 = New Global.System.Data.DataColumn("WExtra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExtra3)
            Me.columnWExtra4 = New Global.System.Data.DataColumn("WExtra4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExtra4)
            Me.columnWExtra5 = New Global.System.Data.DataColumn("WExtra5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExtra5)
            Me.columnWExtra6 = New Global.System.Data.DataColumn("WExtra6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWExtra6)
            Me.columnWindowsAddlCost = New Global.System.Data.DataColumn("WindowsAddlCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowsAddlCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.Unique = true
        End Sub
        
        Public Function NewDataWallRow() As DataWallRow
            Return CType(Me.NewRow,DataWallRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataWallRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataWallRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataWallRowChanged(Me, New DataWallRowChangeEvent(CType(e.Row,DataWallRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataWallRowChanging(Me, New DataWallRowChangeEvent(CType(e.Row,DataWallRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataWallRowDeleted(Me, New DataWallRowChangeEvent(CType(e.Row,DataWallRow), e.Action))
        End Sub
        
    End Class
    
End Class
