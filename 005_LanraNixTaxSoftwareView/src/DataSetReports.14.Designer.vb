Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1098tPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1098tPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAcademicPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAcademicPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsHalfTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsHalfTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGraduateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGraduate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmtRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtRefund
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewForm1098tPerRecipientPerFilerRow
            Get
                Return CType(Me.Rows(index),viewForm1098tPerRecipientPerFilerRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1098tPerRecipientPerFilerRow(ByVal row As viewForm1098tPerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1098tPerRecipientPerFilerRow( _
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
                    ByVal IsValidSsn As Boolean,  _
                    ByVal ServiceProvider As String,  _
                    ByVal ACCT_NO As String,  _
                    ByVal Tuition As Decimal,  _
                    ByVal RelatedExpenses As Decimal,  _
                    ByVal Adjusted As Decimal,  _
                    ByVal Grants As Decimal,  _
                    ByVal AmtAdjustPriorYear As Decimal,  _
                    ByVal IsAcademicPeriod As Boolean,  _
                    ByVal IsHalfTime As Boolean,  _
                    ByVal IsGraduate As Boolean,  _
                    ByVal AmtRefund As Decimal,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsCorrected As Boolean) As viewForm1098tPerRecipientPerFilerRow
            Dim rowviewForm1098tPerRecipientPerFilerRow As viewForm1098tPerRecipientPerFilerRow = CType(Me.NewRow,viewForm1098tPerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, R_SSN, R_NAME2, R_FNAME, FINISHED, P_NAME2, Location, FEDERALID, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_LNAME, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, R_MNAME, R_SUFFIX, ID_CLIENT, IsValidSsn, ServiceProvider, ACCT_NO, Tuition, RelatedExpenses, Adjusted, Grants, AmtAdjustPriorYear, IsAcademicPeriod, IsHalfTime, IsGraduate, AmtRefund, IsVoid, IsCorrected}
            rowviewForm1098tPerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm1098tPerRecipientPerFilerRow)
            Return rowviewForm1098tPerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1098tPerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1098tPerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1098tPerRecipientPerFilerDataTable()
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
            Me.columnIsValidSsn = MyBase.Columns("IsValidSsn")
            Me.columnServiceProvider = MyBase.Columns("ServiceProvider")
            Me.columnACCT_NO = MyBase.Columns("ACCT_NO")
            Me.columnTuition = MyBase.Columns("Tuition")
            Me.columnRelatedExpenses = MyBase.Columns("RelatedExpenses")
            Me.columnAdjusted = MyBase.Columns("Adjusted")
            Me.columnGrants = MyBase.Columns("Grants")
            Me.columnAmtAdjustPriorYear = MyBase.Columns("AmtAdjustPriorYear")
            Me.columnIsAcademicPeriod = MyBase.Columns("IsAcademicPeriod")
            Me.columnIsHalfTime = MyBase.Columns("IsHalfTime")
            Me.columnIsGraduate = MyBase.Columns("IsGraduate")
            Me.columnAmtRefund = MyBase.Columns("AmtRefund")
            Me.columnIsVoid = MyBase.Columns("IsVoid")
            Me.columnIsCorrected = MyBase.Columns("IsCorrected")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMPFEDID = New Global.System.Data.DataColumn("COMPFEDID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPFEDID)
            Me.columnP_NAME = New Global.System.Data.DataColumn("P_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME)
            Me.columnR_SSN = New Global.System.Data.DataColumn("R_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_SSN)
            Me.columnR_NAME2 = New Global.System.Data.DataColumn("R_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_NAME2)
            Me.columnR_FNAME = New Global.System.Data.DataColumn("R_FNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_FNAME)
            Me.columnFINISHED = New Global.System.Data.DataColumn("FINISHED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINISHED)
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
            Me.columnR_LNAME = New Global.System.Data.DataColumn("R_LNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_LNAME)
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
            Me.columnR_MNAME = New Global.System.Data.DataColumn("R_MNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_MNAME)
            Me.columnR_SUFFIX = New Global.System.Data.DataColumn("R_SUFFIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_SUFFIX)
            Me.columnID_CLIENT = New Global.System.Data.DataColumn("ID_CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CLIENT)
            Me.columnIsValidSsn = New Global.System.Data.DataColumn("IsValidSsn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsValidSsn)
            Me.columnServiceProvider = New Global.System.Data.DataColumn("ServiceProvider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceProvider)
            Me.columnACCT_NO = New Global.System.Data.DataColumn("ACCT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_NO)
            Me.columnTuition = New Global.System.Data.DataColumn("Tuition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuition)
            Me.columnRelatedExpenses = New Global.System.Data.DataColumn("RelatedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedExpenses)
            Me.columnAdjusted = New Global.System.Data.DataColumn("Adjusted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjusted)
            Me.columnGrants = New Global.System.Data.DataColumn("Grants", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrants)
            Me.columnAmtAdjustPriorYear = New Global.System.Data.DataColumn("AmtAdjustPriorYear", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtAdjustPriorYear)
            Me.columnIsAcademicPeriod = New Global.System.Data.DataColumn("IsAcademicPeriod", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAcademicPeriod)
            Me.columnIsHalfTime = New Global.System.Data.DataColumn("IsHalfTime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsHalfTime)
            Me.columnIsGraduate = New Global.System.Data.DataColumn("IsGraduate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGraduate)
            Me.columnAmtRefund = New Global.System.Data.DataColumn("AmtRefund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtRefund)
            Me.columnIsVoid = New Global.System.Data.DataColumn("IsVoid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoid)
            Me.columnIsCorrected = New Global.System.Data.DataColumn("IsCorrected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCorrected)
            Me.columnCOMPFEDID.AutoIncrement = true
            Me.columnCOMPFEDID.AutoIncrementSeed = -1
            Me.columnCOMPFEDID.AutoIncrementStep = -1
            Me.columnCOMPFEDID.AllowDBNull = false
            Me.columnP_NAME.MaxLength = 50
            Me.columnR_SSN.MaxLength = 30
            Me.columnR_NAME2.MaxLength = 50
            Me.columnR_FNAME.MaxLength = 40
            Me.columnFINISHED.AllowDBNull = false
            Me.columnP_NAME2.MaxLength = 50
            Me.columnLocation.MaxLength = 4
            Me.columnFEDERALID.MaxLength = 30
            Me.columnP_ADDRLN1.MaxLength = 40
            Me.columnP_ADDRLN2.MaxLength = 40
            Me.columnFilerCity.MaxLength = 29
            Me.columnFilerState.MaxLength = 23
            Me.columnPhone.MaxLength = 15
            Me.columnR_LNAME.MaxLength = 40
            Me.columnPERSID.AutoIncrement = true
            Me.columnPERSID.AutoIncrementSeed = -1
            Me.columnPERSID.AutoIncrementStep = -1
            Me.columnPERSID.AllowDBNull = false
            Me.columnRecAddress1.MaxLength = 40
            Me.columnRecAddress2.MaxLength = 40
            Me.columnRecCity.MaxLength = 29
            Me.columnRecState.MaxLength = 23
            Me.columnR_MNAME.MaxLength = 30
            Me.columnR_SUFFIX.MaxLength = 3
            Me.columnID_CLIENT.AllowDBNull = false
            Me.columnID_CLIENT.MaxLength = 2
            Me.columnServiceProvider.MaxLength = 10
            Me.columnACCT_NO.MaxLength = 20
            Me.columnIsAcademicPeriod.AllowDBNull = false
            Me.columnIsHalfTime.AllowDBNull = false
            Me.columnIsGraduate.AllowDBNull = false
            Me.columnIsVoid.AllowDBNull = false
            Me.columnIsCorrected.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewviewForm1098tPerRecipientPerFilerRow() As viewForm1098tPerRecipientPerFilerRow
            Return CType(Me.NewRow,viewForm1098tPerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewForm1098tPerRecipientPerFilerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewForm1098tPerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewForm1098tPerRecipientPerFilerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewForm1098tPerRecipientPerFilerRowChanged(Me, New viewForm1098tPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1098tPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewForm1098tPerRecipientPerFilerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewForm1098tPerRecipientPerFilerRowChanging(Me, New viewForm1098tPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1098tPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewForm1098tPerRecipientPerFilerRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewForm1098tPerRecipientPerFilerRowDeleted(Me, New viewForm1098tPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1098tPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewForm1098tPerRecipientPerFilerRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewForm1098tPerRecipientPerFilerRowDeleting(Me, New viewForm1098tPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1098tPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveviewForm1098tPerRecipientPerFilerRow(ByVal row As viewForm1098tPerRecipientPerFilerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
