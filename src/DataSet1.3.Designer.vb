Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustInfo As CustInfoDataTable
        
        Public Property BldgCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.BldgCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.BldgCityColumn) = value
            End Set
        End Property
        
        Public Property CellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.CellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.CellPhoneColumn) = value
            End Set
        End Property
        
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo._DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo._DateColumn) = value
            End Set
        End Property
        
        Public Property Extra1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra1Column) = value
            End Set
        End Property
        
        Public Property Extra10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra10Column) = value
            End Set
        End Property
        
        Public Property Extra2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra2Column) = value
            End Set
        End Property
        
        Public Property Extra3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra3Column) = value
            End Set
        End Property
        
        Public Property Extra4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra4Column) = value
            End Set
        End Property
        
        Public Property Extra5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra5Column) = value
            End Set
        End Property
        
        Public Property Extra6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra6Column) = value
            End Set
        End Property
        
        Public Property Extra7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra7Column) = value
            End Set
        End Property
        
        Public Property Extra8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra8Column) = value
            End Set
        End Property
        
        Public Property Extra9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.Extra9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.Extra9Column) = value
            End Set
        End Property
        
        Public Property FName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.FNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.FNameColumn) = value
            End Set
        End Property
        
        Public Property HomeAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.HomeAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.HomeAddressColumn) = value
            End Set
        End Property
        
        Public Property HomeCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.HomeCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.HomeCityColumn) = value
            End Set
        End Property
        
        Public Property HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.HomePhoneColumn) = value
            End Set
        End Property
        
        Public Property IdNumber() As Integer
            Get
                Return CType(Me(Me.tableCustInfo.IdNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableCustInfo.IdNumberColumn) = value
            End Set
        End Property
        
        Public Property Lname() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.LnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.LnameColumn) = value
            End Set
        End Property
        
        Public Property MatABolts() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatABoltsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatABoltsColumn) = value
            End Set
        End Property
        
        Public Property MatConcTot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatConcTotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatConcTotColumn) = value
            End Set
        End Property
        
        Public Property MatDrain() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatDrainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatDrainColumn) = value
            End Set
        End Property
        
        Public Property MatFoam() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatFoamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatFoamColumn) = value
            End Set
        End Property
        
        Public Property MatLedge() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatLedgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatLedgeColumn) = value
            End Set
        End Property
        
        Public Property MatPolyTot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatPolyTotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatPolyTotColumn) = value
            End Set
        End Property
        
        Public Property MatRebar1Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatRebar1TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatRebar1TotColumn) = value
            End Set
        End Property
        
        Public Property MatReBar2Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatReBar2TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatReBar2TotColumn) = value
            End Set
        End Property
        
        Public Property MatReBar3Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatReBar3TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatReBar3TotColumn) = value
            End Set
        End Property
        
        Public Property MatReBar4Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatReBar4TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatReBar4TotColumn) = value
            End Set
        End Property
        
        Public Property MatStone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatStoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatStoneColumn) = value
            End Set
        End Property
        
        Public Property MatTotWire() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatTotWireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatTotWireColumn) = value
            End Set
        End Property
        
        Public Property MatWind1Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatWind1TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatWind1TotColumn) = value
            End Set
        End Property
        
        Public Property MatWind2Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.MatWind2TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.MatWind2TotColumn) = value
            End Set
        End Property
        
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.NotesColumn) = value
            End Set
        End Property
        
        Public Property PriceBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceBarColumn) = value
            End Set
        End Property
        
        Public Property PriceCY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceCYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceCYColumn) = value
            End Set
        End Property
        
        Public Property PriceDrain() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceDrainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceDrainColumn) = value
            End Set
        End Property
        
        Public Property PriceFoam() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceFoamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceFoamColumn) = value
            End Set
        End Property
        
        Public Property PriceFoot() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceFootColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceFootColumn) = value
            End Set
        End Property
        
        Public Property PriceFtg() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceFtgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceFtgColumn) = value
            End Set
        End Property
        
        Public Property PriceJobTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceJobTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceJobTotalColumn) = value
            End Set
        End Property
        
        Public Property PriceLedge() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceLedgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceLedgeColumn) = value
            End Set
        End Property
        
        Public Property PriceLevel1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceLevel1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceLevel1Column) = value
            End Set
        End Property
        
        Public Property PriceLevel2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceLevel2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceLevel2Column) = value
            End Set
        End Property
        
        Public Property PriceLevel3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceLevel3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceLevel3Column) = value
            End Set
        End Property
        
        Public Property PriceLevel4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceLevel4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceLevel4Column) = value
            End Set
        End Property
        
        Public Property PriceMisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceMiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceMiscColumn) = value
            End Set
        End Property
        
        Public Property PriceSlab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceSlabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceSlabColumn) = value
            End Set
        End Property
        
        Public Property PriceWall() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceWallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceWallColumn) = value
            End Set
        End Property
        
        Public Property PriceWindow1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceWindow1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceWindow1Column) = value
            End Set
        End Property
        
        Public Property PriceWindow2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustInfo.PriceWindow2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustInfo.PriceWindow2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
