Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataWalls2Row
        Inherits Global.System.Data.DataRow
        
        Public Property W8TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8TConcColumn) = value
            End Set
        End Property
        
        Public Property W8VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W8Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8Wind1Column) = value
            End Set
        End Property
        
        Public Property W8Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8Wind2Column) = value
            End Set
        End Property
        
        Public Function IsW6BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6BarSizeColumn)
        End Function
        
        Public Sub SetW6BarSizeNull()
            Me(Me.tableDataWalls2.W6BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6DrainNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6DrainColumn)
        End Function
        
        Public Sub SetW6DrainNull()
            Me(Me.tableDataWalls2.W6DrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6HBarColumn)
        End Function
        
        Public Sub SetW6HBarNull()
            Me(Me.tableDataWalls2.W6HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6InsulNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6InsulColumn)
        End Function
        
        Public Sub SetW6InsulNull()
            Me(Me.tableDataWalls2.W6InsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6LedgeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6LedgeColumn)
        End Function
        
        Public Sub SetW6LedgeNull()
            Me(Me.tableDataWalls2.W6LedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6LFNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6LFColumn)
        End Function
        
        Public Sub SetW6LFNull()
            Me(Me.tableDataWalls2.W6LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6SizeColumn)
        End Function
        
        Public Sub SetW6SizeNull()
            Me(Me.tableDataWalls2.W6SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6StackNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6StackColumn)
        End Function
        
        Public Sub SetW6StackNull()
            Me(Me.tableDataWalls2.W6StackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6TConcNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6TConcColumn)
        End Function
        
        Public Sub SetW6TConcNull()
            Me(Me.tableDataWalls2.W6TConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6VertSpaceNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6VertSpaceColumn)
        End Function
        
        Public Sub SetW6VertSpaceNull()
            Me(Me.tableDataWalls2.W6VertSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6Wind1Null() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6Wind1Column)
        End Function
        
        Public Sub SetW6Wind1Null()
            Me(Me.tableDataWalls2.W6Wind1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW6Wind2Null() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W6Wind2Column)
        End Function
        
        Public Sub SetW6Wind2Null()
            Me(Me.tableDataWalls2.W6Wind2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7BarSizeColumn)
        End Function
        
        Public Sub SetW7BarSizeNull()
            Me(Me.tableDataWalls2.W7BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7DrainNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7DrainColumn)
        End Function
        
        Public Sub SetW7DrainNull()
            Me(Me.tableDataWalls2.W7DrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7HBarColumn)
        End Function
        
        Public Sub SetW7HBarNull()
            Me(Me.tableDataWalls2.W7HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7InsulNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7InsulColumn)
        End Function
        
        Public Sub SetW7InsulNull()
            Me(Me.tableDataWalls2.W7InsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7LedgeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7LedgeColumn)
        End Function
        
        Public Sub SetW7LedgeNull()
            Me(Me.tableDataWalls2.W7LedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7LFNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7LFColumn)
        End Function
        
        Public Sub SetW7LFNull()
            Me(Me.tableDataWalls2.W7LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7SizeColumn)
        End Function
        
        Public Sub SetW7SizeNull()
            Me(Me.tableDataWalls2.W7SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7StackNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7StackColumn)
        End Function
        
        Public Sub SetW7StackNull()
            Me(Me.tableDataWalls2.W7StackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7TConcNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7TConcColumn)
        End Function
        
        Public Sub SetW7TConcNull()
            Me(Me.tableDataWalls2.W7TConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7VertSpaceNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7VertSpaceColumn)
        End Function
        
        Public Sub SetW7VertSpaceNull()
            Me(Me.tableDataWalls2.W7VertSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7Wind1Null() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7Wind1Column)
        End Function
        
        Public Sub SetW7Wind1Null()
            Me(Me.tableDataWalls2.W7Wind1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW7Wind2Null() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W7Wind2Column)
        End Function
        
        Public Sub SetW7Wind2Null()
            Me(Me.tableDataWalls2.W7Wind2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8BarSizeColumn)
        End Function
        
        Public Sub SetW8BarSizeNull()
            Me(Me.tableDataWalls2.W8BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8DrainNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8DrainColumn)
        End Function
        
        Public Sub SetW8DrainNull()
            Me(Me.tableDataWalls2.W8DrainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8HBarColumn)
        End Function
        
        Public Sub SetW8HBarNull()
            Me(Me.tableDataWalls2.W8HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8InsulNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8InsulColumn)
        End Function
        
        Public Sub SetW8InsulNull()
            Me(Me.tableDataWalls2.W8InsulColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8LedgeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8LedgeColumn)
        End Function
        
        Public Sub SetW8LedgeNull()
            Me(Me.tableDataWalls2.W8LedgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8LFNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8LFColumn)
        End Function
        
        Public Sub SetW8LFNull()
            Me(Me.tableDataWalls2.W8LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8SizeNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8SizeColumn)
        End Function
        
        Public Sub SetW8SizeNull()
            Me(Me.tableDataWalls2.W8SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8StackNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8StackColumn)
        End Function
        
        Public Sub SetW8StackNull()
            Me(Me.tableDataWalls2.W8StackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8TConcNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8TConcColumn)
        End Function
        
        Public Sub SetW8TConcNull()
            Me(Me.tableDataWalls2.W8TConcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8VertSpaceNull() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8VertSpaceColumn)
        End Function
        
        Public Sub SetW8VertSpaceNull()
            Me(Me.tableDataWalls2.W8VertSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8Wind1Null() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8Wind1Column)
        End Function
        
        Public Sub SetW8Wind1Null()
            Me(Me.tableDataWalls2.W8Wind1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsW8Wind2Null() As Boolean
            Return Me.IsNull(Me.tableDataWalls2.W8Wind2Column)
        End Function
        
        Public Sub SetW8Wind2Null()
            Me(Me.tableDataWalls2.W8Wind2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DataWalls2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataWalls2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DataWalls2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DataWalls2Row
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
    
    Public Delegate Sub CountPRowChangeEventHandler(ByVal sender As Object, ByVal e As CountPRowChangeEvent)
    
    Public Delegate Sub CustInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As CustInfoRowChangeEvent)
    
    Public Delegate Sub DataFtgRowChangeEventHandler(ByVal sender As Object, ByVal e As DataFtgRowChangeEvent)
    
    Public Delegate Sub DataSlabRowChangeEventHandler(ByVal sender As Object, ByVal e As DataSlabRowChangeEvent)
    
    Public Delegate Sub DataWallRowChangeEventHandler(ByVal sender As Object, ByVal e As DataWallRowChangeEvent)
    
    Public Delegate Sub DataWalls2RowChangeEventHandler(ByVal sender As Object, ByVal e As DataWalls2RowChangeEvent)
    
    Public Delegate Sub FtgPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As FtgPriceRowChangeEvent)
    
End Class
