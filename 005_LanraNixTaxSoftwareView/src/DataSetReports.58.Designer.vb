Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewForm3921PerRecipientPerFilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewForm3921PerRecipientPerFilerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SharesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PropertyDesc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyDesc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PropertyDesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PropertyDesc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyDesc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PropertyDesc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyDesc4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewForm3921PerRecipientPerFilerRow
            Get
                Return CType(Me.Rows(index),viewForm3921PerRecipientPerFilerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm3921PerRecipientPerFilerRowChanging As viewForm3921PerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm3921PerRecipientPerFilerRowChanged As viewForm3921PerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm3921PerRecipientPerFilerRowDeleting As viewForm3921PerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event viewForm3921PerRecipientPerFilerRowDeleted As viewForm3921PerRecipientPerFilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddviewForm3921PerRecipientPerFilerRow(ByVal row As viewForm3921PerRecipientPerFilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddviewForm3921PerRecipientPerFilerRow( _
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
                    ByVal Dategranted As Object,  _
                    ByVal DateExercised As Object,  _
                    ByVal ExercisePrice As Decimal,  _
                    ByVal FairMarket As Decimal,  _
                    ByVal Shares As Integer,  _
                    ByVal PropertyDesc1 As String,  _
                    ByVal PropertyDesc2 As String,  _
                    ByVal PropertyDesc3 As String,  _
                    ByVal PropertyDesc4 As String) As viewForm3921PerRecipientPerFilerRow
            Dim rowviewForm3921PerRecipientPerFilerRow As viewForm3921PerRecipientPerFilerRow = CType(Me.NewRow,viewForm3921PerRecipientPerFilerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FEDERALID, P_NAME, P_NAME2, Location, P_ADDRLN1, P_ADDRLN2, FilerCity, FilerState, FilerZip, Phone, R_SSN, R_FNAME, R_LNAME, R_MNAME, R_SUFFIX, R_NAME2, Nothing, RecAddress1, RecAddress2, RecCity, RecState, RecZip, FINISHED, ID_CLIENT, ACCT_NO, IsVoid, IsCorrected, Dategranted, DateExercised, ExercisePrice, FairMarket, Shares, PropertyDesc1, PropertyDesc2, PropertyDesc3, PropertyDesc4}
            rowviewForm3921PerRecipientPerFilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewForm3921PerRecipientPerFilerRow)
            Return rowviewForm3921PerRecipientPerFilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewForm3921PerRecipientPerFilerDataTable = CType(MyBase.Clone,viewForm3921PerRecipientPerFilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewForm3921PerRecipientPerFilerDataTable()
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
            Me.columnDategranted = MyBase.Columns("Dategranted")
            Me.columnDateExercised = MyBase.Columns("DateExercised")
            Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
            Me.columnFairMarket = MyBase.Columns("FairMarket")
            Me.columnShares = MyBase.Columns("Shares")
            Me.columnPropertyDesc1 = MyBase.Columns("PropertyDesc1")
            Me.columnPropertyDesc2 = MyBase.Columns("PropertyDesc2")
            Me.columnPropertyDesc3 = MyBase.Columns("PropertyDesc3")
            Me.columnPropertyDesc4 = MyBase.Columns("PropertyDesc4")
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
            Me.columnDategranted = New Global.System.Data.DataColumn("Dategranted", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDategranted)
            Me.columnDateExercised = New Global.System.Data.DataColumn("DateExercised", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateExercised)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnFairMarket = New Global.System.Data.DataColumn("FairMarket", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFairMarket)
            Me.columnShares = New Global.System.Data.DataColumn("Shares", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShares)
            Me.columnPropertyDesc1 = New Global.System.Data.DataColumn("PropertyDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyDesc1)
            Me.columnPropertyDesc2 = New Global.System.Data.DataColumn("PropertyDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyDesc2)
            Me.columnPropertyDesc3 = New Global.System.Data.DataColumn("PropertyDesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyDesc3)
            Me.columnPropertyDesc4 = New Global.System.Data.DataColumn("PropertyDesc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyDesc4)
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
            Me.columnPropertyDesc1.MaxLength = 39
            Me.columnPropertyDesc2.MaxLength = 39
            Me.columnPropertyDesc3.MaxLength = 39
            Me.columnPropertyDesc4.MaxLength = 39
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewviewForm3921PerRecipientPerFilerRow() As viewForm3921PerRecipientPerFilerRow
            Return CType(Me.NewRow,viewForm3921PerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewForm3921PerRecipientPerFilerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewForm3921PerRecipientPerFilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewForm3921PerRecipientPerFilerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewForm3921PerRecipientPerFilerRowChanged(Me, New viewForm3921PerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm3921PerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewForm3921PerRecipientPerFilerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewForm3921PerRecipientPerFilerRowChanging(Me, New viewForm3921PerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm3921PerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewForm3921PerRecipientPerFilerRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewForm3921PerRecipientPerFilerRowDeleted(Me, New viewForm3921PerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm3921PerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewForm3921PerRecipientPerFilerRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewForm3921PerRecipientPerFilerRowDeleting(Me, New viewForm3921PerRecipientPerFilerRowChangeEvent(CType(e.Row,viewForm3921PerRecipientPerFilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveviewForm3921PerRecipientPerFilerRow(ByVal row As viewForm3921PerRecipientPerFilerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
