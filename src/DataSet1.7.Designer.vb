Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataWallRow
        Inherits Global.System.Data.DataRow
        
        Public Property W5BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W5Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5DrainColumn) = value
            End Set
        End Property
        
        Public Property W5HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5HBarColumn) = value
            End Set
        End Property
        
        Public Property W5Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5InsulColumn) = value
            End Set
        End Property
        
        Public Property W5Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5LedgeColumn) = value
            End Set
        End Property
        
        Public Property W5LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5LFColumn) = value
            End Set
        End Property
        
        Public Property W5Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5SizeColumn) = value
            End Set
        End Property
        
        Public Property W5Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5StackColumn) = value
            End Set
        End Property
        
        Public Property W5TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5TConcColumn) = value
            End Set
        End Property
        
        Public Property W5VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W5Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5Wind1Column) = value
            End Set
        End Property
        
        Public Property W5Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W5Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W5Wind2Column) = value
            End Set
        End Property
        
        Public Property Wall2FTInsul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.Wall2FTInsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.Wall2FTInsulColumn) = value
            End Set
        End Property
        
        Public Property Wall4FTInsul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.Wall4FTInsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.Wall4FTInsulColumn) = value
            End Set
        End Property
        
        Public Property WallActualSize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallActualSizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallActualSizeColumn) = value
            End Set
        End Property
        
        Public Property WallBarAddlCost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallBarAddlCostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallBarAddlCostColumn) = value
            End Set
        End Property
        
        Public Property WallCalcium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallCalciumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallCalciumColumn) = value
            End Set
        End Property
        
        Public Property WallHighStrength() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallHighStrengthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallHighStrengthColumn) = value
            End Set
        End Property
        
        Public Property WallHotWater() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallHotWaterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallHotWaterColumn) = value
            End Set
        End Property
        
        Public Property WallPumpTruck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallPumpTruckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallPumpTruckColumn) = value
            End Set
        End Property
        
        Public Property WallTotal3Bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotal3BarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotal3BarColumn) = value
            End Set
        End Property
        
        Public Property WallTotal4Bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotal4BarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotal4BarColumn) = value
            End Set
        End Property
        
        Public Property WallTotal5Bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotal5BarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotal5BarColumn) = value
            End Set
        End Property
        
        Public Property WallTotal6Bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotal6BarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotal6BarColumn) = value
            End Set
        End Property
        
        Public Property WallTotalConcrete() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotalConcreteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotalConcreteColumn) = value
            End Set
        End Property
        
        Public Property WallTotalDrain() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotalDrainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotalDrainColumn) = value
            End Set
        End Property
        
        Public Property WallTotalInsul() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotalInsulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotalInsulColumn) = value
            End Set
        End Property
        
        Public Property WallTotalLedge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotalLedgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotalLedgeColumn) = value
            End Set
        End Property
        
        Public Property WallTotalWindow1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotalWindow1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotalWindow1Column) = value
            End Set
        End Property
        
        Public Property WallTotalWindow2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WallTotalWindow2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WallTotalWindow2Column) = value
            End Set
        End Property
        
        Public Property WExtra1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WExtra1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WExtra1Column) = value
            End Set
        End Property
        
        Public Property WExtra2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WExtra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WExtra2Column) = value
            End Set
        End Property
        
        Public Property WExtra3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WExtra3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WExtra3Column) = value
            End Set
        End Property
        
        Public Property WExtra4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WExtra4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WExtra4Column) = value
            End Set
        End Property
        
        Public Property WExtra5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WExtra5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WExtra5Column) = value
            End Set
        End Property
        
        Public Property WExtra6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WExtra6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WExtra6Column) = value
            End Set
        End Property
        
        Public Property WindowsAddlCost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.WindowsAddlCostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.WindowsAddlCostColumn) = value
            End Set
        End Property
        
        Public Function IsToolTipNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.ToolTipColumn)
        End Function
        
        Public Sub SetToolTipNull()
            Me(Me.tableDataWall.ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1BarSizeColumn)
        End Function
        
        Public Sub SetW1BarSizeNull()
            Me(Me.tableDataWall.W1BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1DrainNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1DrainColumn)
        End Function
        
        Public Sub SetW1DrainNull()
            Me(Me.tableDataWall.W1DrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1HBarColumn)
        End Function
        
        Public Sub SetW1HBarNull()
            Me(Me.tableDataWall.W1HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1InsulNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1InsulColumn)
        End Function
        
        Public Sub SetW1InsulNull()
            Me(Me.tableDataWall.W1InsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1LedgeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1LedgeColumn)
        End Function
        
        Public Sub SetW1LedgeNull()
            Me(Me.tableDataWall.W1LedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1LFNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1LFColumn)
        End Function
        
        Public Sub SetW1LFNull()
            Me(Me.tableDataWall.W1LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1SizeColumn)
        End Function
        
        Public Sub SetW1SizeNull()
            Me(Me.tableDataWall.W1SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1StackNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1StackColumn)
        End Function
        
        Public Sub SetW1StackNull()
            Me(Me.tableDataWall.W1StackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1TConcNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1TConcColumn)
        End Function
        
        Public Sub SetW1TConcNull()
            Me(Me.tableDataWall.W1TConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1VertSpaceNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1VertSpaceColumn)
        End Function
        
        Public Sub SetW1VertSpaceNull()
            Me(Me.tableDataWall.W1VertSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1Wind1Null() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1Wind1Column)
        End Function
        
        Public Sub SetW1Wind1Null()
            Me(Me.tableDataWall.W1Wind1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW1Wind2Null() As Boolean
            Return Me.IsNull(Me.tableDataWall.W1Wind2Column)
        End Function
        
        Public Sub SetW1Wind2Null()
            Me(Me.tableDataWall.W1Wind2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2BarSizeColumn)
        End Function
        
        Public Sub SetW2BarSizeNull()
            Me(Me.tableDataWall.W2BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2DrainNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2DrainColumn)
        End Function
        
        Public Sub SetW2DrainNull()
            Me(Me.tableDataWall.W2DrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2HBarColumn)
        End Function
        
        Public Sub SetW2HBarNull()
            Me(Me.tableDataWall.W2HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2InsulNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2InsulColumn)
        End Function
        
        Public Sub SetW2InsulNull()
            Me(Me.tableDataWall.W2InsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2LedgeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2LedgeColumn)
        End Function
        
        Public Sub SetW2LedgeNull()
            Me(Me.tableDataWall.W2LedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2LFNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2LFColumn)
        End Function
        
        Public Sub SetW2LFNull()
            Me(Me.tableDataWall.W2LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2SizeColumn)
        End Function
        
        Public Sub SetW2SizeNull()
            Me(Me.tableDataWall.W2SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2StackNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2StackColumn)
        End Function
        
        Public Sub SetW2StackNull()
            Me(Me.tableDataWall.W2StackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2TConcNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2TConcColumn)
        End Function
        
        Public Sub SetW2TConcNull()
            Me(Me.tableDataWall.W2TConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2VertSpaceNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2VertSpaceColumn)
        End Function
        
        Public Sub SetW2VertSpaceNull()
            Me(Me.tableDataWall.W2VertSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2Wind1Null() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2Wind1Column)
        End Function
        
        Public Sub SetW2Wind1Null()
            Me(Me.tableDataWall.W2Wind1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW2Wind2Null() As Boolean
            Return Me.IsNull(Me.tableDataWall.W2Wind2Column)
        End Function
        
        Public Sub SetW2Wind2Null()
            Me(Me.tableDataWall.W2Wind2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW3BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W3BarSizeColumn)
        End Function
        
        Public Sub SetW3BarSizeNull()
            Me(Me.tableDataWall.W3BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW3DrainNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W3DrainColumn)
        End Function
        
        Public Sub SetW3DrainNull()
            Me(Me.tableDataWall.W3DrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW3HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W3HBarColumn)
        End Function
        
        Public Sub SetW3HBarNull()
            Me(Me.tableDataWall.W3HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW3InsulNull() As Boolean
            Return Me.IsNull(Me.tableDataWall.W3InsulColumn)
        End Function
        
    End Class
    
End Class
