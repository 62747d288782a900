Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099NecRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1099NecRecipientPerFilerRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099NecRecipientPerFilerRowDeleting As viewForm1099NecRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099NecRecipientPerFilerRowDeleted As viewForm1099NecRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1099NecRecipientPerFilerRow(ByVal row As viewForm1099NecRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1099NecRecipientPerFilerRow( _
                    ByVal P_NAME As String,  _
                    ByVal R_SSN As String,  _
                    ByVal MaskedTin As String,  _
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
                    ByVal FEDTX_WH As Decimal,  _
                    ByVal STATETX1 As Decimal,  _
                    ByVal STATETX2 As Decimal,  _
                    ByVal P_STATE1 As String,  _
                    ByVal P_STATE2 As String,  _
                    ByVal P_STATEID1 As String,  _
                    ByVal P_STATEID2 As String,  _
                    ByVal STATEINC1 As Decimal,  _
                    ByVal STATEINC2 As Decimal,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsCorrected As Boolean,  _
                    ByVal Non_Emp As Decimal,  _
                    ByVal IsStateFiling1 As Boolean,  _
                    ByVal IsStateFiling2 As Boolean,  _
                    ByVal DIR_SALES As Boolean) As viewForm1099NecRecipientPerFilerRow
            Dim rowviewForm1099NecRecipientPerFilerRow As viewForm1099NecRecipientPerFilerRow = CType(Me.NewRow,viewForm1099NecRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, R_SSN, MaskedTin, R_NAME2, R_FNAME, FINISHED, P_NAME2, Location, FEDERALID, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_LNAME, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, R_MNAME, R_SUFFIX, ID_CLIENT, ACCT_NO, FATCA, TIN_2, FEDTX_WH, STATETX1, STATETX2, P_STATE1, P_STATE2, P_STATEID1, P_STATEID2, STATEINC1, STATEINC2, IsVoid, IsCorrected, Non_Emp, IsStateFiling1, IsStateFiling2, DIR_SALES}
            rowviewForm1099NecRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm1099NecRecipientPerFilerRow)
            Return rowviewForm1099NecRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1099NecRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1099NecRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1099NecRecipientPerFilerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMPFEDID = MyBase.Columns("COMPFEDID")
            Me.columnP_NAME = MyBase.Columns("P_NAME")
            Me.columnR_SSN = MyBase.Columns("R_SSN")
            Me.columnMaskedTin = MyBase.Columns("MaskedTin")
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
            Me.columnFEDTX_WH = MyBase.Columns("FEDTX_WH")
            Me.columnSTATETX1 = MyBase.Columns("STATETX1")
            Me.columnSTATETX2 = MyBase.Columns("STATETX2")
            Me.columnP_STATE1 = MyBase.Columns("P_STATE1")
            Me.columnP_STATE2 = MyBase.Columns("P_STATE2")
            Me.columnP_STATEID1 = MyBase.Columns("P_STATEID1")
            Me.columnP_STATEID2 = MyBase.Columns("P_STATEID2")
            Me.columnSTATEINC1 = MyBase.Columns("STATEINC1")
            Me.columnSTATEINC2 = MyBase.Columns("STATEINC2")
            Me.columnIsVoid = MyBase.Columns("IsVoid")
            Me.columnIsCorrected = MyBase.Columns("IsCorrected")
            Me.columnNon_Emp = MyBase.Columns("Non_Emp")
            Me.columnIsStateFiling1 = MyBase.Columns("IsStateFiling1")
            Me.columnIsStateFiling2 = MyBase.Columns("IsStateFiling2")
            Me.columnDIR_SALES = MyBase.Columns("DIR_SALES")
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
            Me.columnMaskedTin = New Global.System.Data.DataColumn("MaskedTin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaskedTin)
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
            Me.columnACCT_NO = New Global.System.Data.DataColumn("ACCT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_NO)
            Me.columnFATCA = New Global.System.Data.DataColumn("FATCA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATCA)
            Me.columnTIN_2 = New Global.System.Data.DataColumn("TIN_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN_2)
            Me.columnFEDTX_WH = New Global.System.Data.DataColumn("FEDTX_WH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDTX_WH)
            Me.columnSTATETX1 = New Global.System.Data.DataColumn("STATETX1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATETX1)
            Me.columnSTATETX2 = New Global.System.Data.DataColumn("STATETX2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATETX2)
            Me.columnP_STATE1 = New Global.System.Data.DataColumn("P_STATE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STATE1)
            Me.columnP_STATE2 = New Global.System.Data.DataColumn("P_STATE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STATE2)
            Me.columnP_STATEID1 = New Global.System.Data.DataColumn("P_STATEID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STATEID1)
            Me.columnP_STATEID2 = New Global.System.Data.DataColumn("P_STATEID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STATEID2)
            Me.columnSTATEINC1 = New Global.System.Data.DataColumn("STATEINC1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATEINC1)
            Me.columnSTATEINC2 = New Global.System.Data.DataColumn("STATEINC2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATEINC2)
            Me.columnIsVoid = New Global.System.Data.DataColumn("IsVoid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoid)
            Me.columnIsCorrected = New Global.System.Data.DataColumn("IsCorrected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCorrected)
            Me.columnNon_Emp = New Global.System.Data.DataColumn("Non_Emp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNon_Emp)
            Me.columnIsStateFiling1 = New Global.System.Data.DataColumn("IsStateFiling1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStateFiling1)
            Me.columnIsStateFiling2 = New Global.System.Data.DataColumn("IsStateFiling2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStateFiling2)
            Me.columnDIR_SALES = New Global.System.Data.DataColumn("DIR_SALES", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIR_SALES)
            Me.columnCOMPFEDID.AutoIncrement = true
            Me.columnCOMPFEDID.AutoIncrementSeed = -1
            Me.columnCOMPFEDID.AutoIncrementStep = -1
            Me.columnCOMPFEDID.AllowDBNull = false
            Me.columnP_NAME.MaxLength = 50
            Me.columnR_SSN.MaxLength = 30
            Me.columnMaskedTin.MaxLength = 30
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
            Me.columnACCT_NO.MaxLength = 20
            Me.columnFATCA.AllowDBNull = false
            Me.columnTIN_2.AllowDBNull = false
            Me.columnP_STATE1.MaxLength = 2
            Me.columnP_STATE2.MaxLength = 2
            Me.columnP_STATEID1.MaxLength = 15
            Me.columnP_STATEID2.MaxLength = 15
            Me.columnIsVoid.AllowDBNull = false
            Me.columnIsCorrected.AllowDBNull = false
            Me.columnIsStateFiling1.AllowDBNull = false
            Me.columnIsStateFiling2.AllowDBNull = false
            Me.columnDIR_SALES.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewviewForm1099NecRecipientPerFilerRow() As viewForm1099NecRecipientPerFilerRow
            Return CType(Me.NewRow,viewForm1099NecRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewForm1099NecRecipientPerFilerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewForm1099NecRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewForm1099NecRecipientPerFilerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewForm1099NecRecipientPerFilerRowChanged(Me, New viewForm1099NecRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099NecRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewForm1099NecRecipientPerFilerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewForm1099NecRecipientPerFilerRowChanging(Me, New viewForm1099NecRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099NecRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewForm1099NecRecipientPerFilerRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewForm1099NecRecipientPerFilerRowDeleted(Me, New viewForm1099NecRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099NecRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewForm1099NecRecipientPerFilerRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewForm1099NecRecipientPerFilerRowDeleting(Me, New viewForm1099NecRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099NecRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveviewForm1099NecRecipientPerFilerRow(ByVal row As viewForm1099NecRecipientPerFilerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetReports = New DataSetReports()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viewForm1099NecRecipientPerFilerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
