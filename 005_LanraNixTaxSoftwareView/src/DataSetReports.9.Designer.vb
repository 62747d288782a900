Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrsForm1099miscTotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrsForm1099miscTotalsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountOfCOMPFEDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountOfCOMPFEDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FishPurchasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFishPurchased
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IrsForm1099miscTotalsRow
            Get
                Return CType(Me.Rows(index),IrsForm1099miscTotalsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddIrsForm1099miscTotalsRow(ByVal row As IrsForm1099miscTotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddIrsForm1099miscTotalsRow( _
                    ByVal P_NAME As String,  _
                    ByVal FINISHED As Boolean,  _
                    ByVal P_NAME2 As String,  _
                    ByVal Location As String,  _
                    ByVal FEDERALID As String,  _
                    ByVal RENTS As Object,  _
                    ByVal ROYALTY As Object,  _
                    ByVal OTHER_INC As Object,  _
                    ByVal FEDTX_WH As Object,  _
                    ByVal FISH_BOAT As Object,  _
                    ByVal MED_PMTS As Object,  _
                    ByVal SUB_PMTS As Object,  _
                    ByVal CROP_INS As Object,  _
                    ByVal PARACHUTE As Object,  _
                    ByVal ATTORNEYPAID As Object,  _
                    ByVal Deferral409A As Object,  _
                    ByVal Income409A As Object,  _
                    ByVal STATETX1 As Object,  _
                    ByVal STATETX2 As Object,  _
                    ByVal STATEINC1 As Object,  _
                    ByVal STATEINC2 As Object,  _
                    ByVal CountOfCOMPFEDID As Object,  _
                    ByVal FishPurchased As Object) As IrsForm1099miscTotalsRow
            Dim rowIrsForm1099miscTotalsRow As IrsForm1099miscTotalsRow = CType(Me.NewRow,IrsForm1099miscTotalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, P_NAME, FINISHED, P_NAME2, Location, FEDERALID, RENTS, ROYALTY, OTHER_INC, FEDTX_WH, FISH_BOAT, MED_PMTS, SUB_PMTS, CROP_INS, PARACHUTE, ATTORNEYPAID, Deferral409A, Income409A, STATETX1, STATETX2, STATEINC1, STATEINC2, CountOfCOMPFEDID, FishPurchased}
            rowIrsForm1099miscTotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIrsForm1099miscTotalsRow)
            Return rowIrsForm1099miscTotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IrsForm1099miscTotalsDataTable = CType(MyBase.Clone,IrsForm1099miscTotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IrsForm1099miscTotalsDataTable()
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
            Me.columnRENTS = MyBase.Columns("RENTS")
            Me.columnROYALTY = MyBase.Columns("ROYALTY")
            Me.columnOTHER_INC = MyBase.Columns("OTHER_INC")
            Me.columnFEDTX_WH = MyBase.Columns("FEDTX_WH")
            Me.columnFISH_BOAT = MyBase.Columns("FISH_BOAT")
            Me.columnMED_PMTS = MyBase.Columns("MED_PMTS")
            Me.columnSUB_PMTS = MyBase.Columns("SUB_PMTS")
            Me.columnCROP_INS = MyBase.Columns("CROP_INS")
            Me.columnPARACHUTE = MyBase.Columns("PARACHUTE")
            Me.columnATTORNEYPAID = MyBase.Columns("ATTORNEYPAID")
            Me.columnDeferral409A = MyBase.Columns("Deferral409A")
            Me.columnIncome409A = MyBase.Columns("Income409A")
            Me.columnSTATETX1 = MyBase.Columns("STATETX1")
            Me.columnSTATETX2 = MyBase.Columns("STATETX2")
            Me.columnSTATEINC1 = MyBase.Columns("STATEINC1")
            Me.columnSTATEINC2 = MyBase.Columns("STATEINC2")
            Me.columnCountOfCOMPFEDID = MyBase.Columns("CountOfCOMPFEDID")
            Me.columnFishPurchased = MyBase.Columns("FishPurchased")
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
            Me.columnRENTS = New Global.System.Data.DataColumn("RENTS", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRENTS)
            Me.columnROYALTY = New Global.System.Data.DataColumn("ROYALTY", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROYALTY)
            Me.columnOTHER_INC = New Global.System.Data.DataColumn("OTHER_INC", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_INC)
            Me.columnFEDTX_WH = New Global.System.Data.DataColumn("FEDTX_WH", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEDTX_WH)
            Me.columnFISH_BOAT = New Global.System.Data.DataColumn("FISH_BOAT", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISH_BOAT)
            Me.columnMED_PMTS = New Global.System.Data.DataColumn("MED_PMTS", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMED_PMTS)
            Me.columnSUB_PMTS = New Global.System.Data.DataColumn("SUB_PMTS", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_PMTS)
            Me.columnCROP_INS = New Global.System.Data.DataColumn("CROP_INS", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCROP_INS)
            Me.columnPARACHUTE = New Global.System.Data.DataColumn("PARACHUTE", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARACHUTE)
            Me.columnATTORNEYPAID = New Global.System.Data.DataColumn("ATTORNEYPAID", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTORNEYPAID)
            Me.columnDeferral409A = New Global.System.Data.DataColumn("Deferral409A", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeferral409A)
            Me.columnIncome409A = New Global.System.Data.DataColumn("Income409A", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncome409A)
            Me.columnSTATETX1 = New Global.System.Data.DataColumn("STATETX1", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATETX1)
            Me.columnSTATETX2 = New Global.System.Data.DataColumn("STATETX2", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATETX2)
            Me.columnSTATEINC1 = New Global.System.Data.DataColumn("STATEINC1", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATEINC1)
            Me.columnSTATEINC2 = New Global.System.Data.DataColumn("STATEINC2", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATEINC2)
            Me.columnCountOfCOMPFEDID = New Global.System.Data.DataColumn("CountOfCOMPFEDID", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountOfCOMPFEDID)
            Me.columnFishPurchased = New Global.System.Data.DataColumn("FishPurchased", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFishPurchased)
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
        Public Function NewIrsForm1099miscTotalsRow() As IrsForm1099miscTotalsRow
            Return CType(Me.NewRow,IrsForm1099miscTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IrsForm1099miscTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IrsForm1099miscTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IrsForm1099miscTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent IrsForm1099miscTotalsRowChanged(Me, New IrsForm1099miscTotalsRowChangeEvent(CType(e.Row,IrsForm1099miscTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IrsForm1099miscTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent IrsForm1099miscTotalsRowChanging(Me, New IrsForm1099miscTotalsRowChangeEvent(CType(e.Row,IrsForm1099miscTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IrsForm1099miscTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent IrsForm1099miscTotalsRowDeleted(Me, New IrsForm1099miscTotalsRowChangeEvent(CType(e.Row,IrsForm1099miscTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IrsForm1099miscTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent IrsForm1099miscTotalsRowDeleting(Me, New IrsForm1099miscTotalsRowChangeEvent(CType(e.Row,IrsForm1099miscTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveIrsForm1099miscTotalsRow(ByVal row As IrsForm1099miscTotalsRow)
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
            attribute2.FixedValue = "IrsForm1099miscTotalsDataTable"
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
    Partial Public Class viewFormW2PerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewFormW2PerRecipientPerFilerRow)
        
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
        
        Private columnR_LNAME As Global.System.Data.DataColumn
        
        Private columnR_MNAME As Global.System.Data.DataColumn
        
        Private columnR_SUFFIX As Global.System.Data.DataColumn
        
        Private columnPERSID As Global.System.Data.DataColumn
        
        Private columnRecAddress1 As Global.System.Data.DataColumn
        
        Private columnRecAddress2 As Global.System.Data.DataColumn
        
        Private columnRecCity As Global.System.Data.DataColumn
        
        Private columnRecState As Global.System.Data.DataColumn
        
        Private columnRecZip As Global.System.Data.DataColumn
        
        Private columnFINISHED As Global.System.Data.DataColumn
        
        Private columnID_CLIENT As Global.System.Data.DataColumn
        
        Private columnACCT_NO As Global.System.Data.DataColumn
        
        Private columnWages As Global.System.Data.DataColumn
        
        Private columnFEDTX_WH As Global.System.Data.DataColumn
        
        Private columnSS_WAGES As Global.System.Data.DataColumn
        
        Private columnSSTX_WH As Global.System.Data.DataColumn
        
        Private columnMED_WAGES As Global.System.Data.DataColumn
        
        Private columnMEDTX_WH As Global.System.Data.DataColumn
        
        Private columnSS_TIPS As Global.System.Data.DataColumn
        
        Private columnALLOC_TIPS As Global.System.Data.DataColumn
        
        Private columnDEP_BENF As Global.System.Data.DataColumn
        
        Private columnNON_PLAN As Global.System.Data.DataColumn
        
        Private columnVerificationCode As Global.System.Data.DataColumn
        
        Private columnCodeA As Global.System.Data.DataColumn
        
        Private columnCodeB As Global.System.Data.DataColumn
        
        Private columnCodeC As Global.System.Data.DataColumn
        
        Private columnCodeD As Global.System.Data.DataColumn
        
        Private columnAmtA As Global.System.Data.DataColumn
        
        Private columnAmtB As Global.System.Data.DataColumn
        
        Private columnAmtC As Global.System.Data.DataColumn
        
        Private columnAmtD As Global.System.Data.DataColumn
        
        Private columnCodeAyear As Global.System.Data.DataColumn
        
        Private columnCodeBYear As Global.System.Data.DataColumn
        
        Private columnCodeCYear As Global.System.Data.DataColumn
        
        Private columnCodeDYear As Global.System.Data.DataColumn
        
        Private columnIsStatutoryEmployee As Global.System.Data.DataColumn
        
        Private columnIsRetirementPlan As Global.System.Data.DataColumn
        
        Private columnIsThirdPartySickPay As Global.System.Data.DataColumn
        
        Private columnOtherLine1 As Global.System.Data.DataColumn
        
        Private columnOtherAmtLine1 As Global.System.Data.DataColumn
        
        Private columnOtherLine2 As Global.System.Data.DataColumn
        
        Private columnOtherAmtLine2 As Global.System.Data.DataColumn
        
        Private columnOtherLine3 As Global.System.Data.DataColumn
        
        Private columnOtherAmtLine3 As Global.System.Data.DataColumn
        
        Private columnStateCode1 As Global.System.Data.DataColumn
        
        Private columnStateCode2 As Global.System.Data.DataColumn
        
        Private columnStateId1 As Global.System.Data.DataColumn
        
        Private columnStateId2 As Global.System.Data.DataColumn
        
        Private columnAmtStateWages1 As Global.System.Data.DataColumn
        
        Private columnAmtStateWages2 As Global.System.Data.DataColumn
        
        Private columnAmtStateIncome1 As Global.System.Data.DataColumn
        
        Private columnAmtStateIncome2 As Global.System.Data.DataColumn
        
        Private columnAmtLocalWages1 As Global.System.Data.DataColumn
        
        Private columnAmtLocalWages2 As Global.System.Data.DataColumn
        
        Private columnAmtLocalIncome1 As Global.System.Data.DataColumn
        
        Private columnAmtLocalIncome2 As Global.System.Data.DataColumn
        
        Private columnLocalityName1 As Global.System.Data.DataColumn
        
        Private columnLocalityName2 As Global.System.Data.DataColumn
        
        Private columnIsVoid As Global.System.Data.DataColumn
        
        Private columnIsStateFiling1 As Global.System.Data.DataColumn
        
        Private columnIsStateFiling2 As Global.System.Data.DataColumn
        
    End Class
    
End Class
