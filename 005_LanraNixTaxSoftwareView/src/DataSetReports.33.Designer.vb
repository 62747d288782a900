Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099rPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1099rPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtTotalContributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtTotalContribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtToIRRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtToIRR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FirstYearOfRothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstYearOfRoth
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
        Public ReadOnly Property StateIdNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateIdNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateIdNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateIdNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateDistribution1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateDistribution1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateDistribution2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateDistribution2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalTaxWithheld1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalTaxWithheld1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalTaxWithheld2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalTaxWithheld2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Local1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Local2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocal2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalDistribution1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalDistribution1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalDistribution2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalDistribution2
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As viewForm1099rPerRecipientPerFilerRow
            Get
                Return CType(Me.Rows(index),viewForm1099rPerRecipientPerFilerRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1099rPerRecipientPerFilerRow(ByVal row As viewForm1099rPerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1099rPerRecipientPerFilerRow(  _
                    ByVal FEDERALID As String,  _
                    ByVal P_NAME As String,  _
                    ByVal P_NAME2 As String,  _
                    ByVal Location As String,  _
                    ByVal P_ADDRLN1 As String,  _
                    ByVal P_ADDRLN2 As String,  _
                    ByVal FilerCity As String,  _
                    ByVal FilerState As String,  _
                    ByVal FilerZip As Object,  _
                    ByVal Phone As String,  _
                    ByVal R_SSN As String,  _
                    ByVal R_FNAME As String,  _
                    ByVal R_LNAME As String,  _
                    ByVal R_MNAME As String,  _
                    ByVal R_SUFFIX As String,  _
                    ByVal R_NAME2 As String,  _
                    ByVal RecAddress1 As String,  _
                    ByVal RecAddress2 As String,  _
                    ByVal RecCity As String,  _
                    ByVal RecState As String,  _
                    ByVal RecZip As Object,  _
                    ByVal FINISHED As Boolean,  _
                    ByVal ID_CLIENT As String,  _
                    ByVal ACCT_NO As String,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsCorrected As Boolean,  _
                    ByVal FATCA As Boolean,  _
                    ByVal PaymentDate As Date,  _
                    ByVal AmtGrossDistribution As Decimal,  _
                    ByVal AmtTaxable As Decimal,  _
                    ByVal IsNotDetermined As Boolean,  _
                    ByVal IsTotalDistribution As Boolean,  _
                    ByVal AmtCapitalGain As Decimal,  _
                    ByVal AmtFederalTax As Decimal,  _
                    ByVal AmtInsurance As Decimal,  _
                    ByVal AmtSecurities As Decimal,  _
                    ByVal DistributionCode As String,  _
                    ByVal IsIRASEPSIMPLE As Boolean,  _
                    ByVal AmtOther As Decimal,  _
                    ByVal PercentOther As Integer,  _
                    ByVal YourPercentage As Integer,  _
                    ByVal AmtTotalContribution As Decimal,  _
                    ByVal AmtToIRR As Decimal,  _
                    ByVal FirstYearOfRoth As Integer,  _
                    ByVal StateTaxWithheld1 As Decimal,  _
                    ByVal StateTaxWithheld2 As Decimal,  _
                    ByVal State1 As String,  _
                    ByVal State2 As String,  _
                    ByVal StateIdNo1 As String,  _
                    ByVal StateIdNo2 As String,  _
                    ByVal StateDistribution1 As Decimal,  _
                    ByVal StateDistribution2 As Decimal,  _
                    ByVal LocalTaxWithheld1 As Decimal,  _
                    ByVal LocalTaxWithheld2 As Decimal,  _
                    ByVal Local1 As String,  _
                    ByVal Local2 As String,  _
                    ByVal LocalDistribution1 As Decimal,  _
                    ByVal LocalDistribution2 As Decimal) As viewForm1099rPerRecipientPerFilerRow
            Dim rowviewForm1099rPerRecipientPerFilerRow As viewForm1099rPerRecipientPerFilerRow = CType(Me.NewRow,viewForm1099rPerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FEDERALID, P_NAME, P_NAME2, Location, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_SSN, R_FNAME, R_LNAME, R_MNAME, R_SUFFIX, R_NAME2, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, FINISHED, ID_CLIENT, ACCT_NO, IsVoid, IsCorrected, FATCA, PaymentDate, AmtGrossDistribution, AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain, AmtFederalTax, AmtInsurance, AmtSecurities, DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther, YourPercentage, AmtTotalContribution, AmtToIRR, FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2, State1, State2, StateIdNo1, StateIdNo2, StateDistribution1, StateDistribution2, LocalTaxWithheld1, LocalTaxWithheld2, Local1, Local2, LocalDistribution1, LocalDistribution2}
            rowviewForm1099rPerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm1099rPerRecipientPerFilerRow)
            Return rowviewForm1099rPerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1099rPerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1099rPerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1099rPerRecipientPerFilerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMPFEDID = MyBase.Columns("COMPFEDID")
            Me.columnFEDERALID = MyBase.Columns("FEDERALID")
            Me.columnP_NAME = MyBase.Columns("P_NAME")
            Me.columnP_NAME2 = MyBase.Columns("P_NAME2")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnP_ADDRLN1 = MyBase.Columns("P_ADDRLN1")
            Me.columnP_ADDRLN2 = MyBase.Columns("P_ADDRLN2")
            Me.columnFilerCity = MyBase.Columns("FilerCity")
            Me.columnFilerState = MyBase.Columns("FilerState")
            Me.columnFilerZip = MyBase.Columns("FilerZip")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnR_SSN = MyBase.Columns("R_SSN")
            Me.columnR_FNAME = MyBase.Columns("R_FNAME")
            Me.columnR_LNAME = MyBase.Columns("R_LNAME")
            Me.columnR_MNAME = MyBase.Columns("R_MNAME")
            Me.columnR_SUFFIX = MyBase.Columns("R_SUFFIX")
            Me.columnR_NAME2 = MyBase.Columns("R_NAME2")
            Me.columnPERSID = MyBase.Columns("PERSID")
            Me.columnRecAddress1 = MyBase.Columns("RecAddress1")
            Me.columnRecAddress2 = MyBase.Columns("RecAddress2")
            Me.columnRecCity = MyBase.Columns("RecCity")
            Me.columnRecState = MyBase.Columns("RecState")
            Me.columnRecZip = MyBase.Columns("RecZip")
            Me.columnFINISHED = MyBase.Columns("FINISHED")
            Me.columnID_CLIENT = MyBase.Columns("ID_CLIENT")
            Me.columnACCT_NO = MyBase.Columns("ACCT_NO")
            Me.columnIsVoid = MyBase.Columns("IsVoid")
            Me.columnIsCorrected = MyBase.Columns("IsCorrected")
            Me.columnFATCA = MyBase.Columns("FATCA")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnAmtGrossDistribution = MyBase.Columns("AmtGrossDistribution")
            Me.columnAmtTaxable = MyBase.Columns("AmtTaxable")
            Me.columnIsNotDetermined = MyBase.Columns("IsNotDetermined")
            Me.columnIsTotalDistribution = MyBase.Columns("IsTotalDistribution")
            Me.columnAmtCapitalGain = MyBase.Columns("AmtCapitalGain")
            Me.columnAmtFederalTax = MyBase.Columns("AmtFederalTax")
            Me.columnAmtInsurance = MyBase.Columns("AmtInsurance")
            Me.columnAmtSecurities = MyBase.Columns("AmtSecurities")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
            Me.columnIsIRASEPSIMPLE = MyBase.Columns("IsIRASEPSIMPLE")
            Me.columnAmtOther = MyBase.Columns("AmtOther")
            Me.columnPercentOther = MyBase.Columns("PercentOther")
            Me.columnYourPercentage = MyBase.Columns("YourPercentage")
            Me.columnAmtTotalContribution = MyBase.Columns("AmtTotalContribution")
            Me.columnAmtToIRR = MyBase.Columns("AmtToIRR")
            Me.columnFirstYearOfRoth = MyBase.Columns("FirstYearOfRoth")
            Me.columnStateTaxWithheld1 = MyBase.Columns("StateTaxWithheld1")
            Me.columnStateTaxWithheld2 = MyBase.Columns("StateTaxWithheld2")
            Me.columnState1 = MyBase.Columns("State1")
            Me.columnState2 = MyBase.Columns("State2")
            Me.columnStateIdNo1 = MyBase.Columns("StateIdNo1")
            Me.columnStateIdNo2 = MyBase.Columns("StateIdNo2")
            Me.columnStateDistribution1 = MyBase.Columns("StateDistribution1")
            Me.columnStateDistribution2 = MyBase.Columns("StateDistribution2")
            Me.columnLocalTaxWithheld1 = MyBase.Columns("LocalTaxWithheld1")
            Me.columnLocalTaxWithheld2 = MyBase.Columns("LocalTaxWithheld2")
            Me.columnLocal1 = MyBase.Columns("Local1")
            Me.columnLocal2 = MyBase.Columns("Local2")
            Me.columnLocalDistribution1 = MyBase.Columns("LocalDistribution1")
            Me.columnLocalDistribution2 = MyBase.Columns("LocalDistribution2")
        End Sub
        
    End Class
    
End Class
