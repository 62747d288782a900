Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrsForm5498TotalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property CountOfCOMPFEDID() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.CountOfCOMPFEDIDColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountOfCOMPFEDID' in table 'IrsForm5498Totals' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.CountOfCOMPFEDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property IraContributions() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.IraContributionsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IraContributions' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.IraContributionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property Rollover() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.RolloverColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rollover' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.RolloverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property RothIraConversion() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.RothIraConversionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RothIraConversion' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.RothIraConversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property Recharacterized() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.RecharacterizedColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recharacterized' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.RecharacterizedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property FairMarket() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.FairMarketColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FairMarket' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.FairMarketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property LifeInsurance() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.LifeInsuranceColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LifeInsurance' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.LifeInsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property SEP() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.SEPColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEP' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.SEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property AmtSIMPLE() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.AmtSIMPLEColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtSIMPLE' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.AmtSIMPLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property RothIRA() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.RothIRAColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RothIRA' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.RothIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property AmtRMD() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.AmtRMDColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtRMD' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.AmtRMDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property Postponed() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.PostponedColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postponed' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.PostponedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property Repayments() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.RepaymentsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repayments' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.RepaymentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property AssetFairMarket() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm5498Totals.AssetFairMarketColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetFairMarket' in table 'IrsForm5498Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm5498Totals.AssetFairMarketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.P_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetP_NAMENull()
            Me(Me.tableIrsForm5498Totals.P_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsP_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.P_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetP_NAME2Null()
            Me(Me.tableIrsForm5498Totals.P_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetLocationNull()
            Me(Me.tableIrsForm5498Totals.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsFEDERALIDNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.FEDERALIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetFEDERALIDNull()
            Me(Me.tableIrsForm5498Totals.FEDERALIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsCountOfCOMPFEDIDNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.CountOfCOMPFEDIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetCountOfCOMPFEDIDNull()
            Me(Me.tableIrsForm5498Totals.CountOfCOMPFEDIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsIraContributionsNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.IraContributionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetIraContributionsNull()
            Me(Me.tableIrsForm5498Totals.IraContributionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsRolloverNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.RolloverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetRolloverNull()
            Me(Me.tableIrsForm5498Totals.RolloverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsRothIraConversionNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.RothIraConversionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetRothIraConversionNull()
            Me(Me.tableIrsForm5498Totals.RothIraConversionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsRecharacterizedNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.RecharacterizedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetRecharacterizedNull()
            Me(Me.tableIrsForm5498Totals.RecharacterizedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsFairMarketNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.FairMarketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetFairMarketNull()
            Me(Me.tableIrsForm5498Totals.FairMarketColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsLifeInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.LifeInsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetLifeInsuranceNull()
            Me(Me.tableIrsForm5498Totals.LifeInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsSEPNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.SEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetSEPNull()
            Me(Me.tableIrsForm5498Totals.SEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsAmtSIMPLENull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.AmtSIMPLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetAmtSIMPLENull()
            Me(Me.tableIrsForm5498Totals.AmtSIMPLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsRothIRANull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.RothIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetRothIRANull()
            Me(Me.tableIrsForm5498Totals.RothIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsAmtRMDNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.AmtRMDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetAmtRMDNull()
            Me(Me.tableIrsForm5498Totals.AmtRMDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsPostponedNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.PostponedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetPostponedNull()
            Me(Me.tableIrsForm5498Totals.PostponedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsRepaymentsNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.RepaymentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetRepaymentsNull()
            Me(Me.tableIrsForm5498Totals.RepaymentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Function IsAssetFairMarketNull() As Boolean
            Return Me.IsNull(Me.tableIrsForm5498Totals.AssetFairMarketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Sub SetAssetFairMarketNull()
            Me(Me.tableIrsForm5498Totals.AssetFairMarketColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viewForm5498EsaPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewForm5498EsaPerRecipientPerFiler As viewForm5498EsaPerRecipientPerFilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewForm5498EsaPerRecipientPerFiler = CType(Me.Table,viewForm5498EsaPerRecipientPerFilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property COMPFEDID() As Long
            Get
                Return CType(Me(Me.tableviewForm5498EsaPerRecipientPerFiler.COMPFEDIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewForm5498EsaPerRecipientPerFiler.COMPFEDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm5498EsaPerRecipientPerFiler.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'viewForm5498EsaPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm5498EsaPerRecipientPerFiler.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property P_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm5498EsaPerRecipientPerFiler.P_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME' in table 'viewForm5498EsaPerRecipientPerFiler' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm5498EsaPerRecipientPerFiler.P_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property P_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm5498EsaPerRecipientPerFiler.P_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'viewForm5498EsaPerRecipientPerFiler' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm5498EsaPerRecipientPerFiler.P_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm5498EsaPerRecipientPerFiler.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'viewForm5498EsaPerRecipientPerFiler' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm5498EsaPerRecipientPerFiler.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>   _
        Public Property P_ADDRLN1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewForm5498EsaPerRecipientPerFiler.P_ADDRLN1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_ADDRLN1' in table 'viewForm5498EsaPerRecipientPerFiler' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewForm5498EsaPerRecipientPerFiler.P_ADDRLN1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
