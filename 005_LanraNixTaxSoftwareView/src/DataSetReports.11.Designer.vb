Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class viewFormW2PerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewFormW2PerRecipientPerFilerRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewFormW2PerRecipientPerFilerRowDeleted As viewFormW2PerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewFormW2PerRecipientPerFilerRow(ByVal row As viewFormW2PerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewFormW2PerRecipientPerFilerRow( _
                    ByVal P_NAME As String,  _
                    ByVal P_NAME2 As String,  _
                    ByVal Location As String,  _
                    ByVal FEDERALID As String,  _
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
                    ByVal RecAddress1 As String,  _
                    ByVal RecAddress2 As String,  _
                    ByVal RecCity As String,  _
                    ByVal RecState As String,  _
                    ByVal RecZip As Object,  _
                    ByVal FINISHED As Boolean,  _
                    ByVal ID_CLIENT As String,  _
                    ByVal ACCT_NO As String,  _
                    ByVal Wages As Decimal,  _
                    ByVal FEDTX_WH As Decimal,  _
                    ByVal SS_WAGES As Decimal,  _
                    ByVal SSTX_WH As Decimal,  _
                    ByVal MED_WAGES As Decimal,  _
                    ByVal MEDTX_WH As Decimal,  _
                    ByVal SS_TIPS As Decimal,  _
                    ByVal ALLOC_TIPS As Decimal,  _
                    ByVal DEP_BENF As Decimal,  _
                    ByVal NON_PLAN As Decimal,  _
                    ByVal VerificationCode As String,  _
                    ByVal CodeA As String,  _
                    ByVal CodeB As String,  _
                    ByVal CodeC As String,  _
                    ByVal CodeD As String,  _
                    ByVal AmtA As Decimal,  _
                    ByVal AmtB As Decimal,  _
                    ByVal AmtC As Decimal,  _
                    ByVal AmtD As Decimal,  _
                    ByVal CodeAyear As String,  _
                    ByVal CodeBYear As String,  _
                    ByVal CodeCYear As String,  _
                    ByVal CodeDYear As String,  _
                    ByVal IsStatutoryEmployee As Boolean,  _
                    ByVal IsRetirementPlan As Boolean,  _
                    ByVal IsThirdPartySickPay As Boolean,  _
                    ByVal OtherLine1 As String,  _
                    ByVal OtherAmtLine1 As Decimal,  _
                    ByVal OtherLine2 As String,  _
                    ByVal OtherAmtLine2 As Decimal,  _
                    ByVal OtherLine3 As String,  _
                    ByVal OtherAmtLine3 As Decimal,  _
                    ByVal StateCode1 As String,  _
                    ByVal StateCode2 As String,  _
                    ByVal StateId1 As String,  _
                    ByVal StateId2 As String,  _
                    ByVal AmtStateWages1 As Decimal,  _
                    ByVal AmtStateWages2 As Decimal,  _
                    ByVal AmtStateIncome1 As Decimal,  _
                    ByVal AmtStateIncome2 As Decimal,  _
                    ByVal AmtLocalWages1 As Decimal,  _
                    ByVal AmtLocalWages2 As Decimal,  _
                    ByVal AmtLocalIncome1 As Decimal,  _
                    ByVal AmtLocalIncome2 As Decimal,  _
                    ByVal LocalityName1 As String,  _
                    ByVal LocalityName2 As String,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsStateFiling1 As Boolean,  _
                    ByVal IsStateFiling2 As Boolean) As viewFormW2PerRecipientPerFilerRow
            Dim rowviewFormW2PerRecipientPerFilerRow As viewFormW2PerRecipientPerFilerRow = CType(Me.NewRow,viewFormW2PerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, P_NAME2, Location, FEDERALID, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_SSN, R_FNAME, R_LNAME, R_MNAME, R_SUFFIX, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, FINISHED, ID_CLIENT, ACCT_NO, Wages, FEDTX_WH, SS_WAGES, SSTX_WH, MED_WAGES, MEDTX_WH, SS_TIPS, ALLOC_TIPS, DEP_BENF, NON_PLAN, VerificationCode, CodeA, CodeB, CodeC, CodeD, AmtA, AmtB, AmtC, AmtD, CodeAyear, CodeBYear, CodeCYear, CodeDYear, IsStatutoryEmployee, IsRetirementPlan, IsThirdPartySickPay, OtherLine1, OtherAmtLine1, OtherLine2, OtherAmtLine2, OtherLine3, OtherAmtLine3, StateCode1, StateCode2, StateId1, StateId2, AmtStateWages1, AmtStateWages2, AmtStateIncome1, AmtStateIncome2, AmtLocalWages1, AmtLocalWages2, AmtLocalIncome1, AmtLocalIncome2, LocalityName1, LocalityName2, IsVoid, IsStateFiling1, IsStateFiling2}
            rowviewFormW2PerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewFormW2PerRecipientPerFilerRow)
            Return rowviewFormW2PerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewFormW2PerRecipientPerFilerDataTable = CType(MyBase.Clone,viewFormW2PerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewFormW2PerRecipientPerFilerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMPFEDID = MyBase.Columns("COMPFEDID")
            Me.columnP_NAME = MyBase.Columns("P_NAME")
            Me.columnP_NAME2 = MyBase.Columns("P_NAME2")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnFEDERALID = MyBase.Columns("FEDERALID")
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
            Me.columnPERSID = MyBase.Columns("PERSID")
            Me.columnRecAddress1 = MyBase.Columns("RecAddress1")
            Me.columnRecAddress2 = MyBase.Columns("RecAddress2")
            Me.columnRecCity = MyBase.Columns("RecCity")
            Me.columnRecState = MyBase.Columns("RecState")
            Me.columnRecZip = MyBase.Columns("RecZip")
            Me.columnFINISHED = MyBase.Columns("FINISHED")
            Me.columnID_CLIENT = MyBase.Columns("ID_CLIENT")
            Me.columnACCT_NO = MyBase.Columns("ACCT_NO")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnFEDTX_WH = MyBase.Columns("FEDTX_WH")
            Me.columnSS_WAGES = MyBase.Columns("SS_WAGES")
            Me.columnSSTX_WH = MyBase.Columns("SSTX_WH")
            Me.columnMED_WAGES = MyBase.Columns("MED_WAGES")
            Me.columnMEDTX_WH = MyBase.Columns("MEDTX_WH")
            Me.columnSS_TIPS = MyBase.Columns("SS_TIPS")
            Me.columnALLOC_TIPS = MyBase.Columns("ALLOC_TIPS")
            Me.columnDEP_BENF = MyBase.Columns("DEP_BENF")
            Me.columnNON_PLAN = MyBase.Columns("NON_PLAN")
            Me.columnVerificationCode = MyBase.Columns("VerificationCode")
            Me.columnCodeA = MyBase.Columns("CodeA")
            Me.columnCodeB = MyBase.Columns("CodeB")
            Me.columnCodeC = MyBase.Columns("CodeC")
            Me.columnCodeD = MyBase.Columns("CodeD")
            Me.columnAmtA = MyBase.Columns("AmtA")
            Me.columnAmtB = MyBase.Columns("AmtB")
            Me.columnAmtC = MyBase.Columns("AmtC")
            Me.columnAmtD = MyBase.Columns("AmtD")
            Me.columnCodeAyear = MyBase.Columns("CodeAyear")
            Me.columnCodeBYear = MyBase.Columns("CodeBYear")
            Me.columnCodeCYear = MyBase.Columns("CodeCYear")
            Me.columnCodeDYear = MyBase.Columns("CodeDYear")
            Me.columnIsStatutoryEmployee = MyBase.Columns("IsStatutoryEmployee")
            Me.columnIsRetirementPlan = MyBase.Columns("IsRetirementPlan")
            Me.columnIsThirdPartySickPay = MyBase.Columns("IsThirdPartySickPay")
            Me.columnOtherLine1 = MyBase.Columns("OtherLine1")
            Me.columnOtherAmtLine1 = MyBase.Columns("OtherAmtLine1")
            Me.columnOtherLine2 = MyBase.Columns("OtherLine2")
            Me.columnOtherAmtLine2 = MyBase.Columns("OtherAmtLine2")
            Me.columnOtherLine3 = MyBase.Columns("OtherLine3")
            Me.columnOtherAmtLine3 = MyBase.Columns("OtherAmtLine3")
            Me.columnStateCode1 = MyBase.Columns("StateCode1")
            Me.columnStateCode2 = MyBase.Columns("StateCode2")
            Me.columnStateId1 = MyBase.Columns("StateId1")
            Me.columnStateId2 = MyBase.Columns("StateId2")
            Me.columnAmtStateWages1 = MyBase.Columns("AmtStateWages1")
            Me.columnAmtStateWages2 = MyBase.Columns("AmtStateWages2")
            Me.columnAmtStateIncome1 = MyBase.Columns("AmtStateIncome1")
            Me.columnAmtStateIncome2 = MyBase.Columns("AmtStateIncome2")
            Me.columnAmtLocalWages1 = MyBase.Columns("AmtLocalWages1")
            Me.columnAmtLocalWages2 = MyBase.Columns("AmtLocalWages2")
            Me.columnAmtLocalIncome1 = MyBase.Columns("AmtLocalIncome1")
            Me.columnAmtLocalIncome2 = MyBase.Columns("AmtLocalIncome2")
            Me.columnLocalityName1 = MyBase.Columns("LocalityName1")
            Me.columnLocalityName2 = MyBase.Columns("LocalityName2")
            Me.columnIsVoid = MyBase.Columns("IsVoid")
            Me.columnIsStateFiling1 = MyBase.Columns("IsStateFiling1")
            Me.columnIsStateFiling2 = MyBase.Columns("IsStateFiling2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMPFEDID = New Global.System.Data.DataColumn("COMPFEDID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPFEDID)
            Me.columnP_NAME = New Global.System.Data.DataColumn("P_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME)
            Me.columnP_NAME2 = New Global.System.Data.DataColumn("P_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME2)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnFEDERALID = New Global.System.Data.DataColumn("FEDERALID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDERALID)
            Me.columnP_ADDRLN1 = New Global.System.Data.DataColumn("P_ADDRLN1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ADDRLN1)
            Me.columnP_ADDRLN2 = New Global.System.Data.DataColumn("P_ADDRLN2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_ADDRLN2)
            Me.columnFilerCity = New Global.System.Data.DataColumn("FilerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilerCity)
            Me.columnFilerState = New Global.System.Data.DataColumn("FilerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilerState)
            Me.columnFilerZip = New Global.System.Data.DataColumn("FilerZip", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilerZip)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnR_SSN = New Global.System.Data.DataColumn("R_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_SSN)
            Me.columnR_FNAME = New Global.System.Data.DataColumn("R_FNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_FNAME)
            Me.columnR_LNAME = New Global.System.Data.DataColumn("R_LNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_LNAME)
            Me.columnR_MNAME = New Global.System.Data.DataColumn("R_MNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_MNAME)
            Me.columnR_SUFFIX = New Global.System.Data.DataColumn("R_SUFFIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_SUFFIX)
            Me.columnPERSID = New Global.System.Data.DataColumn("PERSID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSID)
            Me.columnRecAddress1 = New Global.System.Data.DataColumn("RecAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecAddress1)
            Me.columnRecAddress2 = New Global.System.Data.DataColumn("RecAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecAddress2)
            Me.columnRecCity = New Global.System.Data.DataColumn("RecCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCity)
            Me.columnRecState = New Global.System.Data.DataColumn("RecState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecState)
            Me.columnRecZip = New Global.System.Data.DataColumn("RecZip", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecZip)
            Me.columnFINISHED = New Global.System.Data.DataColumn("FINISHED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINISHED)
            Me.columnID_CLIENT = New Global.System.Data.DataColumn("ID_CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CLIENT)
            Me.columnACCT_NO = New Global.System.Data.DataColumn("ACCT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_NO)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnFEDTX_WH = New Global.System.Data.DataColumn("FEDTX_WH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDTX_WH)
            Me.columnSS_WAGES = New Global.System.Data.DataColumn("SS_WAGES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_WAGES)
            Me.columnSSTX_WH = New Global.System.Data.DataColumn("SSTX_WH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTX_WH)
            Me.columnMED_WAGES = New Global.System.Data.DataColumn("MED_WAGES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMED_WAGES)
            Me.columnMEDTX_WH = New Global.System.Data.DataColumn("MEDTX_WH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDTX_WH)
            Me.columnSS_TIPS = New Global.System.Data.DataColumn("SS_TIPS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS_TIPS)
            Me.columnALLOC_TIPS = New Global.System.Data.DataColumn("ALLOC_TIPS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLOC_TIPS)
            Me.columnDEP_BENF = New Global.System.Data.DataColumn("DEP_BENF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_BENF)
            Me.columnNON_PLAN = New Global.System.Data.DataColumn("NON_PLAN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNON_PLAN)
            Me.columnVerificationCode = New Global.System.Data.DataColumn("VerificationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerificationCode)
            Me.columnCodeA = New Global.System.Data.DataColumn("CodeA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeA)
            Me.columnCodeB = New Global.System.Data.DataColumn("CodeB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeB)
            Me.columnCodeC = New Global.System.Data.DataColumn("CodeC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeC)
            Me.columnCodeD = New Global.System.Data.DataColumn("CodeD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeD)
            Me.columnAmtA = New Global.System.Data.DataColumn("AmtA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtA)
            Me.columnAmtB = New Global.System.Data.DataColumn("AmtB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtB)
            Me.columnAmtC = New Global.System.Data.DataColumn("AmtC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtC)
            Me.columnAmtD = New Global.System.Data.DataColumn("AmtD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtD)
            Me.columnCodeAyear = New Global.System.Data.DataColumn("CodeAyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeAyear)
            Me.columnCodeBYear = New Global.System.Data.DataColumn("CodeBYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeBYear)
            Me.columnCodeCYear = New Global.System.Data.DataColumn("CodeCYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeCYear)
            Me.columnCodeDYear = New Global.System.Data.DataColumn("CodeDYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeDYear)
            Me.columnIsStatutoryEmployee = New Global.System.Data.DataColumn("IsStatutoryEmployee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStatutoryEmployee)
            Me.columnIsRetirementPlan = New Global.System.Data.DataColumn("IsRetirementPlan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRetirementPlan)
            Me.columnIsThirdPartySickPay = New Global.System.Data.DataColumn("IsThirdPartySickPay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsThirdPartySickPay)
            Me.columnOtherLine1 = New Global.System.Data.DataColumn("OtherLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherLine1)
            Me.columnOtherAmtLine1 = New Global.System.Data.DataColumn("OtherAmtLine1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAmtLine1)
            Me.columnOtherLine2 = New Global.System.Data.DataColumn("OtherLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherLine2)
            Me.columnOtherAmtLine2 = New Global.System.Data.DataColumn("OtherAmtLine2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAmtLine2)
            Me.columnOtherLine3 = New Global.System.Data.DataColumn("OtherLine3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherLine3)
            Me.columnOtherAmtLine3 = New Global.System.Data.DataColumn("OtherAmtLine3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAmtLine3)
            Me.columnStateCode1 = New Global.System.Data.DataColumn("StateCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateCode1)
            Me.columnStateCode2 = New Global.System.Data.DataColumn("StateCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateCode2)
            Me.columnStateId1 = New Global.System.Data.DataColumn("StateId1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateId1)
            Me.columnStateId2 = New Global.System.Data.DataColumn("StateId2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateId2)
            Me.columnAmtStateWages1 = New Global.System.Data.DataColumn("AmtStateWages1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtStateWages1)
            Me.columnAmtStateWages2 = New Global.System.Data.DataColumn("AmtStateWages2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtStateWages2)
            Me.columnAmtStateIncome1 = New Global.System.Data.DataColumn("AmtStateIncome1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtStateIncome1)
            Me.columnAmtStateIncome2 = New Global.System.Data.DataColumn("AmtStateIncome2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtStateIncome2)
            Me.columnAmtLocalWages1 = New Global.System.Data.DataColumn("AmtLocalWages1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtLocalWages1)
            Me.columnAmtLocalWages2 = New Global.System.Data.DataColumn("AmtLocalWages2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtLocalWages2)
            Me.columnAmtLocalIncome1 = New Global.System.Data.DataColumn("AmtLocalIncome1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtLocalIncome1)
            Me.columnAmtLocalIncome2 = New Global.System.Data.DataColumn("AmtLocalIncome2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtLocalIncome2)
            Me.columnLocalityName1 = New Global.System.Data.DataColumn("LocalityName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalityName1)
            Me.columnLocalityName2 = New Global.System.Data.DataColumn("LocalityName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalityName2)
            Me.columnIsVoid = New Global.System.Data.DataColumn("IsVoid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoid)
            Me.columnIsStateFiling1 = New Global.System.Data.DataColumn("IsStateFiling1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStateFiling1)
            Me.columnIsStateFiling2 = New Global.System.Data.DataColumn("IsStateFiling2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStateFiling2)
            Me.columnCOMPFEDID.AutoIncrement = true
            Me.columnCOMPFEDID.AutoIncrementSeed = -1
            Me.columnCOMPFEDID.AutoIncrementStep = -1
            Me.columnCOMPFEDID.AllowDBNull = false
            Me.columnP_NAME.MaxLength = 50
            Me.columnP_NAME2.MaxLength = 50
            Me.columnLocation.MaxLength = 4
            Me.columnFEDERALID.MaxLength = 30
            Me.columnP_ADDRLN1.MaxLength = 40
            Me.columnP_ADDRLN2.MaxLength = 40
            Me.columnFilerCity.MaxLength = 29
            Me.columnFilerState.MaxLength = 23
            Me.columnPhone.MaxLength = 15
            Me.columnR_SSN.MaxLength = 30
            Me.columnR_FNAME.MaxLength = 40
            Me.columnR_LNAME.MaxLength = 40
            Me.columnR_MNAME.MaxLength = 30
            Me.columnR_SUFFIX.MaxLength = 3
            Me.columnPERSID.AutoIncrement = true
            Me.columnPERSID.AutoIncrementSeed = -1
            Me.columnPERSID.AutoIncrementStep = -1
            Me.columnPERSID.AllowDBNull = false
            Me.columnRecAddress1.MaxLength = 40
            Me.columnRecAddress2.MaxLength = 40
            Me.columnRecCity.MaxLength = 29
            Me.columnRecState.MaxLength = 23
            Me.columnFINISHED.AllowDBNull = false
            Me.columnID_CLIENT.AllowDBNull = false
            Me.columnID_CLIENT.MaxLength = 2
            Me.columnACCT_NO.MaxLength = 20
            Me.columnVerificationCode.MaxLength = 19
            Me.columnCodeA.MaxLength = 2
            Me.columnCodeB.MaxLength = 2
            Me.columnCodeC.MaxLength = 2
            Me.columnCodeD.MaxLength = 2
            Me.columnCodeAyear.MaxLength = 2
            Me.columnCodeBYear.MaxLength = 2
            Me.columnCodeCYear.MaxLength = 2
            Me.columnCodeDYear.MaxLength = 2
            Me.columnIsStatutoryEmployee.AllowDBNull = false
            Me.columnIsRetirementPlan.AllowDBNull = false
            Me.columnIsThirdPartySickPay.AllowDBNull = false
            Me.columnOtherLine1.MaxLength = 25
            Me.columnOtherLine2.MaxLength = 25
            Me.columnOtherLine3.MaxLength = 25
            Me.columnStateCode1.MaxLength = 10
            Me.columnStateCode2.MaxLength = 10
            Me.columnStateId1.MaxLength = 20
            Me.columnStateId2.MaxLength = 20
            Me.columnLocalityName1.MaxLength = 7
            Me.columnLocalityName2.MaxLength = 7
            Me.columnIsVoid.AllowDBNull = false
            Me.columnIsStateFiling1.AllowDBNull = false
            Me.columnIsStateFiling2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewviewFormW2PerRecipientPerFilerRow() As viewFormW2PerRecipientPerFilerRow
            Return CType(Me.NewRow,viewFormW2PerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewFormW2PerRecipientPerFilerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewFormW2PerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewFormW2PerRecipientPerFilerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewFormW2PerRecipientPerFilerRowChanged(Me, New viewFormW2PerRecipientPerFilerRowChangeEvent(CType(e.Row,viewFormW2PerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewFormW2PerRecipientPerFilerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewFormW2PerRecipientPerFilerRowChanging(Me, New viewFormW2PerRecipientPerFilerRowChangeEvent(CType(e.Row,viewFormW2PerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
