Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataSlabDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnbt1depth = New Global.System.Data.DataColumn("bt1depth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt1depth)
            Me.columnbt1dia = New Global.System.Data.DataColumn("bt1dia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt1dia)
            Me.columnbt2depth = New Global.System.Data.DataColumn("bt2depth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt2depth)
            Me.columnbt2dia = New Global.System.Data.DataColumn("bt2dia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt2dia)
            Me.columnbtTcy = New Global.System.Data.DataColumn("btTcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtTcy)
            Me.columncalcium = New Global.System.Data.DataColumn("calcium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalcium)
            Me.columnhistrength = New Global.System.Data.DataColumn("histrength", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhistrength)
            Me.columnhotwater = New Global.System.Data.DataColumn("hotwater", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhotwater)
            Me.columnIdNumber = New Global.System.Data.DataColumn("IdNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNumber)
            Me.columnPolyAddl = New Global.System.Data.DataColumn("PolyAddl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyAddl)
            Me.columnPolyCost = New Global.System.Data.DataColumn("PolyCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyCost)
            Me.columnpsf = New Global.System.Data.DataColumn("psf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpsf)
            Me.columnpt = New Global.System.Data.DataColumn("pt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpt)
            Me.columnptcy = New Global.System.Data.DataColumn("ptcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptcy)
            Me.columnpump = New Global.System.Data.DataColumn("pump", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpump)
            Me.columnpw = New Global.System.Data.DataColumn("pw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpw)
            Me.columnReBarAddl = New Global.System.Data.DataColumn("ReBarAddl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReBarAddl)
            Me.columnS1BarSize = New Global.System.Data.DataColumn("S1BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1BarSize)
            Me.columnS1HBar = New Global.System.Data.DataColumn("S1HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1HBar)
            Me.columnS1HLf = New Global.System.Data.DataColumn("S1HLf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1HLf)
            Me.columns1HSize = New Global.System.Data.DataColumn("s1HSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1HSize)
            Me.columns1SF = New Global.System.Data.DataColumn("s1SF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1SF)
            Me.columns1T = New Global.System.Data.DataColumn("s1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1T)
            Me.columns1tcy = New Global.System.Data.DataColumn("s1tcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1tcy)
            Me.columns1W = New Global.System.Data.DataColumn("s1W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1W)
            Me.columnS2BarSize = New Global.System.Data.DataColumn("S2BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2BarSize)
            Me.columnS2HBar = New Global.System.Data.DataColumn("S2HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2HBar)
            Me.columnS2HLF = New Global.System.Data.DataColumn("S2HLF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2HLF)
            Me.columnS2HSize = New Global.System.Data.DataColumn("S2HSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2HSize)
            Me.columns2sf = New Global.System.Data.DataColumn("s2sf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns2sf)
            Me.columns2t = New Global.System.Data.DataColumn("s2t", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns2t)
            Me.columns2tcy = New Global.System.Data.DataColumn("s2tcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns2tcy)
            Me.columns2w = New Global.System.Data.DataColumn("s2w", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns2w)
            Me.columnS3BarSize = New Global.System.Data.DataColumn("S3BarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3BarSize)
            Me.columnS3HBar = New Global.System.Data.DataColumn("S3HBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3HBar)
            Me.columnS3HLF = New Global.System.Data.DataColumn("S3HLF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3HLF)
            Me.columnS3HSize = New Global.System.Data.DataColumn("S3HSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3HSize)
            Me.columns3sf = New Global.System.Data.DataColumn("s3sf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns3sf)
            Me.columns3t = New Global.System.Data.DataColumn("s3t", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns3t)
            Me.columns3tcy = New Global.System.Data.DataColumn("s3tcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns3tcy)
            Me.columns3w = New Global.System.Data.DataColumn("s3w", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns3w)
            Me.columntotalconc = New Global.System.Data.DataColumn("totalconc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalconc)
            Me.columntotpoly = New Global.System.Data.DataColumn("totpoly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotpoly)
            Me.columnTotSBar3 = New Global.System.Data.DataColumn("TotSBar3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSBar3)
            Me.columnTotSBar4 = New Global.System.Data.DataColumn("TotSBar4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSBar4)
            Me.columnTotSBar5 = New Global.System.Data.DataColumn("TotSBar5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSBar5)
            Me.columnTotSBar6 = New Global.System.Data.DataColumn("TotSBar6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSBar6)
            Me.columntotwire = New Global.System.Data.DataColumn("totwire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotwire)
            Me.columnWireAddl = New Global.System.Data.DataColumn("WireAddl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWireAddl)
            Me.columnWireCost = New Global.System.Data.DataColumn("WireCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWireCost)
            Me.columnwwsf = New Global.System.Data.DataColumn("wwsf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwwsf)
            Me.columnwwt = New Global.System.Data.DataColumn("wwt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwwt)
            Me.columnwwtcy = New Global.System.Data.DataColumn("wwtcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwwtcy)
            Me.columnwww = New Global.System.Data.DataColumn("www", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwww)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNumber}, True))
            Me.columnIdNumber.AllowDBNull = False
            Me.columnIdNumber.Unique = True
        End Sub
        
        Public Function NewDataSlabRow() As DataSlabRow
            Return CType(Me.NewRow,DataSlabRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataSlabRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataSlabRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataSlabRowChanged(Me, New DataSlabRowChangeEvent(CType(e.Row,DataSlabRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataSlabRowChanging(Me, New DataSlabRowChangeEvent(CType(e.Row,DataSlabRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataSlabRowDeleted(Me, New DataSlabRowChangeEvent(CType(e.Row,DataSlabRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataSlabRowDeleting(Me, New DataSlabRowChangeEvent(CType(e.Row,DataSlabRow), e.Action))
        End Sub
        
        Public Sub RemoveDataSlabRow(ByVal row As DataSlabRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
 
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DataSlabRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataSlab As DataSlabDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataSlab = CType(Me.Table,DataSlabDataTable)
        End Sub
        
        Public Property bt1depth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.bt1depthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.bt1depthColumn) = value
            End Set
        End Property
        
        Public Property bt1dia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.bt1diaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.bt1diaColumn) = value
            End Set
        End Property
        
        Public Property bt2depth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.bt2depthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.bt2depthColumn) = value
            End Set
        End Property
        
        Public Property bt2dia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.bt2diaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.bt2diaColumn) = value
            End Set
        End Property
        
        Public Property btTcy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.btTcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.btTcyColumn) = value
            End Set
        End Property
        
        Public Property calcium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.calciumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.calciumColumn) = value
            End Set
        End Property
        
        Public Property histrength() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.histrengthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.histrengthColumn) = value
            End Set
        End Property
        
        Public Property hotwater() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.hotwaterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.hotwaterColumn) = value
            End Set
        End Property
        
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableDataSlab.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDataSlab.IdNumberColumn) = value
            End Set
        End Property
        
        Public Property PolyAddl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.PolyAddlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.PolyAddlColumn) = value
            End Set
        End Property
        
        Public Property PolyCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.PolyCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.PolyCostColumn) = value
            End Set
        End Property
        
        Public Property psf() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.psfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.psfColumn) = value
            End Set
        End Property
        
        Public Property pt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.ptColumn) = value
            End Set
        End Property
        
        Public Property ptcy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.ptcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.ptcyColumn) = value
            End Set
        End Property
        
        Public Property pump() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.pumpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.pumpColumn) = value
            End Set
        End Property
        
        Public Property pw() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.pwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.pwColumn) = value
            End Set
        End Property
        
        Public Property ReBarAddl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.ReBarAddlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.ReBarAddlColumn) = value
            End Set
        End Property
        
        Public Property S1BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S1BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S1BarSizeColumn) = value
            End Set
        End Property
        
        Public Property S1HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S1HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S1HBarColumn) = value
            End Set
        End Property
        
        Public Property S1HLf() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S1HLfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S1HLfColumn) = value
            End Set
        End Property
        
        Public Property s1HSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s1HSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s1HSizeColumn) = value
            End Set
        End Property
        
        Public Property s1SF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s1SFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s1SFColumn) = value
            End Set
        End Property
        
        Public Property s1T() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s1TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s1TColumn) = value
            End Set
        End Property
        
        Public Property s1tcy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s1tcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s1tcyColumn) = value
            End Set
        End Property
        
        Public Property s1W() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s1WColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s1WColumn) = value
            End Set
        End Property
        
        Public Property S2BarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S2BarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S2BarSizeColumn) = value
            End Set
        End Property
        
        Public Property S2HBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S2HBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S2HBarColumn) = value
            End Set
        End Property
        
        Public Property S2HLF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S2HLFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S2HLFColumn) = value
            End Set
        End Property
        
        Public Property S2HSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.S2HSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.S2HSizeColumn) = value
            End Set
        End Property
        
        Public Property s2sf() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s2sfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s2sfColumn) = value
            End Set
        End Property
        
        Public Property s2t() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s2tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s2tColumn) = value
            End Set
        End Property
        
        Public Property s2tcy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s2tcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s2tcyColumn) = value
            End Set
        End Property
        
        Public Property s2w() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSlab.s2wColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSlab.s2wColumn) = value
            End Set
        End Property
        
    End Class
 
End Class
