Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataWallDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataWallRowDeleting(Me, New DataWallRowChangeEvent(CType(e.Row,DataWallRow), e.Action))
        End Sub
        
        Public Sub RemoveDataWallRow(ByVal row As DataWallRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DataWallRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataWall As DataWallDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataWall = CType(Me.Table,DataWallDataTable)
        End Sub
        
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableDataWall.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDataWall.IdNumberColumn) = value
            End Set
        End Property
        
        Public Property ToolTip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.ToolTipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.ToolTipColumn) = value
            End Set
        End Property
        
        Public Property W1BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W1Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1DrainColumn) = value
            End Set
        End Property
        
        Public Property W1HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1HBarColumn) = value
            End Set
        End Property
        
        Public Property W1Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1InsulColumn) = value
            End Set
        End Property
        
        Public Property W1Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1LedgeColumn) = value
            End Set
        End Property
        
        Public Property W1LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1LFColumn) = value
            End Set
        End Property
        
        Public Property W1Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1SizeColumn) = value
            End Set
        End Property
        
        Public Property W1Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1StackColumn) = value
            End Set
        End Property
        
        Public Property W1TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1TConcColumn) = value
            End Set
        End Property
        
        Public Property W1VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W1Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1Wind1Column) = value
            End Set
        End Property
        
        Public Property W1Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W1Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W1Wind2Column) = value
            End Set
        End Property
        
        Public Property W2BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W2Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2DrainColumn) = value
            End Set
        End Property
        
        Public Property W2HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2HBarColumn) = value
            End Set
        End Property
        
        Public Property W2Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2InsulColumn) = value
            End Set
        End Property
        
        Public Property W2Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2LedgeColumn) = value
            End Set
        End Property
        
        Public Property W2LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2LFColumn) = value
            End Set
        End Property
        
        Public Property W2Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2SizeColumn) = value
            End Set
        End Property
        
        Public Property W2Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2StackColumn) = value
            End Set
        End Property
        
        Public Property W2TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2TConcColumn) = value
            End Set
        End Property
        
        Public Property W2VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W2Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2Wind1Column) = value
            End Set
        End Property
        
        Public Property W2Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W2Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W2Wind2Column) = value
            End Set
        End Property
        
        Public Property W3BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W3Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3DrainColumn) = value
            End Set
        End Property
        
        Public Property W3HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3HBarColumn) = value
            End Set
        End Property
        
        Public Property W3Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3InsulColumn) = value
            End Set
        End Property
        
        Public Property W3Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3LedgeColumn) = value
            End Set
        End Property
        
        Public Property W3LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3LFColumn) = value
            End Set
        End Property
        
        Public Property W3Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3SizeColumn) = value
            End Set
        End Property
        
        Public Property W3Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3StackColumn) = value
            End Set
        End Property
        
        Public Property W3TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3TConcColumn) = value
            End Set
        End Property
        
        Public Property W3VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W3Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3Wind1Column) = value
            End Set
        End Property
        
        Public Property W3Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W3Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W3Wind2Column) = value
            End Set
        End Property
        
        Public Property W4BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4BarSizeColumn) = value
            End Set
        End Property
        
        Public Property W4Drain() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4DrainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4DrainColumn) = value
            End Set
        End Property
        
        Public Property W4HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4HBarColumn) = value
            End Set
        End Property
        
        Public Property W4Insul() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4InsulColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4InsulColumn) = value
            End Set
        End Property
        
        Public Property W4Ledge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4LedgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4LedgeColumn) = value
            End Set
        End Property
        
        Public Property W4LF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4LFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4LFColumn) = value
            End Set
        End Property
        
        Public Property W4Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4SizeColumn) = value
            End Set
        End Property
        
        Public Property W4Stack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4StackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4StackColumn) = value
            End Set
        End Property
        
        Public Property W4TConc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4TConcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4TConcColumn) = value
            End Set
        End Property
        
        Public Property W4VertSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4VertSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4VertSpaceColumn) = value
            End Set
        End Property
        
        Public Property W4Wind1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4Wind1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4Wind1Column) = value
            End Set
        End Property
        
        Public Property W4Wind2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataWall.W4Wind2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataWall.W4Wind2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
