Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099bPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FedTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.FedTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedTax' in table 'viewForm1099bPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.FedTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Noncovered() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.NoncoveredColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.NoncoveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceeds() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.GrossProceedsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.GrossProceedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceeds() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.NetProceedsColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.NetProceedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LossNotAllowed() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.LossNotAllowedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.LossNotAllowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentClosedContract() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.CurrentClosedContractColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentClosedContract' in table 'viewForm1099bPerRecipientPe"& _ 
                            "rFiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.CurrentClosedContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriorOpenContract() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.PriorOpenContractColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorOpenContract' in table 'viewForm1099bPerRecipientPerFile"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.PriorOpenContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentOpenContract() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.CurrentOpenContractColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentOpenContract' in table 'viewForm1099bPerRecipientPerFil"& _ 
                            "er' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.CurrentOpenContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AggregateProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.AggregateProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AggregateProfit' in table 'viewForm1099bPerRecipientPerFiler' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.AggregateProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Collectibles() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.CollectiblesColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.CollectiblesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bartering() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.BarteringColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bartering' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.BarteringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.State1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State1' in table 'viewForm1099bPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.State1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.State2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State2' in table 'viewForm1099bPerRecipientPerFiler' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.State2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateIdNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.StateIdNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateIdNo1' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.StateIdNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateIdNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.StateIdNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateIdNo2' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.StateIdNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateTax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.StateTax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateTax1' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.StateTax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateTax2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.StateTax2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateTax2' in table 'viewForm1099bPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.StateTax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsVoid() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.IsVoidColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.IsVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCorrected() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.IsCorrectedColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.IsCorrectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateAcquired() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1099bPerRecipientPerFiler.DateAcquiredColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateAcquired' in table 'viewForm1099bPerRecipientPerFiler' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.DateAcquiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateSold() As Object
            Get
                Try 
                    Return Me(Me.tableviewForm1099bPerRecipientPerFiler.DateSoldColumn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSold' in table 'viewForm1099bPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.DateSoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QOF() As Boolean
            Get
                Return CType(Me(Me.tableviewForm1099bPerRecipientPerFiler.QOFColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewForm1099bPerRecipientPerFiler.QOFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.P_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_NAMENull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.P_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_SSNNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.R_SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_SSNNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.R_SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.R_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_NAME2Null()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.R_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_FNAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.R_FNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_FNAMENull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.R_FNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.P_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_NAME2Null()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.P_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocationNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFEDERALIDNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.FEDERALIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFEDERALIDNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.FEDERALIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_ADDRLN1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_ADDRLN1Null()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_ADDRLN2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_ADDRLN2Null()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.P_ADDRLN2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilerCityNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.FilerCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilerCityNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilerStateNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.FilerStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilerStateNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilerZipNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.FilerZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilerZipNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.FilerZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPhoneNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_LNAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.R_LNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_LNAMENull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.R_LNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecAddress1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecAddress1Null()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecAddress2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecAddress2Null()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.RecAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecCityNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.RecCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecCityNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.RecCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecStateNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.RecStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecStateNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.RecStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecZipNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.RecZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecZipNull()
            Me(Me.tableviewForm1099bPerRecipientPerFiler.RecZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_MNAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099bPerRecipientPerFiler.R_MNAMEColumn)
        End Function
        
    End Class
    
End Class
