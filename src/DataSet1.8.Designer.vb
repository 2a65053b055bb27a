Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataWalls2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub InitVars()
            Me.columnIdNumber = MyBase.Columns("IdNumber")
            Me.columnW6BarSize = MyBase.Columns("W6BarSize")
            Me.columnW6Drain = MyBase.Columns("W6Drain")
            Me.columnW6HBar = MyBase.Columns("W6HBar")
            Me.columnW6Insul = MyBase.Columns("W6Insul")
            Me.columnW6Ledge = MyBase.Columns("W6Ledge")
            Me.columnW6LF = MyBase.Columns("W6LF")
            Me.columnW6Size = MyBase.Columns("W6Size")
            Me.columnW6Stack = MyBase.Columns("W6Stack")
            Me.columnW6TConc = MyBase.Columns("W6TConc")
            Me.columnW6VertSpace = MyBase.Columns("W6VertSpace")
            Me.columnW6Wind1 = MyBase.Columns("W6Wind1")
            Me.columnW6Wind2 = MyBase.Columns("W6Wind2")
            Me.columnW7BarSize = MyBase.Columns("W7BarSize")
            Me.columnW7Drain = MyBase.Columns("W7Drain")
            Me.columnW7HBar = MyBase.Columns("W7HBar")
            Me.columnW7Insul = MyBase.Columns("W7Insul")
            Me.columnW7Ledge = MyBase.Columns("W7Ledge")
            Me.columnW7LF = MyBase.Columns("W7LF")
            Me.columnW7Size = MyBase.Columns("W7Size")
            Me.columnW7Stack = MyBase.Columns("W7Stack")
            Me.columnW7TConc = MyBase.Columns("W7TConc")
            Me.columnW7VertSpace = MyBase.Columns("W7VertSpace")
            Me.columnW7Wind1 = MyBase.Columns("W7Wind1")
            Me.columnW7Wind2 = MyBase.Columns("W7Wind2")
            Me.columnW8BarSize = MyBase.Columns("W8BarSize")
            Me.columnW8Drain = MyBase.Columns("W8Drain")
            Me.columnW8HBar = MyBase.Columns("W8HBar")
            Me.columnW8Insul = MyBase.Columns("W8Insul")
            Me.columnW8Ledge = MyBase.Columns("W8Ledge")
            Me.columnW8LF = MyBase.Columns("W8LF")
            Me.columnW8Size = MyBase.Columns("W8Size")
            Me.columnW8Stack = MyBase.Columns("W8Stack")
            Me.columnW8TConc = MyBase.Columns("W8TConc")
            Me.columnW8VertSpace = MyBase.Columns("W8VertSpace")
            Me.columnW8Wind1 = MyBase.Columns("W8Wind1")
            Me.columnW8Wind2 = MyBase.Columns("W8Wind2")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.columnW6BarSize = New Global.System.Data.DataColumn("W6BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6BarSize)
            Me.columnW6Drain = New Global.System.Data.DataColumn("W6Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Drain)
            Me.columnW6HBar = New Global.System.Data.DataColumn("W6HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6HBar)
            Me.columnW6Insul = New Global.System.Data.DataColumn("W6Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Insul)
            Me.columnW6Ledge = New Global.System.Data.DataColumn("W6Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Ledge)
            Me.columnW6LF = New Global.System.Data.DataColumn("W6LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6LF)
            Me.columnW6Size = New Global.System.Data.DataColumn("W6Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Size)
            Me.columnW6Stack = New Global.System.Data.DataColumn("W6Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Stack)
            Me.columnW6TConc = New Global.System.Data.DataColumn("W6TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6TConc)
            Me.columnW6VertSpace = New Global.System.Data.DataColumn("W6VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6VertSpace)
            Me.columnW6Wind1 = New Global.System.Data.DataColumn("W6Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Wind1)
            Me.columnW6Wind2 = New Global.System.Data.DataColumn("W6Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW6Wind2)
            Me.columnW7BarSize = New Global.System.Data.DataColumn("W7BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7BarSize)
            Me.columnW7Drain = New Global.System.Data.DataColumn("W7Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Drain)
            Me.columnW7HBar = New Global.System.Data.DataColumn("W7HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7HBar)
            Me.columnW7Insul = New Global.System.Data.DataColumn("W7Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Insul)
            Me.columnW7Ledge = New Global.System.Data.DataColumn("W7Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Ledge)
            Me.columnW7LF = New Global.System.Data.DataColumn("W7LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7LF)
            Me.columnW7Size = New Global.System.Data.DataColumn("W7Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Size)
            Me.columnW7Stack = New Global.System.Data.DataColumn("W7Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Stack)
            Me.columnW7TConc = New Global.System.Data.DataColumn("W7TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7TConc)
            Me.columnW7VertSpace = New Global.System.Data.DataColumn("W7VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7VertSpace)
            Me.columnW7Wind1 = New Global.System.Data.DataColumn("W7Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Wind1)
            Me.columnW7Wind2 = New Global.System.Data.DataColumn("W7Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW7Wind2)
            Me.columnW8BarSize = New Global.System.Data.DataColumn("W8BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8BarSize)
            Me.columnW8Drain = New Global.System.Data.DataColumn("W8Drain", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Drain)
            Me.columnW8HBar = New Global.System.Data.DataColumn("W8HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8HBar)
            Me.columnW8Insul = New Global.System.Data.DataColumn("W8Insul", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Insul)
            Me.columnW8Ledge = New Global.System.Data.DataColumn("W8Ledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Ledge)
            Me.columnW8LF = New Global.System.Data.DataColumn("W8LF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8LF)
            Me.columnW8Size = New Global.System.Data.DataColumn("W8Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Size)
            Me.columnW8Stack = New Global.System.Data.DataColumn("W8Stack", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Stack)
            Me.columnW8TConc = New Global.System.Data.DataColumn("W8TConc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8TConc)
            Me.columnW8VertSpace = New Global.System.Data.DataColumn("W8VertSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8VertSpace)
            Me.columnW8Wind1 = New Global.System.Data.DataColumn("W8Wind1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Wind1)
            Me.columnW8Wind2 = New Global.System.Data.DataColumn("W8Wind2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW8Wind2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, true))
            Me.columnIdNumber.AllowDBNull = false
            Me.columnIdNumber.Unique = true
        End Sub
        
        Public Function NewDataWalls2Row() As DataWalls2Row
            Return CType(Me.NewRow,DataWalls2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataWalls2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataWalls2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataWalls2RowChanged(Me, New DataWalls2RowChangeEvent(CType(e.Row,DataWalls2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataWalls2RowChanging(Me, New DataWalls2RowChangeEvent(CType(e.Row,DataWalls2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataWalls2RowDeleted(Me, New DataWalls2RowChangeEvent(CType(e.Row,DataWalls2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataWalls2RowDeleting(Me, New DataWalls2RowChangeEvent(CType(e.Row,DataWalls2Row), e.Action))
        End Sub
        
        Public Sub RemoveDataWalls2Row(ByVal row As DataWalls2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class DataWalls2Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataWalls2 As DataWalls2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataWalls2 = CType(Me.Table,DataWalls2DataTable)
        End Sub
        
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableDataWalls2.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDataWalls2.IdNumberColumn) = value
            End Set
        End Property
        
        Public Property W6BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W6Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6DrainColumn) = value
            End Set
        End Property
        
        Public Property W6HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6HBarColumn) = value
            End Set
        End Property
        
        Public Property W6Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6InsulColumn) = value
            End Set
        End Property
        
        Public Property W6Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6LedgeColumn) = value
            End Set
        End Property
        
        Public Property W6LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6LFColumn) = value
            End Set
        End Property
        
        Public Property W6Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6SizeColumn) = value
            End Set
        End Property
        
        Public Property W6Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6StackColumn) = value
            End Set
        End Property
        
        Public Property W6TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6TConcColumn) = value
            End Set
        End Property
        
        Public Property W6VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W6Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6Wind1Column) = value
            End Set
        End Property
        
        Public Property W6Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W6Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W6Wind2Column) = value
            End Set
        End Property
        
        Public Property W7BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W7Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7DrainColumn) = value
            End Set
        End Property
        
        Public Property W7HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7HBarColumn) = value
            End Set
        End Property
        
        Public Property W7Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7InsulColumn) = value
            End Set
        End Property
        
        Public Property W7Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7LedgeColumn) = value
            End Set
        End Property
        
        Public Property W7LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7LFColumn) = value
            End Set
        End Property
        
        Public Property W7Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7SizeColumn) = value
            End Set
        End Property
        
        Public Property W7Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7StackColumn) = value
            End Set
        End Property
        
        Public Property W7TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7TConcColumn) = value
            End Set
        End Property
        
        Public Property W7VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W7Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7Wind1Column) = value
            End Set
        End Property
        
        Public Property W7Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W7Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W7Wind2Column) = value
            End Set
        End Property
        
        Public Property W8BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W8Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8DrainColumn) = value
            End Set
        End Property
        
        Public Property W8HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8HBarColumn) = value
            End Set
        End Property
        
        Public Property W8Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8InsulColumn) = value
            End Set
        End Property
        
        Public Property W8Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8LedgeColumn) = value
            End Set
        End Property
        
        Public Property W8LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8LFColumn) = value
            End Set
        End Property
        
        Public Property W8Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8SizeColumn) = value
            End Set
        End Property
        
        Public Property W8Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWalls2.W8StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWalls2.W8StackColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
