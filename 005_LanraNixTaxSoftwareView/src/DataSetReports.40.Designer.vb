Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099gPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1099gPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgricultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgriculture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsTradeIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTradeIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketGain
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
        Public ReadOnly Property TIN_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIN_2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewForm1099gPerRecipientPerFilerRow
            Get
                Return CType(Me.Rows(index),viewForm1099gPerRecipientPerFilerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099gPerRecipientPerFilerRowChanging As viewForm1099gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099gPerRecipientPerFilerRowChanged As viewForm1099gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099gPerRecipientPerFilerRowDeleting As viewForm1099gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099gPerRecipientPerFilerRowDeleted As viewForm1099gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1099gPerRecipientPerFilerRow(ByVal row As viewForm1099gPerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1099gPerRecipientPerFilerRow( _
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
                    ByVal StateTaxWithheld1 As Decimal,  _
                    ByVal StateTaxWithheld2 As Decimal,  _
                    ByVal State1 As String,  _
                    ByVal State2 As String,  _
                    ByVal Unemployment As Decimal,  _
                    ByVal StateRefunds As Decimal,  _
                    ByVal Box2TaxYear As Integer,  _
                    ByVal FederalTax As Decimal,  _
                    ByVal RTAA As Decimal,  _
                    ByVal Grants As Decimal,  _
                    ByVal Agriculture As Decimal,  _
                    ByVal IsTradeIncome As Boolean,  _
                    ByVal MarketGain As Decimal,  _
                    ByVal StateIDNo1 As String,  _
                    ByVal StateIDNo2 As String,  _
                    ByVal TIN_2 As Boolean) As viewForm1099gPerRecipientPerFilerRow
            Dim rowviewForm1099gPerRecipientPerFilerRow As viewForm1099gPerRecipientPerFilerRow = CType(Me.NewRow,viewForm1099gPerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FEDERALID, P_NAME, P_NAME2, Location, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_SSN, R_FNAME, R_LNAME, R_MNAME, R_SUFFIX, R_NAME2, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, FINISHED, ID_CLIENT, ACCT_NO, IsVoid, IsCorrected, StateTaxWithheld1, StateTaxWithheld2, State1, State2, Unemployment, StateRefunds, Box2TaxYear, FederalTax, RTAA, Grants, Agriculture, IsTradeIncome, MarketGain, StateIDNo1, StateIDNo2, TIN_2}
            rowviewForm1099gPerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm1099gPerRecipientPerFilerRow)
            Return rowviewForm1099gPerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1099gPerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1099gPerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1099gPerRecipientPerFilerDataTable()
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
            Me.columnStateTaxWithheld1 = MyBase.Columns("StateTaxWithheld1")
            Me.columnStateTaxWithheld2 = MyBase.Columns("StateTaxWithheld2")
            Me.columnState1 = MyBase.Columns("State1")
            Me.columnState2 = MyBase.Columns("State2")
            Me.columnUnemployment = MyBase.Columns("Unemployment")
            Me.columnStateRefunds = MyBase.Columns("StateRefunds")
            Me.columnBox2TaxYear = MyBase.Columns("Box2TaxYear")
            Me.columnFederalTax = MyBase.Columns("FederalTax")
            Me.columnRTAA = MyBase.Columns("RTAA")
            Me.columnGrants = MyBase.Columns("Grants")
            Me.columnAgriculture = MyBase.Columns("Agriculture")
            Me.columnIsTradeIncome = MyBase.Columns("IsTradeIncome")
            Me.columnMarketGain = MyBase.Columns("MarketGain")
            Me.columnStateIDNo1 = MyBase.Columns("StateIDNo1")
            Me.columnStateIDNo2 = MyBase.Columns("StateIDNo2")
            Me.columnTIN_2 = MyBase.Columns("TIN_2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMPFEDID = New Global.System.Data.DataColumn("COMPFEDID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPFEDID)
            Me.columnFEDERALID = New Global.System.Data.DataColumn("FEDERALID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDERALID)
            Me.columnP_NAME = New Global.System.Data.DataColumn("P_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME)
            Me.columnP_NAME2 = New Global.System.Data.DataColumn("P_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME2)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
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
            Me.columnR_NAME2 = New Global.System.Data.DataColumn("R_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_NAME2)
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
            Me.columnIsVoid = New Global.System.Data.DataColumn("IsVoid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoid)
            Me.columnIsCorrected = New Global.System.Data.DataColumn("IsCorrected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCorrected)
            Me.columnStateTaxWithheld1 = New Global.System.Data.DataColumn("StateTaxWithheld1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTaxWithheld1)
            Me.columnStateTaxWithheld2 = New Global.System.Data.DataColumn("StateTaxWithheld2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTaxWithheld2)
            Me.columnState1 = New Global.System.Data.DataColumn("State1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState1)
            Me.columnState2 = New Global.System.Data.DataColumn("State2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState2)
            Me.columnUnemployment = New Global.System.Data.DataColumn("Unemployment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnemployment)
            Me.columnStateRefunds = New Global.System.Data.DataColumn("StateRefunds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateRefunds)
            Me.columnBox2TaxYear = New Global.System.Data.DataColumn("Box2TaxYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox2TaxYear)
            Me.columnFederalTax = New Global.System.Data.DataColumn("FederalTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalTax)
            Me.columnRTAA = New Global.System.Data.DataColumn("RTAA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTAA)
            Me.columnGrants = New Global.System.Data.DataColumn("Grants", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrants)
            Me.columnAgriculture = New Global.System.Data.DataColumn("Agriculture", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgriculture)
            Me.columnIsTradeIncome = New Global.System.Data.DataColumn("IsTradeIncome", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTradeIncome)
            Me.columnMarketGain = New Global.System.Data.DataColumn("MarketGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketGain)
            Me.columnStateIDNo1 = New Global.System.Data.DataColumn("StateIDNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateIDNo1)
            Me.columnStateIDNo2 = New Global.System.Data.DataColumn("StateIDNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateIDNo2)
            Me.columnTIN_2 = New Global.System.Data.DataColumn("TIN_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN_2)
            Me.columnCOMPFEDID.AutoIncrement = true
            Me.columnCOMPFEDID.AutoIncrementSeed = -1
            Me.columnCOMPFEDID.AutoIncrementStep = -1
            Me.columnCOMPFEDID.AllowDBNull = false
            Me.columnFEDERALID.MaxLength = 30
            Me.columnP_NAME.MaxLength = 50
            Me.columnP_NAME2.MaxLength = 50
            Me.columnLocation.MaxLength = 4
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
            Me.columnR_NAME2.MaxLength = 50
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
            Me.columnIsVoid.AllowDBNull = false
            Me.columnIsCorrected.AllowDBNull = false
            Me.columnState1.MaxLength = 2
            Me.columnState2.MaxLength = 2
            Me.columnIsTradeIncome.AllowDBNull = false
            Me.columnStateIDNo1.MaxLength = 15
            Me.columnStateIDNo2.MaxLength = 15
            Me.columnTIN_2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewviewForm1099gPerRecipientPerFilerRow() As viewForm1099gPerRecipientPerFilerRow
            Return CType(Me.NewRow,viewForm1099gPerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewForm1099gPerRecipientPerFilerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewForm1099gPerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewForm1099gPerRecipientPerFilerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewForm1099gPerRecipientPerFilerRowChanged(Me, New viewForm1099gPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099gPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewForm1099gPerRecipientPerFilerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewForm1099gPerRecipientPerFilerRowChanging(Me, New viewForm1099gPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099gPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewForm1099gPerRecipientPerFilerRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewForm1099gPerRecipientPerFilerRowDeleted(Me, New viewForm1099gPerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm1099gPerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
