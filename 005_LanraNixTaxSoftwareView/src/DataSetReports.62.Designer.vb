Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrsForm3922TotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrsForm3922TotalsRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnP_NAME As Global.System.Data.DataColumn
        
        Private columnFINISHED As Global.System.Data.DataColumn
        
        Private columnP_NAME2 As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnFEDERALID As Global.System.Data.DataColumn
        
        Private columnCountOfCOMPFEDID As Global.System.Data.DataColumn
        
        Private columnExercisePrice As Global.System.Data.DataColumn
        
        Private columnShares As Global.System.Data.DataColumn
        
        Private columnFMVGrant As Global.System.Data.DataColumn
        
        Private columnFMVExercise As Global.System.Data.DataColumn
        
        Private columnDeterminedOption As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrsForm3922TotalsRowChanging As IrsForm3922TotalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrsForm3922TotalsRowChanged As IrsForm3922TotalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrsForm3922TotalsRowDeleting As IrsForm3922TotalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrsForm3922TotalsRowDeleted As IrsForm3922TotalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddIrsForm3922TotalsRow(ByVal row As IrsForm3922TotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddIrsForm3922TotalsRow(ByVal P_NAME As String, ByVal FINISHED As Boolean, ByVal P_NAME2 As String, ByVal Location As String, ByVal FEDERALID As String, ByVal CountOfCOMPFEDID As Object, ByVal ExercisePrice As Object, ByVal Shares As Object, ByVal FMVGrant As Object, ByVal FMVExercise As Object, ByVal DeterminedOption As Object) As IrsForm3922TotalsRow
            Dim rowIrsForm3922TotalsRow As IrsForm3922TotalsRow = CType(Me.NewRow,IrsForm3922TotalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, FINISHED, P_NAME2, Location, FEDERALID, CountOfCOMPFEDID, ExercisePrice, Shares, FMVGrant, FMVExercise, DeterminedOption}
            rowIrsForm3922TotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIrsForm3922TotalsRow)
            Return rowIrsForm3922TotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IrsForm3922TotalsDataTable = CType(MyBase.Clone,IrsForm3922TotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IrsForm3922TotalsDataTable()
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
            Me.columnCountOfCOMPFEDID = MyBase.Columns("CountOfCOMPFEDID")
            Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
            Me.columnShares = MyBase.Columns("Shares")
            Me.columnFMVGrant = MyBase.Columns("FMVGrant")
            Me.columnFMVExercise = MyBase.Columns("FMVExercise")
            Me.columnDeterminedOption = MyBase.Columns("DeterminedOption")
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
            Me.columnCountOfCOMPFEDID = New Global.System.Data.DataColumn("CountOfCOMPFEDID", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountOfCOMPFEDID)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnShares = New Global.System.Data.DataColumn("Shares", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShares)
            Me.columnFMVGrant = New Global.System.Data.DataColumn("FMVGrant", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMVGrant)
            Me.columnFMVExercise = New Global.System.Data.DataColumn("FMVExercise", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMVExercise)
            Me.columnDeterminedOption = New Global.System.Data.DataColumn("DeterminedOption", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeterminedOption)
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
        Public Function NewIrsForm3922TotalsRow() As IrsForm3922TotalsRow
            Return CType(Me.NewRow,IrsForm3922TotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IrsForm3922TotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IrsForm3922TotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IrsForm3922TotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent IrsForm3922TotalsRowChanged(Me, New IrsForm3922TotalsRowChangeEvent(CType(e.Row,IrsForm3922TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IrsForm3922TotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent IrsForm3922TotalsRowChanging(Me, New IrsForm3922TotalsRowChangeEvent(CType(e.Row,IrsForm3922TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IrsForm3922TotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent IrsForm3922TotalsRowDeleted(Me, New IrsForm3922TotalsRowChangeEvent(CType(e.Row,IrsForm3922TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IrsForm3922TotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent IrsForm3922TotalsRowDeleting(Me, New IrsForm3922TotalsRowChangeEvent(CType(e.Row,IrsForm3922TotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveIrsForm3922TotalsRow(ByVal row As IrsForm3922TotalsRow)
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
            attribute2.FixedValue = "IrsForm3922TotalsDataTable"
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
    Partial Public Class viewFormW2gPerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewFormW2gPerRecipientPerFilerRow)
        
        Private columnCOMPFEDID As Global.System.Data.DataColumn
        
        Private columnFEDERALID As Global.System.Data.DataColumn
        
        Private columnP_NAME As Global.System.Data.DataColumn
        
        Private columnP_NAME2 As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnP_ADDRLN1 As Global.System.Data.DataColumn
        
        Private columnP_ADDRLN2 As Global.System.Data.DataColumn
        
        Private columnFilerCity As Global.System.Data.DataColumn
        
        Private columnFilerState As Global.System.Data.DataColumn
        
        Private columnFilerZip As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnR_SSN As Global.System.Data.DataColumn
        
        Private columnR_FNAME As Global.System.Data.DataColumn
        
        Private columnR_LNAME As Global.System.Data.DataColumn
        
        Private columnR_MNAME As Global.System.Data.DataColumn
        
        Private columnR_SUFFIX As Global.System.Data.DataColumn
        
        Private columnR_NAME2 As Global.System.Data.DataColumn
        
        Private columnPERSID As Global.System.Data.DataColumn
        
        Private columnRecAddress1 As Global.System.Data.DataColumn
        
        Private columnRecAddress2 As Global.System.Data.DataColumn
        
        Private columnRecCity As Global.System.Data.DataColumn
        
        Private columnRecState As Global.System.Data.DataColumn
        
        Private columnRecZip As Global.System.Data.DataColumn
        
        Private columnFINISHED As Global.System.Data.DataColumn
        
        Private columnID_CLIENT As Global.System.Data.DataColumn
        
        Private columnIsVoid As Global.System.Data.DataColumn
        
        Private columnIsCorrected As Global.System.Data.DataColumn
        
        Private columnReportWinnings As Global.System.Data.DataColumn
        
        Private columnDateWon As Global.System.Data.DataColumn
        
        Private columnWagerType As Global.System.Data.DataColumn
        
        Private columnFederalTax As Global.System.Data.DataColumn
        
        Private columnTransactionName As Global.System.Data.DataColumn
        
        Private columnRaceName As Global.System.Data.DataColumn
        
        Private columnWagerWinnings As Global.System.Data.DataColumn
        
        Private columnCashierNumber As Global.System.Data.DataColumn
        
        Private columnWindowNumber As Global.System.Data.DataColumn
        
        Private columnFirstId As Global.System.Data.DataColumn
        
        Private columnSecondId As Global.System.Data.DataColumn
        
        Private columnStateName As Global.System.Data.DataColumn
        
        Private columnStateId As Global.System.Data.DataColumn
        
        Private columnStateWinnings As Global.System.Data.DataColumn
        
        Private columnStateTaxWithheld As Global.System.Data.DataColumn
        
        Private columnLocalWinnings As Global.System.Data.DataColumn
        
        Private columnLocalTaxWithheld As Global.System.Data.DataColumn
        
        Private columnLocalName As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewFormW2gPerRecipientPerFilerRowChanging As viewFormW2gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewFormW2gPerRecipientPerFilerRowChanged As viewFormW2gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewFormW2gPerRecipientPerFilerRowDeleting As viewFormW2gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewFormW2gPerRecipientPerFilerRowDeleted As viewFormW2gPerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewFormW2gPerRecipientPerFiler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPFEDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPFEDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FEDERALIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEDERALID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_ADDRLN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ADDRLN1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property P_ADDRLN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_ADDRLN2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilerCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilerState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilerZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_FNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_LNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_LNAME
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
        Public ReadOnly Property R_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERSIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecAddress2
            End Get
        End Property
        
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
        Public ReadOnly Property FINISHEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINISHED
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
        Public ReadOnly Property ReportWinningsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportWinnings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateWonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateWon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WagerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagerType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FederalTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFederalTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RaceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WagerWinningsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagerWinnings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashierNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashierNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WindowNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindowNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FirstIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateWinningsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateWinnings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTaxWithheld
            End Get
        End Property
        
    End Class
    
End Class
