Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrsForm5498TotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrsForm5498TotalsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property P_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FINISHEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINISHED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property P_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FEDERALIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEDERALID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CountOfCOMPFEDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountOfCOMPFEDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IraContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIraContributions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RolloverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RothIraConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRothIraConversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RecharacterizedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecharacterized
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FairMarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFairMarket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LifeInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeInsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AmtSIMPLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtSIMPLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RothIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRothIRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AmtRMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtRMD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PostponedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostponed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RepaymentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepayments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AssetFairMarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetFairMarket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IrsForm5498TotalsRow
            Get
                Return CType(Me.Rows(index),IrsForm5498TotalsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event IrsForm5498TotalsRowChanging As IrsForm5498TotalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event IrsForm5498TotalsRowChanged As IrsForm5498TotalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event IrsForm5498TotalsRowDeleting As IrsForm5498TotalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event IrsForm5498TotalsRowDeleted As IrsForm5498TotalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddIrsForm5498TotalsRow(ByVal row As IrsForm5498TotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddIrsForm5498TotalsRow( _
                    ByVal P_NAME As String,  _
                    ByVal FINISHED As Boolean,  _
                    ByVal P_NAME2 As String,  _
                    ByVal Location As String,  _
                    ByVal FEDERALID As String,  _
                    ByVal CountOfCOMPFEDID As Object,  _
                    ByVal IraContributions As Object,  _
                    ByVal Rollover As Object,  _
                    ByVal RothIraConversion As Object,  _
                    ByVal Recharacterized As Object,  _
                    ByVal FairMarket As Object,  _
                    ByVal LifeInsurance As Object,  _
                    ByVal SEP As Object,  _
                    ByVal AmtSIMPLE As Object,  _
                    ByVal RothIRA As Object,  _
                    ByVal AmtRMD As Object,  _
                    ByVal Postponed As Object,  _
                    ByVal Repayments As Object,  _
                    ByVal AssetFairMarket As Object) As IrsForm5498TotalsRow
            Dim rowIrsForm5498TotalsRow As IrsForm5498TotalsRow = CType(Me.NewRow,IrsForm5498TotalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, FINISHED, P_NAME2, Location, FEDERALID, CountOfCOMPFEDID, IraContributions, Rollover, RothIraConversion, Recharacterized, FairMarket, LifeInsurance, SEP, AmtSIMPLE, RothIRA, AmtRMD, Postponed, Repayments, AssetFairMarket}
            rowIrsForm5498TotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIrsForm5498TotalsRow)
            Return rowIrsForm5498TotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IrsForm5498TotalsDataTable = CType(MyBase.Clone,IrsForm5498TotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IrsForm5498TotalsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnP_NAME = MyBase.Columns("P_NAME")
            Me.columnFINISHED = MyBase.Columns("FINISHED")
            Me.columnP_NAME2 = MyBase.Columns("P_NAME2")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnFEDERALID = MyBase.Columns("FEDERALID")
            Me.columnCountOfCOMPFEDID = MyBase.Columns("CountOfCOMPFEDID")
            Me.columnIraContributions = MyBase.Columns("IraContributions")
            Me.columnRollover = MyBase.Columns("Rollover")
            Me.columnRothIraConversion = MyBase.Columns("RothIraConversion")
            Me.columnRecharacterized = MyBase.Columns("Recharacterized")
            Me.columnFairMarket = MyBase.Columns("FairMarket")
            Me.columnLifeInsurance = MyBase.Columns("LifeInsurance")
            Me.columnSEP = MyBase.Columns("SEP")
            Me.columnAmtSIMPLE = MyBase.Columns("AmtSIMPLE")
            Me.columnRothIRA = MyBase.Columns("RothIRA")
            Me.columnAmtRMD = MyBase.Columns("AmtRMD")
            Me.columnPostponed = MyBase.Columns("Postponed")
            Me.columnRepayments = MyBase.Columns("Repayments")
            Me.columnAssetFairMarket = MyBase.Columns("AssetFairMarket")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnP_NAME = New Global.System.Data.DataColumn("P_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME)
            Me.columnFINISHED = New Global.System.Data.DataColumn("FINISHED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINISHED)
            Me.columnP_NAME2 = New Global.System.Data.DataColumn("P_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_NAME2)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnFEDERALID = New Global.System.Data.DataColumn("FEDERALID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDERALID)
            Me.columnCountOfCOMPFEDID = New Global.System.Data.DataColumn("CountOfCOMPFEDID", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountOfCOMPFEDID)
            Me.columnIraContributions = New Global.System.Data.DataColumn("IraContributions", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIraContributions)
            Me.columnRollover = New Global.System.Data.DataColumn("Rollover", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollover)
            Me.columnRothIraConversion = New Global.System.Data.DataColumn("RothIraConversion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRothIraConversion)
            Me.columnRecharacterized = New Global.System.Data.DataColumn("Recharacterized", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecharacterized)
            Me.columnFairMarket = New Global.System.Data.DataColumn("FairMarket", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFairMarket)
            Me.columnLifeInsurance = New Global.System.Data.DataColumn("LifeInsurance", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeInsurance)
            Me.columnSEP = New Global.System.Data.DataColumn("SEP", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEP)
            Me.columnAmtSIMPLE = New Global.System.Data.DataColumn("AmtSIMPLE", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtSIMPLE)
            Me.columnRothIRA = New Global.System.Data.DataColumn("RothIRA", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRothIRA)
            Me.columnAmtRMD = New Global.System.Data.DataColumn("AmtRMD", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtRMD)
            Me.columnPostponed = New Global.System.Data.DataColumn("Postponed", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostponed)
            Me.columnRepayments = New Global.System.Data.DataColumn("Repayments", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepayments)
            Me.columnAssetFairMarket = New Global.System.Data.DataColumn("AssetFairMarket", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetFairMarket)
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            Me.columnP_NAME.MaxLength = 50
            Me.columnFINISHED.AllowDBNull = false
            Me.columnP_NAME2.MaxLength = 50
            Me.columnLocation.MaxLength = 4
            Me.columnFEDERALID.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewIrsForm5498TotalsRow() As IrsForm5498TotalsRow
            Return CType(Me.NewRow,IrsForm5498TotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IrsForm5498TotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IrsForm5498TotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IrsForm5498TotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent IrsForm5498TotalsRowChanged(Me, New IrsForm5498TotalsRowChangeEvent(CType(e.Row,IrsForm5498TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IrsForm5498TotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent IrsForm5498TotalsRowChanging(Me, New IrsForm5498TotalsRowChangeEvent(CType(e.Row,IrsForm5498TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IrsForm5498TotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent IrsForm5498TotalsRowDeleted(Me, New IrsForm5498TotalsRowChangeEvent(CType(e.Row,IrsForm5498TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IrsForm5498TotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent IrsForm5498TotalsRowDeleting(Me, New IrsForm5498TotalsRowChangeEvent(CType(e.Row,IrsForm5498TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveIrsForm5498TotalsRow(ByVal row As IrsForm5498TotalsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
            attribute2.FixedValue = "IrsForm5498TotalsDataTable"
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
