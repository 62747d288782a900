Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099miscPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_SUFFIXNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.R_SUFFIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_SUFFIXNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.R_SUFFIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCT_NONull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.ACCT_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCT_NONull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.ACCT_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRENTSNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.RENTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRENTSNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.RENTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsROYALTYNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.ROYALTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetROYALTYNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.ROYALTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_INCNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.OTHER_INCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_INCNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.OTHER_INCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFEDTX_WHNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.FEDTX_WHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFEDTX_WHNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.FEDTX_WHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFISH_BOATNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.FISH_BOATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFISH_BOATNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.FISH_BOATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMED_PMTSNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.MED_PMTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMED_PMTSNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.MED_PMTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUB_PMTSNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.SUB_PMTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUB_PMTSNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.SUB_PMTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCROP_INSNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.CROP_INSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCROP_INSNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.CROP_INSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARACHUTENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.PARACHUTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARACHUTENull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.PARACHUTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsATTORNEYPAIDNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.ATTORNEYPAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetATTORNEYPAIDNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.ATTORNEYPAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDeferral409ANull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.Deferral409AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDeferral409ANull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.Deferral409AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncome409ANull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.Income409AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncome409ANull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.Income409AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTATETX1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.STATETX1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTATETX1Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.STATETX1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTATETX2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.STATETX2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTATETX2Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.STATETX2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_STATE1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_STATE1Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_STATE2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_STATE2Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_STATEID1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATEID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_STATEID1Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATEID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsP_STATEID2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATEID2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetP_STATEID2Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.P_STATEID2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTATEINC1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.STATEINC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTATEINC1Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.STATEINC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTATEINC2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.STATEINC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTATEINC2Null()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.STATEINC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFishPurchasedNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099miscPerRecipientPerFiler.FishPurchasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFishPurchasedNull()
            Me(Me.tableviewForm1099miscPerRecipientPerFiler.FishPurchasedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IrsForm1099miscTotalsRow
        Inherits Global.System.Data.DataRow
        
        Private tableIrsForm1099miscTotals As IrsForm1099miscTotalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIrsForm1099miscTotals = CType(Me.Table,IrsForm1099miscTotalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Long
            Get
                Return CType(Me(Me.tableIrsForm1099miscTotals.IdColumn),Long)
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.P_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.P_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FINISHED() As Boolean
            Get
                Return CType(Me(Me.tableIrsForm1099miscTotals.FINISHEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.FINISHEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.P_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.P_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RENTS() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.RENTSColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RENTS' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.RENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ROYALTY() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.ROYALTYColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROYALTY' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.ROYALTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_INC() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.OTHER_INCColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_INC' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.OTHER_INCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDTX_WH() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.FEDTX_WHColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDTX_WH' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.FEDTX_WHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FISH_BOAT() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.FISH_BOATColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FISH_BOAT' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.FISH_BOATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MED_PMTS() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.MED_PMTSColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MED_PMTS' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.MED_PMTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUB_PMTS() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.SUB_PMTSColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUB_PMTS' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.SUB_PMTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CROP_INS() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.CROP_INSColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CROP_INS' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.CROP_INSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARACHUTE() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.PARACHUTEColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARACHUTE' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.PARACHUTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ATTORNEYPAID() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsForm1099miscTotals.ATTORNEYPAIDColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATTORNEYPAID' in table 'IrsForm1099miscTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099miscTotals.ATTORNEYPAIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
