Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm1099bPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1099bPerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_MNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_MNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_SUFFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_SUFFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ID_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CLIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FATCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATCA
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FORM8949CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM8949Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FORM8949CodeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM8949CodeDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PropertyDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProceedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProceeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WashSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWashSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrdinaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdinary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IrsReportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrsReported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoncoveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoncovered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossProceedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossProceeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetProceedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetProceeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LossNotAllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLossNotAllowed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrentClosedContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentClosedContract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriorOpenContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorOpenContract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrentOpenContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentOpenContract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AggregateProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAggregateProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CollectiblesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectibles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BarteringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBartering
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
        Public ReadOnly Property StateTax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateTax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTax2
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
        Public ReadOnly Property DateAcquiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateAcquired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateSoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QOFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQOF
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As viewForm1099bPerRecipientPerFilerRow
            Get
                Return CType(Me.Rows(index),viewForm1099bPerRecipientPerFilerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099bPerRecipientPerFilerRowChanging As viewForm1099bPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099bPerRecipientPerFilerRowChanged As viewForm1099bPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099bPerRecipientPerFilerRowDeleting As viewForm1099bPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm1099bPerRecipientPerFilerRowDeleted As viewForm1099bPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm1099bPerRecipientPerFilerRow(ByVal row As viewForm1099bPerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm1099bPerRecipientPerFilerRow( _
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
                    ByVal CUSIP As String,  _
                    ByVal FORM8949Code As String,  _
                    ByVal FORM8949CodeDescription As String,  _
                    ByVal PropertyDescription As String,  _
                    ByVal Proceeds As Decimal,  _
                    ByVal Costs As Decimal,  _
                    ByVal Market As Decimal,  _
                    ByVal WashSales As Decimal,  _
                    ByVal ShortTerm As Boolean,  _
                    ByVal LongTerm As Boolean,  _
                    ByVal Ordinary As Boolean,  _
                    ByVal IrsReported As Boolean,  _
                    ByVal FedTax As Decimal,  _
                    ByVal Noncovered As Boolean,  _
                    ByVal GrossProceeds As Boolean,  _
                    ByVal NetProceeds As Boolean,  _
                    ByVal LossNotAllowed As Boolean,  _
                    ByVal CurrentClosedContract As Decimal,  _
                    ByVal PriorOpenContract As Decimal,  _
                    ByVal CurrentOpenContract As Decimal,  _
                    ByVal AggregateProfit As Decimal,  _
                    ByVal Collectibles As Boolean,  _
                    ByVal Bartering As Decimal,  _
                    ByVal State1 As String,  _
                    ByVal State2 As String,  _
                    ByVal StateIdNo1 As String,  _
                    ByVal StateIdNo2 As String,  _
                    ByVal StateTax1 As Decimal,  _
                    ByVal StateTax2 As Decimal,  _
                    ByVal IsVoid As Boolean,  _
                    ByVal IsCorrected As Boolean,  _
                    ByVal DateAcquired As Object,  _
                    ByVal DateSold As Object,  _
                    ByVal QOF As Boolean) As viewForm1099bPerRecipientPerFilerRow
            Dim rowviewForm1099bPerRecipientPerFilerRow As viewForm1099bPerRecipientPerFilerRow = CType(Me.NewRow,viewForm1099bPerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, R_SSN, R_NAME2, R_FNAME, FINISHED, P_NAME2, Location, FEDERALID, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_LNAME, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, R_MNAME, R_SUFFIX, ID_CLIENT, ACCT_NO, FATCA, TIN_2, CUSIP, FORM8949Code, FORM8949CodeDescription, PropertyDescription, Proceeds, Costs, Market, WashSales, ShortTerm, LongTerm, Ordinary, IrsReported, FedTax, Noncovered, GrossProceeds, NetProceeds, LossNotAllowed, CurrentClosedContract, PriorOpenContract, CurrentOpenContract, AggregateProfit, Collectibles, Bartering, State1, State2, StateIdNo1, StateIdNo2, StateTax1, StateTax2, IsVoid, IsCorrected, DateAcquired, DateSold, QOF}
            rowviewForm1099bPerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm1099bPerRecipientPerFilerRow)
            Return rowviewForm1099bPerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm1099bPerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm1099bPerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm1099bPerRecipientPerFilerDataTable()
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
            Me.columnCUSIP = MyBase.Columns("CUSIP")
            Me.columnFORM8949Code = MyBase.Columns("FORM8949Code")
            Me.columnFORM8949CodeDescription = MyBase.Columns("FORM8949CodeDescription")
            Me.columnPropertyDescription = MyBase.Columns("PropertyDescription")
            Me.columnProceeds = MyBase.Columns("Proceeds")
            Me.columnCosts = MyBase.Columns("Costs")
            Me.columnMarket = MyBase.Columns("Market")
            Me.columnWashSales = MyBase.Columns("WashSales")
            Me.columnShortTerm = MyBase.Columns("ShortTerm")
            Me.columnLongTerm = MyBase.Columns("LongTerm")
            Me.columnOrdinary = MyBase.Columns("Ordinary")
            Me.columnIrsReported = MyBase.Columns("IrsReported")
            Me.columnFedTax = MyBase.Columns("FedTax")
            Me.columnNoncovered = MyBase.Columns("Noncovered")
            Me.columnGrossProceeds = MyBase.Columns("GrossProceeds")
            Me.columnNetProceeds = MyBase.Columns("NetProceeds")
            Me.columnLossNotAllowed = MyBase.Columns("LossNotAllowed")
            Me.columnCurrentClosedContract = MyBase.Columns("CurrentClosedContract")
            Me.columnPriorOpenContract = MyBase.Columns("PriorOpenContract")
            Me.columnCurrentOpenContract = MyBase.Columns("CurrentOpenContract")
            Me.columnAggregateProfit = MyBase.Columns("AggregateProfit")
            Me.columnCollectibles = MyBase.Columns("Collectibles")
            Me.columnBartering = MyBase.Columns("Bartering")
            Me.columnState1 = MyBase.Columns("State1")
            Me.columnState2 = MyBase.Columns("State2")
            Me.columnStateIdNo1 = MyBase.Columns("StateIdNo1")
            Me.columnStateIdNo2 = MyBase.Columns("StateIdNo2")
            Me.columnStateTax1 = MyBase.Columns("StateTax1")
            Me.columnStateTax2 = MyBase.Columns("StateTax2")
            Me.columnIsVoid = MyBase.Columns("IsVoid")
            Me.columnIsCorrected = MyBase.Columns("IsCorrected")
            Me.columnDateAcquired = MyBase.Columns("DateAcquired")
            Me.columnDateSold = MyBase.Columns("DateSold")
            Me.columnQOF = MyBase.Columns("QOF")
        End Sub
        
    End Class
    
End Class
