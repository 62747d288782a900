Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewFormW2PerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStateCode2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.StateCode2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStateId1Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.StateId1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStateId1Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.StateId1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStateId2Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.StateId2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStateId2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.StateId2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtStateWages1Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtStateWages1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtStateWages1Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtStateWages1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtStateWages2Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtStateWages2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtStateWages2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtStateWages2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtStateIncome1Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtStateIncome1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtStateIncome1Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtStateIncome1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtStateIncome2Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtStateIncome2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtStateIncome2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtStateIncome2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtLocalWages1Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalWages1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtLocalWages1Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalWages1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtLocalWages2Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalWages2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtLocalWages2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalWages2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtLocalIncome1Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalIncome1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtLocalIncome1Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalIncome1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtLocalIncome2Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalIncome2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtLocalIncome2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.AmtLocalIncome2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocalityName1Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.LocalityName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocalityName1Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.LocalityName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocalityName2Null() As Boolean
            Return Me.IsNull(Me.tableviewFormW2PerRecipientPerFiler.LocalityName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocalityName2Null()
            Me(Me.tableviewFormW2PerRecipientPerFiler.LocalityName2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IrsFormW2TotalsRow
        Inherits Global.System.Data.DataRow
        
        Private tableIrsFormW2Totals As IrsFormW2TotalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIrsFormW2Totals = CType(Me.Table,IrsFormW2TotalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Long
            Get
                Return CType(Me(Me.tableIrsFormW2Totals.IdColumn),Long)
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.P_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.P_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FINISHED() As Boolean
            Get
                Return CType(Me(Me.tableIrsFormW2Totals.FINISHEDColumn),Boolean)
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.FINISHEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.P_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.P_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDERALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.FEDERALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDERALID' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.FEDERALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WAGES() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.WAGESColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAGES' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.WAGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FEDTX_WH() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.FEDTX_WHColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEDTX_WH' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.FEDTX_WHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SS_WAGES() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.SS_WAGESColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_WAGES' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.SS_WAGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTX_WH() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.SSTX_WHColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTX_WH' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.SSTX_WHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MED_WAGES() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.MED_WAGESColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MED_WAGES' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.MED_WAGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MEDTX_WH() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.MEDTX_WHColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEDTX_WH' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.MEDTX_WHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SS_TIPS() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.SS_TIPSColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS_TIPS' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.SS_TIPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ALLOC_TPS() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.ALLOC_TPSColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALLOC_TPS' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.ALLOC_TPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_BENF() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.DEP_BENFColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEP_BENF' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.DEP_BENFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NON_PLAN() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.NON_PLANColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NON_PLAN' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.NON_PLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtA() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.AmtAColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtA' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.AmtAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtB() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.AmtBColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtB' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.AmtBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtC() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.AmtCColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtC' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.AmtCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtD() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.AmtDColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtD' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.AmtDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Other1() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.Other1Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other1' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.Other1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Other2() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.Other2Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other2' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.Other2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Other3() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.Other3Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other3' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.Other3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STWGS_LN1() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.STWGS_LN1Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STWGS_LN1' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.STWGS_LN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STWGS_LN2() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.STWGS_LN2Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STWGS_LN2' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.STWGS_LN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STTX_LN1() As Object
            Get
                Try 
                    Return CType(Me(Me.tableIrsFormW2Totals.STTX_LN1Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STTX_LN1' in table 'IrsFormW2Totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsFormW2Totals.STTX_LN1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
