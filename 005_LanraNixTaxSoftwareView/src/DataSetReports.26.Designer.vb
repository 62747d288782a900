Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrsForm1099DivTotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrsForm1099DivTotalsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountOfCOMPFEDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountOfCOMPFEDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Section199AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSection199A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec897OrdinaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec897Ordinary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sec897CapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec897Capital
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IrsForm1099DivTotalsRow
            Get
                Return CType(Me.Rows(index),IrsForm1099DivTotalsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddIrsForm1099DivTotalsRow(ByVal row As IrsForm1099DivTotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddIrsForm1099DivTotalsRow(ByVal P_NAME As String, ByVal FINISHED As Boolean, ByVal P_NAME2 As String, ByVal Location As String, ByVal FEDERALID As String, ByVal TotalDividend As Object, ByVal QualifiedDividend As Object, ByVal TotalCapital As Object, ByVal Sec1250Gain As Object, ByVal Sec1202Gain As Object, ByVal Collectibles As Object, ByVal NonDividend As Object, ByVal FederalTax As Object, ByVal Expenses As Object, ByVal ForeignTax As Object, ByVal Cash As Object, ByVal NonCash As Object, ByVal ExemptInterest As Object, ByVal BondInterest As Object, ByVal StateTax1 As Object, ByVal StateTax2 As Object, ByVal CountOfCOMPFEDID As Object, ByVal Section199A As Object, ByVal Sec897Ordinary As Object, ByVal Sec897Capital As Object) As IrsForm1099DivTotalsRow
            Dim rowIrsForm1099DivTotalsRow As IrsForm1099DivTotalsRow = CType(Me.NewRow,IrsForm1099DivTotalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, FINISHED, P_NAME2, Location, FEDERALID, TotalDividend, QualifiedDividend, TotalCapital, Sec1250Gain, Sec1202Gain, Collectibles, NonDividend, FederalTax, Expenses, ForeignTax, Cash, NonCash, ExemptInterest, BondInterest, StateTax1, StateTax2, CountOfCOMPFEDID, Section199A, Sec897Ordinary, Sec897Capital}
            rowIrsForm1099DivTotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIrsForm1099DivTotalsRow)
            Return rowIrsForm1099DivTotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IrsForm1099DivTotalsDataTable = CType(MyBase.Clone,IrsForm1099DivTotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IrsForm1099DivTotalsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnP_NAME = MyBase.Columns("P_NAME")
            Me.columnFINISHED = MyBase.Columns("FINISHED")
            Me.columnP_NAME2 = MyBase.Columns("P_NAME2")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnFEDERALID = MyBase.Columns("FEDERALID")
            Me.columnTotalDividend = MyBase.Columns("TotalDividend")
            Me.columnQualifiedDividend = MyBase.Columns("QualifiedDividend")
            Me.columnTotalCapital = MyBase.Columns("TotalCapital")
            Me.columnSec1250Gain = MyBase.Columns("Sec1250Gain")
            Me.columnSec1202Gain = MyBase.Columns("Sec1202Gain")
            Me.columnCollectibles = MyBase.Columns("Collectibles")
            Me.columnNonDividend = MyBase.Columns("NonDividend")
            Me.columnFederalTax = MyBase.Columns("FederalTax")
            Me.columnExpenses = MyBase.Columns("Expenses")
            Me.columnForeignTax = MyBase.Columns("ForeignTax")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnNonCash = MyBase.Columns("NonCash")
            Me.columnExemptInterest = MyBase.Columns("ExemptInterest")
            Me.columnBondInterest = MyBase.Columns("BondInterest")
            Me.columnStateTax1 = MyBase.Columns("StateTax1")
            Me.columnStateTax2 = MyBase.Columns("StateTax2")
            Me.columnCountOfCOMPFEDID = MyBase.Columns("CountOfCOMPFEDID")
            Me.columnSection199A = MyBase.Columns("Section199A")
            Me.columnSec897Ordinary = MyBase.Columns("Sec897Ordinary")
            Me.columnSec897Capital = MyBase.Columns("Sec897Capital")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Me.columnTotalDividend = New Global.System.Data.DataColumn("TotalDividend", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDividend)
            Me.columnQualifiedDividend = New Global.System.Data.DataColumn("QualifiedDividend", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualifiedDividend)
            Me.columnTotalCapital = New Global.System.Data.DataColumn("TotalCapital", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCapital)
            Me.columnSec1250Gain = New Global.System.Data.DataColumn("Sec1250Gain", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec1250Gain)
            Me.columnSec1202Gain = New Global.System.Data.DataColumn("Sec1202Gain", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec1202Gain)
            Me.columnCollectibles = New Global.System.Data.DataColumn("Collectibles", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectibles)
            Me.columnNonDividend = New Global.System.Data.DataColumn("NonDividend", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonDividend)
            Me.columnFederalTax = New Global.System.Data.DataColumn("FederalTax", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalTax)
            Me.columnExpenses = New Global.System.Data.DataColumn("Expenses", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenses)
            Me.columnForeignTax = New Global.System.Data.DataColumn("ForeignTax", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTax)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnNonCash = New Global.System.Data.DataColumn("NonCash", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonCash)
            Me.columnExemptInterest = New Global.System.Data.DataColumn("ExemptInterest", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptInterest)
            Me.columnBondInterest = New Global.System.Data.DataColumn("BondInterest", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondInterest)
            Me.columnStateTax1 = New Global.System.Data.DataColumn("StateTax1", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTax1)
            Me.columnStateTax2 = New Global.System.Data.DataColumn("StateTax2", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTax2)
            Me.columnCountOfCOMPFEDID = New Global.System.Data.DataColumn("CountOfCOMPFEDID", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountOfCOMPFEDID)
            Me.columnSection199A = New Global.System.Data.DataColumn("Section199A", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection199A)
            Me.columnSec897Ordinary = New Global.System.Data.DataColumn("Sec897Ordinary", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec897Ordinary)
            Me.columnSec897Capital = New Global.System.Data.DataColumn("Sec897Capital", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec897Capital)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewIrsForm1099DivTotalsRow() As IrsForm1099DivTotalsRow
            Return CType(Me.NewRow,IrsForm1099DivTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IrsForm1099DivTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IrsForm1099DivTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IrsForm1099DivTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent IrsForm1099DivTotalsRowChanged(Me, New IrsForm1099DivTotalsRowChangeEvent(CType(e.Row,IrsForm1099DivTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IrsForm1099DivTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent IrsForm1099DivTotalsRowChanging(Me, New IrsForm1099DivTotalsRowChangeEvent(CType(e.Row,IrsForm1099DivTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IrsForm1099DivTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent IrsForm1099DivTotalsRowDeleted(Me, New IrsForm1099DivTotalsRowChangeEvent(CType(e.Row,IrsForm1099DivTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IrsForm1099DivTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent IrsForm1099DivTotalsRowDeleting(Me, New IrsForm1099DivTotalsRowChangeEvent(CType(e.Row,IrsForm1099DivTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveIrsForm1099DivTotalsRow(ByVal row As IrsForm1099DivTotalsRow)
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
            attribute2.FixedValue = "IrsForm1099DivTotalsDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewForm1099intPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm1099intPerRecipientPerFilerRow)
        
        Private columnCOMPFEDID As Global.System.Data.DataColumn
        
        Private columnP_NAME As Global.System.Data.DataColumn
        
        Private columnP_NAME2 As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnFEDERALID As Global.System.Data.DataColumn
        
        Private columnP_ADDRLN1 As Global.System.Data.DataColumn
        
        Private columnP_ADDRLN2 As Global.System.Data.DataColumn
        
        Private columnFilerCity As Global.System.Data.DataColumn
        
        Private columnFilerState As Global.System.Data.DataColumn
        
        Private columnFilerZip As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnR_SSN As Global.System.Data.DataColumn
        
        Private columnR_FNAME As Global.System.Data.DataColumn
        
        Private columnR_MNAME As Global.System.Data.DataColumn
        
        Private columnR_LNAME As Global.System.Data.DataColumn
        
        Private columnR_SUFFIX As Global.System.Data.DataColumn
        
        Private columnR_NAME2 As Global.System.Data.DataColumn
        
        Private columnRecAddress1 As Global.System.Data.DataColumn
        
        Private columnRecAddress2 As Global.System.Data.DataColumn
        
        Private columnRecCity As Global.System.Data.DataColumn
        
        Private columnRecState As Global.System.Data.DataColumn
        
        Private columnRecZip As Global.System.Data.DataColumn
        
        Private columnPERSID As Global.System.Data.DataColumn
        
        Private columnID_CLIENT As Global.System.Data.DataColumn
        
        Private columnACCT_NO As Global.System.Data.DataColumn
        
        Private columnFATCA As Global.System.Data.DataColumn
        
        Private columnTIN_2 As Global.System.Data.DataColumn
        
        Private columnPayerRTN As Global.System.Data.DataColumn
        
        Private columnInterestIncome As Global.System.Data.DataColumn
        
        Private columnEarlyWithdrawal As Global.System.Data.DataColumn
        
        Private columnUSSavingsAndTreas As Global.System.Data.DataColumn
        
        Private columnFederalIncome As Global.System.Data.DataColumn
        
        Private columnInvestment As Global.System.Data.DataColumn
        
        Private columnForeignTax As Global.System.Data.DataColumn
        
        Private columnForeignOrUSpossession As Global.System.Data.DataColumn
        
        Private columnTaxExempt As Global.System.Data.DataColumn
        
        Private columnSpecifiedPrivate As Global.System.Data.DataColumn
        
        Private columnMarketDiscount As Global.System.Data.DataColumn
        
        Private columnBondPremium As Global.System.Data.DataColumn
        
        Private columnBondPremiumOnTreasury As Global.System.Data.DataColumn
        
        Private columnBondPremiumOnTaxExempt As Global.System.Data.DataColumn
        
        Private columnTaxExemptAndCUSIPNo As Global.System.Data.DataColumn
        
        Private columnState1 As Global.System.Data.DataColumn
        
        Private columnState2 As Global.System.Data.DataColumn
        
        Private columnStateIDNo1 As Global.System.Data.DataColumn
        
        Private columnStateIDNo2 As Global.System.Data.DataColumn
        
        Private columnStateTaxWithheld1 As Global.System.Data.DataColumn
        
        Private columnStateTaxWithheld2 As Global.System.Data.DataColumn
        
        Private columnIsVoid As Global.System.Data.DataColumn
        
        Private columnIsCorrected As Global.System.Data.DataColumn
        
        Private columnFINISHED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewForm1099intPerRecipientPerFiler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
