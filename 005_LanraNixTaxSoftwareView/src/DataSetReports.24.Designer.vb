Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099divPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1099divPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtFederalTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtFederalTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtExpenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtForeignTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtForeignTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountryPossessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryPossession
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtCashLiquidationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtCashLiquidation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtNonCashLiquidationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtNonCashLiquidation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtExemptInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtExemptInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtBondInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtBondInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property State1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnState1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property State2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnState2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateIDNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateIDNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateIDNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateIDNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateTaxWithheld1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTaxWithheld1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateTaxWithheld2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTaxWithheld2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsVoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCorrectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCorrected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtSection199AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtSection199A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtSec897OrdinaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtSec897Ordinary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtSec897CapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtSec897Capital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewForm1099divPerRecipientPerFilerRow
            Get
                Return CType(Me.Rows(index),viewForm1099divPerRecipientPerFilerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099divPerRecipientPerFilerRowChanging As viewForm1099divPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099divPerRecipientPerFilerRowChanged As viewForm1099divPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099divPerRecipientPerFilerRowDeleting As viewForm1099divPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099divPerRecipientPerFilerRowDeleted As viewForm1099divPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1099divPerRecipientPerFilerRow(ByVal row As viewForm1099divPerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1099divPerRecipientPerFilerRow( _
                    ByVal P_NAME As String,  _
                    ByVal R_SSN As String,  _
                    ByVal R_NAME2 As String,  _
                    ByVal R_FNAME As String,  _
                    ByVal FINISHED As Boolean,  _
                    ByVal P_NAME2 As String,  _
                    ByVal Location As String,  _
                    ByVal FEDERALID As String,  _
                    ByVal P_ADDRLN1 As String,  _
                    ByVal P_ADDRLN2 As String,  _
                    ByVal FilerCity As String,  _
                    ByVal FilerState As String,  _
                    ByVal FilerZip As Object,  _
                    ByVal Phone As String,  _
                    ByVal R_LNAME As String,  _
                    ByVal RecAddress1 As String,  _
                    ByVal RecAddress2 As String,  _
                    ByVal RecCity As String,  _
                    ByVal RecState As String,  _
                    ByVal RecZip As Object,  _
                    ByVal R_MNAME As String,  _
                    ByVal R_SUFFIX As String,  _
                    ByVal ID_CLIENT As String,  _
                    ByVal ACCT_NO As String,  _
                    ByVal FATCA As Boolean,  _
                    ByVal TIN_2 As Boolean,  _
                    ByVal AmtTotalDividends As Decimal,  _
                    ByVal AmtQualifiedDividends As Decimal,  _
                    ByVal AmtTotalCapital As Decimal,  _
                    ByVal AmtSec1250Gain As Decimal,  _
                    ByVal AmtSec1202Gain As Decimal,  _
                    ByVal AmtCollectibles As Decimal,  _
                    ByVal AmtNonDividend As Decimal,  _
                    ByVal AmtFederalTax As Decimal,  _
                    ByVal AmtExpenses As Decimal,  _
                    ByVal AmtForeignTax As Decimal,  _
                    ByVal CountryPossession As String,  _
                    ByVal AmtCashLiquidation As Decimal,  _
                    ByVal AmtNonCashLiquidation As Decimal,  _
                    ByVal AmtExemptInterest As Decimal,  _
                    ByVal AmtBondInterest As Decimal,  _
                    ByVal State1 As String,  _
                    ByVal State2 As String,  _
                    ByVal StateIDNo1 As String,  _
                    ByVal StateIDNo2 As String,  _
                    ByVal StateTaxWithheld1 As Decimal,  _
                    ByVal StateTaxWithheld2 As Decimal,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsCorrected As Boolean,  _
                    ByVal AmtSection199A As Decimal,  _
                    ByVal AmtSec897Ordinary As Decimal,  _
                    ByVal AmtSec897Capital As Decimal) As viewForm1099divPerRecipientPerFilerRow
            Dim rowviewForm1099divPerRecipientPerFilerRow As viewForm1099divPerRecipientPerFilerRow = CType(Me.NewRow,viewForm1099divPerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, R_SSN, R_NAME2, R_FNAME, FINISHED, P_NAME2, Location, FEDERALID, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_LNAME, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, R_MNAME, R_SUFFIX, ID_CLIENT, ACCT_NO, FATCA, TIN_2, AmtTotalDividends, AmtQualifiedDividends, AmtTotalCapital, AmtSec1250Gain, AmtSec1202Gain, AmtCollectibles, AmtNonDividend, AmtFederalTax, AmtExpenses, AmtForeignTax, CountryPossession, AmtCashLiquidation, AmtNonCashLiquidation, AmtExemptInterest, AmtBondInterest, State1, State2, StateIDNo1, StateIDNo2, StateTaxWithheld1, StateTaxWithheld2, IsVoid, IsCorrected, AmtSection199A, AmtSec897Ordinary, AmtSec897Capital}
            rowviewForm1099divPerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm1099divPerRecipientPerFilerRow)
            Return rowviewForm1099divPerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1099divPerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1099divPerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1099divPerRecipientPerFilerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMPFEDID = MyBase.Columns("COMPFEDID")
            Me.columnP_NAME = MyBase.Columns("P_NAME")
            Me.columnR_SSN = MyBase.Columns("R_SSN")
            Me.columnR_NAME2 = MyBase.Columns("R_NAME2")
            Me.columnR_FNAME = MyBase.Columns("R_FNAME")
            Me.columnFINISHED = MyBase.Columns("FINISHED")
            Me.columnP_NAME2 = MyBase.Columns("P_NAME2")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnFEDERALID = MyBase.Columns("FEDERALID")
            Me.columnP_ADDRLN1 = MyBase.Columns("P_ADDRLN1")
            Me.columnP_ADDRLN2 = MyBase.Columns("P_ADDRLN2")
            Me.columnFilerCity = MyBase.Columns("FilerCity")
            Me.columnFilerState = MyBase.Columns("FilerState")
            Me.columnFilerZip = MyBase.Columns("FilerZip")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnR_LNAME = MyBase.Columns("R_LNAME")
            Me.columnPERSID = MyBase.Columns("PERSID")
            Me.columnRecAddress1 = MyBase.Columns("RecAddress1")
            Me.columnRecAddress2 = MyBase.Columns("RecAddress2")
            Me.columnRecCity = MyBase.Columns("RecCity")
            Me.columnRecState = MyBase.Columns("RecState")
            Me.columnRecZip = MyBase.Columns("RecZip")
            Me.columnR_MNAME = MyBase.Columns("R_MNAME")
            Me.columnR_SUFFIX = MyBase.Columns("R_SUFFIX")
            Me.columnID_CLIENT = MyBase.Columns("ID_CLIENT")
            Me.columnACCT_NO = MyBase.Columns("ACCT_NO")
            Me.columnFATCA = MyBase.Columns("FATCA")
            Me.columnTIN_2 = MyBase.Columns("TIN_2")
            Me.columnAmtTotalDividends = MyBase.Columns("AmtTotalDividends")
            Me.columnAmtQualifiedDividends = MyBase.Columns("AmtQualifiedDividends")
            Me.columnAmtTotalCapital = MyBase.Columns("AmtTotalCapital")
            Me.columnAmtSec1250Gain = MyBase.Columns("AmtSec1250Gain")
            Me.columnAmtSec1202Gain = MyBase.Columns("AmtSec1202Gain")
            Me.columnAmtCollectibles = MyBase.Columns("AmtCollectibles")
            Me.columnAmtNonDividend = MyBase.Columns("AmtNonDividend")
            Me.columnAmtFederalTax = MyBase.Columns("AmtFederalTax")
            Me.columnAmtExpenses = MyBase.Columns("AmtExpenses")
            Me.columnAmtForeignTax = MyBase.Columns("AmtForeignTax")
            Me.columnCountryPossession = MyBase.Columns("CountryPossession")
            Me.columnAmtCashLiquidation = MyBase.Columns("AmtCashLiquidation")
            Me.columnAmtNonCashLiquidation = MyBase.Columns("AmtNonCashLiquidation")
            Me.columnAmtExemptInterest = MyBase.Columns("AmtExemptInterest")
            Me.columnAmtBondInterest = MyBase.Columns("AmtBondInterest")
            Me.columnState1 = MyBase.Columns("State1")
            Me.columnState2 = MyBase.Columns("State2")
            Me.columnStateIDNo1 = MyBase.Columns("StateIDNo1")
            Me.columnStateIDNo2 = MyBase.Columns("StateIDNo2")
            Me.columnStateTaxWithheld1 = MyBase.Columns("StateTaxWithheld1")
            Me.columnStateTaxWithheld2 = MyBase.Columns("StateTaxWithheld2")
            Me.columnIsVoid = MyBase.Columns("IsVoid")
            Me.columnIsCorrected = MyBase.Columns("IsCorrected")
            Me.columnAmtSection199A = MyBase.Columns("AmtSection199A")
            Me.columnAmtSec897Ordinary = MyBase.Columns("AmtSec897Ordinary")
            Me.columnAmtSec897Capital = MyBase.Columns("AmtSec897Capital")
        End Sub
        
    End Class
    
End Class
