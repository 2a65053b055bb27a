Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataSlabRow
        Inherits Global.System.Data.DataRow
        
        Public Property S3BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S3BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S3BarSizeColumn) = value
            End Set
        End Property
        
        Public Property S3HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S3HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S3HBarColumn) = value
            End Set
        End Property
        
        Public Property S3HLF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S3HLFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S3HLFColumn) = value
            End Set
        End Property
        
        Public Property S3HSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S3HSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S3HSizeColumn) = value
            End Set
        End Property
        
        Public Property s3sf() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s3sfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s3sfColumn) = value
            End Set
        End Property
        
        Public Property s3t() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s3tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s3tColumn) = value
            End Set
        End Property
        
        Public Property s3tcy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s3tcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s3tcyColumn) = value
            End Set
        End Property
        
        Public Property s3w() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s3wColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s3wColumn) = value
            End Set
        End Property
        
        Public Property totalconc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.totalconcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.totalconcColumn) = value
            End Set
        End Property
        
        Public Property totpoly() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.totpolyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.totpolyColumn) = value
            End Set
        End Property
        
        Public Property TotSBar3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.TotSBar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.TotSBar3Column) = value
            End Set
        End Property
        
        Public Property TotSBar4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.TotSBar4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.TotSBar4Column) = value
            End Set
        End Property
        
        Public Property TotSBar5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.TotSBar5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.TotSBar5Column) = value
            End Set
        End Property
        
        Public Property TotSBar6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.TotSBar6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.TotSBar6Column) = value
            End Set
        End Property
        
        Public Property totwire() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.totwireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.totwireColumn) = value
            End Set
        End Property
        
        Public Property WireAddl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.WireAddlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.WireAddlColumn) = value
            End Set
        End Property
        
        Public Property WireCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.WireCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.WireCostColumn) = value
            End Set
        End Property
        
        Public Property wwsf() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.wwsfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.wwsfColumn) = value
            End Set
        End Property
        
        Public Property wwt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.wwtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.wwtColumn) = value
            End Set
        End Property
        
        Public Property wwtcy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.wwtcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.wwtcyColumn) = value
            End Set
        End Property
        
        Public Property www() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.wwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.wwwColumn) = value
            End Set
        End Property
        
        Public Function Isbt1depthNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.bt1depthColumn)
        End Function
        
        Public Sub Setbt1depthNull()
            Me(Me.tableDataSlab.bt1depthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbt1diaNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.bt1diaColumn)
        End Function
        
        Public Sub Setbt1diaNull()
            Me(Me.tableDataSlab.bt1diaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbt2depthNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.bt2depthColumn)
        End Function
        
        Public Sub Setbt2depthNull()
            Me(Me.tableDataSlab.bt2depthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbt2diaNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.bt2diaColumn)
        End Function
        
        Public Sub Setbt2diaNull()
            Me(Me.tableDataSlab.bt2diaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsbtTcyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.btTcyColumn)
        End Function
        
        Public Sub SetbtTcyNull()
            Me(Me.tableDataSlab.btTcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IscalciumNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.calciumColumn)
        End Function
        
        Public Sub SetcalciumNull()
            Me(Me.tableDataSlab.calciumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IshistrengthNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.histrengthColumn)
        End Function
        
        Public Sub SethistrengthNull()
            Me(Me.tableDataSlab.histrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IshotwaterNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.hotwaterColumn)
        End Function
        
        Public Sub SethotwaterNull()
            Me(Me.tableDataSlab.hotwaterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPolyAddlNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.PolyAddlColumn)
        End Function
        
        Public Sub SetPolyAddlNull()
            Me(Me.tableDataSlab.PolyAddlColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPolyCostNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.PolyCostColumn)
        End Function
        
        Public Sub SetPolyCostNull()
            Me(Me.tableDataSlab.PolyCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspsfNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.psfColumn)
        End Function
        
        Public Sub SetpsfNull()
            Me(Me.tableDataSlab.psfColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsptNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.ptColumn)
        End Function
        
        Public Sub SetptNull()
            Me(Me.tableDataSlab.ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsptcyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.ptcyColumn)
        End Function
        
        Public Sub SetptcyNull()
            Me(Me.tableDataSlab.ptcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspumpNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.pumpColumn)
        End Function
        
        Public Sub SetpumpNull()
            Me(Me.tableDataSlab.pumpColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspwNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.pwColumn)
        End Function
        
        Public Sub SetpwNull()
            Me(Me.tableDataSlab.pwColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsReBarAddlNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.ReBarAddlColumn)
        End Function
        
        Public Sub SetReBarAddlNull()
            Me(Me.tableDataSlab.ReBarAddlColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS1BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S1BarSizeColumn)
        End Function
        
        Public Sub SetS1BarSizeNull()
            Me(Me.tableDataSlab.S1BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS1HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S1HBarColumn)
        End Function
        
        Public Sub SetS1HBarNull()
            Me(Me.tableDataSlab.S1HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS1HLfNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S1HLfColumn)
        End Function
        
        Public Sub SetS1HLfNull()
            Me(Me.tableDataSlab.S1HLfColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss1HSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s1HSizeColumn)
        End Function
        
        Public Sub Sets1HSizeNull()
            Me(Me.tableDataSlab.s1HSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss1SFNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s1SFColumn)
        End Function
        
        Public Sub Sets1SFNull()
            Me(Me.tableDataSlab.s1SFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss1TNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s1TColumn)
        End Function
        
        Public Sub Sets1TNull()
            Me(Me.tableDataSlab.s1TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss1tcyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s1tcyColumn)
        End Function
        
        Public Sub Sets1tcyNull()
            Me(Me.tableDataSlab.s1tcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss1WNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s1WColumn)
        End Function
        
        Public Sub Sets1WNull()
            Me(Me.tableDataSlab.s1WColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS2BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S2BarSizeColumn)
        End Function
        
        Public Sub SetS2BarSizeNull()
            Me(Me.tableDataSlab.S2BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS2HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S2HBarColumn)
        End Function
        
        Public Sub SetS2HBarNull()
            Me(Me.tableDataSlab.S2HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS2HLFNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S2HLFColumn)
        End Function
        
        Public Sub SetS2HLFNull()
            Me(Me.tableDataSlab.S2HLFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS2HSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S2HSizeColumn)
        End Function
        
        Public Sub SetS2HSizeNull()
            Me(Me.tableDataSlab.S2HSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss2sfNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s2sfColumn)
        End Function
        
        Public Sub Sets2sfNull()
            Me(Me.tableDataSlab.s2sfColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss2tNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s2tColumn)
        End Function
        
        Public Sub Sets2tNull()
            Me(Me.tableDataSlab.s2tColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss2tcyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s2tcyColumn)
        End Function
        
        Public Sub Sets2tcyNull()
            Me(Me.tableDataSlab.s2tcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss2wNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s2wColumn)
        End Function
        
        Public Sub Sets2wNull()
            Me(Me.tableDataSlab.s2wColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS3BarSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S3BarSizeColumn)
        End Function
        
        Public Sub SetS3BarSizeNull()
            Me(Me.tableDataSlab.S3BarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS3HBarNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S3HBarColumn)
        End Function
        
        Public Sub SetS3HBarNull()
            Me(Me.tableDataSlab.S3HBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS3HLFNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S3HLFColumn)
        End Function
        
        Public Sub SetS3HLFNull()
            Me(Me.tableDataSlab.S3HLFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsS3HSizeNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.S3HSizeColumn)
        End Function
        
        Public Sub SetS3HSizeNull()
            Me(Me.tableDataSlab.S3HSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss3sfNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s3sfColumn)
        End Function
        
        Public Sub Sets3sfNull()
            Me(Me.tableDataSlab.s3sfColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss3tNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s3tColumn)
        End Function
        
        Public Sub Sets3tNull()
            Me(Me.tableDataSlab.s3tColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss3tcyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s3tcyColumn)
        End Function
        
        Public Sub Sets3tcyNull()
            Me(Me.tableDataSlab.s3tcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iss3wNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.s3wColumn)
        End Function
        
        Public Sub Sets3wNull()
            Me(Me.tableDataSlab.s3wColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstotalconcNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.totalconcColumn)
        End Function
        
        Public Sub SettotalconcNull()
            Me(Me.tableDataSlab.totalconcColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstotpolyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.totpolyColumn)
        End Function
        
        Public Sub SettotpolyNull()
            Me(Me.tableDataSlab.totpolyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotSBar3Null() As Boolean
            Return Me.IsNull(Me.tableDataSlab.TotSBar3Column)
        End Function
        
        Public Sub SetTotSBar3Null()
            Me(Me.tableDataSlab.TotSBar3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotSBar4Null() As Boolean
            Return Me.IsNull(Me.tableDataSlab.TotSBar4Column)
        End Function
        
        Public Sub SetTotSBar4Null()
            Me(Me.tableDataSlab.TotSBar4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotSBar5Null() As Boolean
            Return Me.IsNull(Me.tableDataSlab.TotSBar5Column)
        End Function
        
        Public Sub SetTotSBar5Null()
            Me(Me.tableDataSlab.TotSBar5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotSBar6Null() As Boolean
            Return Me.IsNull(Me.tableDataSlab.TotSBar6Column)
        End Function
        
        Public Sub SetTotSBar6Null()
            Me(Me.tableDataSlab.TotSBar6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstotwireNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.totwireColumn)
        End Function
        
        Public Sub SettotwireNull()
            Me(Me.tableDataSlab.totwireColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsWireAddlNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.WireAddlColumn)
        End Function
        
        Public Sub SetWireAddlNull()
            Me(Me.tableDataSlab.WireAddlColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsWireCostNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.WireCostColumn)
        End Function
        
        Public Sub SetWireCostNull()
            Me(Me.tableDataSlab.WireCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IswwsfNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.wwsfColumn)
        End Function
        
        Public Sub SetwwsfNull()
            Me(Me.tableDataSlab.wwsfColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IswwtNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.wwtColumn)
        End Function
        
        Public Sub SetwwtNull()
            Me(Me.tableDataSlab.wwtColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IswwtcyNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.wwtcyColumn)
        End Function
        
        Public Sub SetwwtcyNull()
            Me(Me.tableDataSlab.wwtcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IswwwNull() As Boolean
            Return Me.IsNull(Me.tableDataSlab.wwwColumn)
        End Function
        
        Public Sub SetwwwNull()
            Me(Me.tableDataSlab.wwwColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class DataSlabRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataSlabRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DataSlabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DataSlabRow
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
End Class
