Namespace DataSetReportsTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class viewForm1095BPerRecipientPerFilerTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As System.Data.SQLite.SQLiteConnection
        
        Private _transaction As System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As System.Data.SQLite.SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viewForm1095BPerRecipientPerFiler"
            tableMapping.ColumnMappings.Add("COMPFEDID", "COMPFEDID")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("P_ADDRLN1", "P_ADDRLN1")
            tableMapping.ColumnMappings.Add("P_ADDRLN2", "P_ADDRLN2")
            tableMapping.ColumnMappings.Add("FilerCity", "FilerCity")
            tableMapping.ColumnMappings.Add("FilerState", "FilerState")
            tableMapping.ColumnMappings.Add("FilerZip", "FilerZip")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("R_SSN", "R_SSN")
            tableMapping.ColumnMappings.Add("R_FNAME", "R_FNAME")
            tableMapping.ColumnMappings.Add("R_LNAME", "R_LNAME")
            tableMapping.ColumnMappings.Add("R_MNAME", "R_MNAME")
            tableMapping.ColumnMappings.Add("R_SUFFIX", "R_SUFFIX")
            tableMapping.ColumnMappings.Add("R_NAME2", "R_NAME2")
            tableMapping.ColumnMappings.Add("PERSID", "PERSID")
            tableMapping.ColumnMappings.Add("RecAddress1", "RecAddress1")
            tableMapping.ColumnMappings.Add("RecAddress2", "RecAddress2")
            tableMapping.ColumnMappings.Add("RecCity", "RecCity")
            tableMapping.ColumnMappings.Add("RecState", "RecState")
            tableMapping.ColumnMappings.Add("RecZip", "RecZip")
            tableMapping.ColumnMappings.Add("IsVoid", "IsVoid")
            tableMapping.ColumnMappings.Add("IsCorrected", "IsCorrected")
            tableMapping.ColumnMappings.Add("OriginCoverage", "OriginCoverage")
            tableMapping.ColumnMappings.Add("EmployerName", "EmployerName")
            tableMapping.ColumnMappings.Add("EmployerEin", "EmployerEin")
            tableMapping.ColumnMappings.Add("EmployerStreet", "EmployerStreet")
            tableMapping.ColumnMappings.Add("EmployerCity", "EmployerCity")
            tableMapping.ColumnMappings.Add("EmployerState", "EmployerState")
            tableMapping.ColumnMappings.Add("EmployerPostal", "EmployerPostal")
            tableMapping.ColumnMappings.Add("L23_FirstName", "L23_FirstName")
            tableMapping.ColumnMappings.Add("L23_MI", "L23_MI")
            tableMapping.ColumnMappings.Add("L23_LastName", "L23_LastName")
            tableMapping.ColumnMappings.Add("L23_Suffix", "L23_Suffix")
            tableMapping.ColumnMappings.Add("L23_TIN", "L23_TIN")
            tableMapping.ColumnMappings.Add("Is23AllMonths", "Is23AllMonths")
            tableMapping.ColumnMappings.Add("Is23Jan", "Is23Jan")
            tableMapping.ColumnMappings.Add("Is23Feb", "Is23Feb")
            tableMapping.ColumnMappings.Add("Is23Mar", "Is23Mar")
            tableMapping.ColumnMappings.Add("Is23April", "Is23April")
            tableMapping.ColumnMappings.Add("Is23May", "Is23May")
            tableMapping.ColumnMappings.Add("Is23June", "Is23June")
            tableMapping.ColumnMappings.Add("Is23July", "Is23July")
            tableMapping.ColumnMappings.Add("Is23Aug", "Is23Aug")
            tableMapping.ColumnMappings.Add("Is23Sep", "Is23Sep")
            tableMapping.ColumnMappings.Add("Is23Oct", "Is23Oct")
            tableMapping.ColumnMappings.Add("Is23Nov", "Is23Nov")
            tableMapping.ColumnMappings.Add("Is23Dec", "Is23Dec")
            tableMapping.ColumnMappings.Add("L24_FirstName", "L24_FirstName")
            tableMapping.ColumnMappings.Add("L24_MI", "L24_MI")
            tableMapping.ColumnMappings.Add("L24_LastName", "L24_LastName")
            tableMapping.ColumnMappings.Add("L24_Suffix", "L24_Suffix")
            tableMapping.ColumnMappings.Add("L24_TIN", "L24_TIN")
            tableMapping.ColumnMappings.Add("Is24AllMonths", "Is24AllMonths")
            tableMapping.ColumnMappings.Add("Is24Jan", "Is24Jan")
            tableMapping.ColumnMappings.Add("Is24Feb", "Is24Feb")
            tableMapping.ColumnMappings.Add("Is24Mar", "Is24Mar")
            tableMapping.ColumnMappings.Add("Is24April", "Is24April")
            tableMapping.ColumnMappings.Add("Is24May", "Is24May")
            tableMapping.ColumnMappings.Add("Is24June", "Is24June")
            tableMapping.ColumnMappings.Add("Is24July", "Is24July")
            tableMapping.ColumnMappings.Add("Is24Aug", "Is24Aug")
            tableMapping.ColumnMappings.Add("Is24Sep", "Is24Sep")
            tableMapping.ColumnMappings.Add("Is24Oct", "Is24Oct")
            tableMapping.ColumnMappings.Add("Is24Nov", "Is24Nov")
            tableMapping.ColumnMappings.Add("Is24Dec", "Is24Dec")
            tableMapping.ColumnMappings.Add("L25_FirstName", "L25_FirstName")
            tableMapping.ColumnMappings.Add("L25_MI", "L25_MI")
            tableMapping.ColumnMappings.Add("L25_LastName", "L25_LastName")
            tableMapping.ColumnMappings.Add("L25_Suffix", "L25_Suffix")
            tableMapping.ColumnMappings.Add("L25_TIN", "L25_TIN")
            tableMapping.ColumnMappings.Add("Is25AllMonths", "Is25AllMonths")
            tableMapping.ColumnMappings.Add("Is25Jan", "Is25Jan")
            tableMapping.ColumnMappings.Add("Is25Feb", "Is25Feb")
            tableMapping.ColumnMappings.Add("Is25Mar", "Is25Mar")
            tableMapping.ColumnMappings.Add("Is25April", "Is25April")
            tableMapping.ColumnMappings.Add("Is25May", "Is25May")
            tableMapping.ColumnMappings.Add("Is25June", "Is25June")
            tableMapping.ColumnMappings.Add("Is25July", "Is25July")
            tableMapping.ColumnMappings.Add("Is25Aug", "Is25Aug")
            tableMapping.ColumnMappings.Add("Is25Sep", "Is25Sep")
            tableMapping.ColumnMappings.Add("Is25Oct", "Is25Oct")
            tableMapping.ColumnMappings.Add("Is25Nov", "Is25Nov")
            tableMapping.ColumnMappings.Add("Is25Dec", "Is25Dec")
            tableMapping.ColumnMappings.Add("L26_FirstName", "L26_FirstName")
            tableMapping.ColumnMappings.Add("L26_MI", "L26_MI")
            tableMapping.ColumnMappings.Add("L26_LastName", "L26_LastName")
            tableMapping.ColumnMappings.Add("L26_Suffix", "L26_Suffix")
            tableMapping.ColumnMappings.Add("L26_TIN", "L26_TIN")
            tableMapping.ColumnMappings.Add("Is26AllMonths", "Is26AllMonths")
            tableMapping.ColumnMappings.Add("Is26Jan", "Is26Jan")
            tableMapping.ColumnMappings.Add("Is26Feb", "Is26Feb")
            tableMapping.ColumnMappings.Add("Is26Mar", "Is26Mar")
            tableMapping.ColumnMappings.Add("Is26April", "Is26April")
            tableMapping.ColumnMappings.Add("Is26May", "Is26May")
            tableMapping.ColumnMappings.Add("Is26June", "Is26June")
            tableMapping.ColumnMappings.Add("Is26July", "Is26July")
            tableMapping.ColumnMappings.Add("Is26Aug", "Is26Aug")
            tableMapping.ColumnMappings.Add("Is26Sep", "Is26Sep")
            tableMapping.ColumnMappings.Add("Is26Oct", "Is26Oct")
            tableMapping.ColumnMappings.Add("Is26Nov", "Is26Nov")
            tableMapping.ColumnMappings.Add("Is26Dec", "Is26Dec")
            tableMapping.ColumnMappings.Add("L27_FirstName", "L27_FirstName")
            tableMapping.ColumnMappings.Add("L27_MI", "L27_MI")
            tableMapping.ColumnMappings.Add("L27_LastName", "L27_LastName")
            tableMapping.ColumnMappings.Add("L27_Suffix", "L27_Suffix")
            tableMapping.ColumnMappings.Add("L27_TIN", "L27_TIN")
            tableMapping.ColumnMappings.Add("Is27AllMonths", "Is27AllMonths")
            tableMapping.ColumnMappings.Add("Is27Jan", "Is27Jan")
            tableMapping.ColumnMappings.Add("Is27Feb", "Is27Feb")
            tableMapping.ColumnMappings.Add("Is27Mar", "Is27Mar")
            tableMapping.ColumnMappings.Add("Is27April", "Is27April")
            tableMapping.ColumnMappings.Add("Is27May", "Is27May")
            tableMapping.ColumnMappings.Add("Is27June", "Is27June")
            tableMapping.ColumnMappings.Add("Is27July", "Is27July")
            tableMapping.ColumnMappings.Add("Is27Aug", "Is27Aug")
            tableMapping.ColumnMappings.Add("Is27Sep", "Is27Sep")
            tableMapping.ColumnMappings.Add("Is27Oct", "Is27Oct")
            tableMapping.ColumnMappings.Add("Is27Nov", "Is27Nov")
            tableMapping.ColumnMappings.Add("Is27Dec", "Is27Dec")
            tableMapping.ColumnMappings.Add("L28_FirstName", "L28_FirstName")
            tableMapping.ColumnMappings.Add("L28_MI", "L28_MI")
            tableMapping.ColumnMappings.Add("L28_LastName", "L28_LastName")
            tableMapping.ColumnMappings.Add("L28_Suffix", "L28_Suffix")
            tableMapping.ColumnMappings.Add("L28_TIN", "L28_TIN")
            tableMapping.ColumnMappings.Add("Is28AllMonths", "Is28AllMonths")
            tableMapping.ColumnMappings.Add("Is28Jan", "Is28Jan")
            tableMapping.ColumnMappings.Add("Is28Feb", "Is28Feb")
            tableMapping.ColumnMappings.Add("Is28Mar", "Is28Mar")
            tableMapping.ColumnMappings.Add("Is28April", "Is28April")
            tableMapping.ColumnMappings.Add("Is28May", "Is28May")
            tableMapping.ColumnMappings.Add("Is28June", "Is28June")
            tableMapping.ColumnMappings.Add("Is28July", "Is28July")
            tableMapping.ColumnMappings.Add("Is28Aug", "Is28Aug")
            tableMapping.ColumnMappings.Add("Is28Sep", "Is28Sep")
            tableMapping.ColumnMappings.Add("Is28Oct", "Is28Oct")
            tableMapping.ColumnMappings.Add("Is28Nov", "Is28Nov")
            tableMapping.ColumnMappings.Add("Is28Dec", "Is28Dec")
            tableMapping.ColumnMappings.Add("L29_FirstName", "L29_FirstName")
            tableMapping.ColumnMappings.Add("L29_MI", "L29_MI")
            tableMapping.ColumnMappings.Add("L29_LastName", "L29_LastName")
            tableMapping.ColumnMappings.Add("L29_Suffix", "L29_Suffix")
            tableMapping.ColumnMappings.Add("L29_TIN", "L29_TIN")
            tableMapping.ColumnMappings.Add("Is29AllMonths", "Is29AllMonths")
            tableMapping.ColumnMappings.Add("Is29Jan", "Is29Jan")
            tableMapping.ColumnMappings.Add("Is29Feb", "Is29Feb")
            tableMapping.ColumnMappings.Add("Is29Mar", "Is29Mar")
            tableMapping.ColumnMappings.Add("Is29April", "Is29April")
            tableMapping.ColumnMappings.Add("Is29May", "Is29May")
            tableMapping.ColumnMappings.Add("Is29June", "Is29June")
            tableMapping.ColumnMappings.Add("Is29July", "Is29July")
            tableMapping.ColumnMappings.Add("Is29Aug", "Is29Aug")
            tableMapping.ColumnMappings.Add("Is29Sep", "Is29Sep")
            tableMapping.ColumnMappings.Add("Is29Oct", "Is29Oct")
            tableMapping.ColumnMappings.Add("Is29Nov", "Is29Nov")
            tableMapping.ColumnMappings.Add("Is29Dec", "Is29Dec")
            tableMapping.ColumnMappings.Add("L30_FirstName", "L30_FirstName")
            tableMapping.ColumnMappings.Add("L30_MI", "L30_MI")
            tableMapping.ColumnMappings.Add("L30_LastName", "L30_LastName")
            tableMapping.ColumnMappings.Add("L30_Suffix", "L30_Suffix")
            tableMapping.ColumnMappings.Add("L30_TIN", "L30_TIN")
            tableMapping.ColumnMappings.Add("Is30AllMonths", "Is30AllMonths")
            tableMapping.ColumnMappings.Add("Is30Jan", "Is30Jan")
            tableMapping.ColumnMappings.Add("Is30Feb", "Is30Feb")
            tableMapping.ColumnMappings.Add("Is30Mar", "Is30Mar")
            tableMapping.ColumnMappings.Add("Is30April", "Is30April")
            tableMapping.ColumnMappings.Add("Is30May", "Is30May")
            tableMapping.ColumnMappings.Add("Is30June", "Is30June")
            tableMapping.ColumnMappings.Add("Is30July", "Is30July")
            tableMapping.ColumnMappings.Add("Is30Aug", "Is30Aug")
            tableMapping.ColumnMappings.Add("Is30Sep", "Is30Sep")
            tableMapping.ColumnMappings.Add("Is30Oct", "Is30Oct")
            tableMapping.ColumnMappings.Add("Is30Nov", "Is30Nov")
            tableMapping.ColumnMappings.Add("Is30Dec", "Is30Dec")
            tableMapping.ColumnMappings.Add("L31_FirstName", "L31_FirstName")
            tableMapping.ColumnMappings.Add("L31_MI", "L31_MI")
            tableMapping.ColumnMappings.Add("L31_LastName", "L31_LastName")
            tableMapping.ColumnMappings.Add("L31_Suffix", "L31_Suffix")
            tableMapping.ColumnMappings.Add("L31_TIN", "L31_TIN")
            tableMapping.ColumnMappings.Add("Is31AllMonths", "Is31AllMonths")
            tableMapping.ColumnMappings.Add("Is31Jan", "Is31Jan")
            tableMapping.ColumnMappings.Add("Is31Feb", "Is31Feb")
            tableMapping.ColumnMappings.Add("Is31Mar", "Is31Mar")
            tableMapping.ColumnMappings.Add("Is31April", "Is31April")
            tableMapping.ColumnMappings.Add("Is31May", "Is31May")
            tableMapping.ColumnMappings.Add("Is31June", "Is31June")
            tableMapping.ColumnMappings.Add("Is31July", "Is31July")
            tableMapping.ColumnMappings.Add("Is31Aug", "Is31Aug")
            tableMapping.ColumnMappings.Add("Is31Sep", "Is31Sep")
            tableMapping.ColumnMappings.Add("Is31Oct", "Is31Oct")
            tableMapping.ColumnMappings.Add("Is31Nov", "Is31Nov")
            tableMapping.ColumnMappings.Add("Is31Dec", "Is31Dec")
            tableMapping.ColumnMappings.Add("L32_FirstName", "L32_FirstName")
            tableMapping.ColumnMappings.Add("L32_MI", "L32_MI")
            tableMapping.ColumnMappings.Add("L32_LastName", "L32_LastName")
            tableMapping.ColumnMappings.Add("L32_Suffix", "L32_Suffix")
            tableMapping.ColumnMappings.Add("L32_TIN", "L32_TIN")
            tableMapping.ColumnMappings.Add("Is32AllMonths", "Is32AllMonths")
            tableMapping.ColumnMappings.Add("Is32Jan", "Is32Jan")
            tableMapping.ColumnMappings.Add("Is32Feb", "Is32Feb")
            tableMapping.ColumnMappings.Add("Is32Mar", "Is32Mar")
            tableMapping.ColumnMappings.Add("Is32April", "Is32April")
            tableMapping.ColumnMappings.Add("Is32May", "Is32May")
            tableMapping.ColumnMappings.Add("Is32June", "Is32June")
            tableMapping.ColumnMappings.Add("Is32July", "Is32July")
            tableMapping.ColumnMappings.Add("Is32Aug", "Is32Aug")
            tableMapping.ColumnMappings.Add("Is32Sep", "Is32Sep")
            tableMapping.ColumnMappings.Add("Is32Oct", "Is32Oct")
            tableMapping.ColumnMappings.Add("Is32Nov", "Is32Nov")
            tableMapping.ColumnMappings.Add("Is32Dec", "Is32Dec")
            tableMapping.ColumnMappings.Add("L33_FirstName", "L33_FirstName")
            tableMapping.ColumnMappings.Add("L33_MI", "L33_MI")
            tableMapping.ColumnMappings.Add("L33_LastName", "L33_LastName")
            tableMapping.ColumnMappings.Add("L33_Suffix", "L33_Suffix")
            tableMapping.ColumnMappings.Add("L33_TIN", "L33_TIN")
            tableMapping.ColumnMappings.Add("Is33AllMonths", "Is33AllMonths")
            tableMapping.ColumnMappings.Add("Is33Jan", "Is33Jan")
            tableMapping.ColumnMappings.Add("Is33Feb", "Is33Feb")
            tableMapping.ColumnMappings.Add("Is33Mar", "Is33Mar")
            tableMapping.ColumnMappings.Add("Is33April", "Is33April")
            tableMapping.ColumnMappings.Add("Is33May", "Is33May")
            tableMapping.ColumnMappings.Add("Is33June", "Is33June")
            tableMapping.ColumnMappings.Add("Is33July", "Is33July")
            tableMapping.ColumnMappings.Add("Is33Aug", "Is33Aug")
            tableMapping.ColumnMappings.Add("Is33Sep", "Is33Sep")
            tableMapping.ColumnMappings.Add("Is33Oct", "Is33Oct")
            tableMapping.ColumnMappings.Add("Is33Nov", "Is33Nov")
            tableMapping.ColumnMappings.Add("Is33Dec", "Is33Dec")
            tableMapping.ColumnMappings.Add("L34_FirstName", "L34_FirstName")
            tableMapping.ColumnMappings.Add("L34_MI", "L34_MI")
            tableMapping.ColumnMappings.Add("L34_LastName", "L34_LastName")
            tableMapping.ColumnMappings.Add("L34_Suffix", "L34_Suffix")
            tableMapping.ColumnMappings.Add("L34_TIN", "L34_TIN")
            tableMapping.ColumnMappings.Add("Is34AllMonths", "Is34AllMonths")
            tableMapping.ColumnMappings.Add("Is34Jan", "Is34Jan")
            tableMapping.ColumnMappings.Add("Is34Feb", "Is34Feb")
            tableMapping.ColumnMappings.Add("Is34Mar", "Is34Mar")
            tableMapping.ColumnMappings.Add("Is34April", "Is34April")
            tableMapping.ColumnMappings.Add("Is34May", "Is34May")
            tableMapping.ColumnMappings.Add("Is34June", "Is34June")
            tableMapping.ColumnMappings.Add("Is34July", "Is34July")
            tableMapping.ColumnMappings.Add("Is34Aug", "Is34Aug")
            tableMapping.ColumnMappings.Add("Is34Sep", "Is34Sep")
            tableMapping.ColumnMappings.Add("Is34Oct", "Is34Oct")
            tableMapping.ColumnMappings.Add("Is34Nov", "Is34Nov")
            tableMapping.ColumnMappings.Add("Is34Dec", "Is34Dec")
            tableMapping.ColumnMappings.Add("L35_FirstName", "L35_FirstName")
            tableMapping.ColumnMappings.Add("L35_MI", "L35_MI")
            tableMapping.ColumnMappings.Add("L35_LastName", "L35_LastName")
            tableMapping.ColumnMappings.Add("L35_Suffix", "L35_Suffix")
            tableMapping.ColumnMappings.Add("L35_TIN", "L35_TIN")
            tableMapping.ColumnMappings.Add("Is35AllMonths", "Is35AllMonths")
            tableMapping.ColumnMappings.Add("Is35Jan", "Is35Jan")
            tableMapping.ColumnMappings.Add("Is35Feb", "Is35Feb")
            tableMapping.ColumnMappings.Add("Is35Mar", "Is35Mar")
            tableMapping.ColumnMappings.Add("Is35April", "Is35April")
            tableMapping.ColumnMappings.Add("Is35May", "Is35May")
            tableMapping.ColumnMappings.Add("Is35June", "Is35June")
            tableMapping.ColumnMappings.Add("Is35July", "Is35July")
            tableMapping.ColumnMappings.Add("Is35Aug", "Is35Aug")
            tableMapping.ColumnMappings.Add("Is35Sep", "Is35Sep")
            tableMapping.ColumnMappings.Add("Is35Oct", "Is35Oct")
            tableMapping.ColumnMappings.Add("Is35Nov", "Is35Nov")
            tableMapping.ColumnMappings.Add("Is35Dec", "Is35Dec")
            tableMapping.ColumnMappings.Add("L36_FirstName", "L36_FirstName")
            tableMapping.ColumnMappings.Add("L36_MI", "L36_MI")
            tableMapping.ColumnMappings.Add("L36_LastName", "L36_LastName")
            tableMapping.ColumnMappings.Add("L36_Suffix", "L36_Suffix")
            tableMapping.ColumnMappings.Add("L36_TIN", "L36_TIN")
            tableMapping.ColumnMappings.Add("Is36AllMonths", "Is36AllMonths")
            tableMapping.ColumnMappings.Add("Is36Jan", "Is36Jan")
            tableMapping.ColumnMappings.Add("Is36Feb", "Is36Feb")
            tableMapping.ColumnMappings.Add("Is36Mar", "Is36Mar")
            tableMapping.ColumnMappings.Add("Is36April", "Is36April")
            tableMapping.ColumnMappings.Add("Is36May", "Is36May")
            tableMapping.ColumnMappings.Add("Is36June", "Is36June")
            tableMapping.ColumnMappings.Add("Is36July", "Is36July")
            tableMapping.ColumnMappings.Add("Is36Aug", "Is36Aug")
            tableMapping.ColumnMappings.Add("Is36Sep", "Is36Sep")
            tableMapping.ColumnMappings.Add("Is36Oct", "Is36Oct")
            tableMapping.ColumnMappings.Add("Is36Nov", "Is36Nov")
            tableMapping.ColumnMappings.Add("Is36Dec", "Is36Dec")
            tableMapping.ColumnMappings.Add("L37_FirstName", "L37_FirstName")
            tableMapping.ColumnMappings.Add("L37_MI", "L37_MI")
            tableMapping.ColumnMappings.Add("L37_LastName", "L37_LastName")
            tableMapping.ColumnMappings.Add("L37_Suffix", "L37_Suffix")
            tableMapping.ColumnMappings.Add("L37_TIN", "L37_TIN")
            tableMapping.ColumnMappings.Add("Is37AllMonths", "Is37AllMonths")
            tableMapping.ColumnMappings.Add("Is37Jan", "Is37Jan")
            tableMapping.ColumnMappings.Add("Is37Feb", "Is37Feb")
            tableMapping.ColumnMappings.Add("Is37Mar", "Is37Mar")
            tableMapping.ColumnMappings.Add("Is37April", "Is37April")
            tableMapping.ColumnMappings.Add("Is37May", "Is37May")
            tableMapping.ColumnMappings.Add("Is37June", "Is37June")
            tableMapping.ColumnMappings.Add("Is37July", "Is37July")
            tableMapping.ColumnMappings.Add("Is37Aug", "Is37Aug")
            tableMapping.ColumnMappings.Add("Is37Sep", "Is37Sep")
            tableMapping.ColumnMappings.Add("Is37Oct", "Is37Oct")
            tableMapping.ColumnMappings.Add("Is37Nov", "Is37Nov")
            tableMapping.ColumnMappings.Add("Is37Dec", "Is37Dec")
            tableMapping.ColumnMappings.Add("L38_FirstName", "L38_FirstName")
            tableMapping.ColumnMappings.Add("L38_MI", "L38_MI")
            tableMapping.ColumnMappings.Add("L38_LastName", "L38_LastName")
            tableMapping.ColumnMappings.Add("L38_Suffix", "L38_Suffix")
            tableMapping.ColumnMappings.Add("L38_TIN", "L38_TIN")
            tableMapping.ColumnMappings.Add("Is38AllMonths", "Is38AllMonths")
            tableMapping.ColumnMappings.Add("Is38Jan", "Is38Jan")
            tableMapping.ColumnMappings.Add("Is38Feb", "Is38Feb")
            tableMapping.ColumnMappings.Add("Is38Mar", "Is38Mar")
            tableMapping.ColumnMappings.Add("Is38April", "Is38April")
            tableMapping.ColumnMappings.Add("Is38May", "Is38May")
            tableMapping.ColumnMappings.Add("Is38June", "Is38June")
            tableMapping.ColumnMappings.Add("Is38July", "Is38July")
            tableMapping.ColumnMappings.Add("Is38Aug", "Is38Aug")
            tableMapping.ColumnMappings.Add("Is38Sep", "Is38Sep")
            tableMapping.ColumnMappings.Add("Is38Oct", "Is38Oct")
            tableMapping.ColumnMappings.Add("Is38Nov", "Is38Nov")
            tableMapping.ColumnMappings.Add("Is38Dec", "Is38Dec")
            tableMapping.ColumnMappings.Add("L39_FirstName", "L39_FirstName")
            tableMapping.ColumnMappings.Add("L39_MI", "L39_MI")
            tableMapping.ColumnMappings.Add("L39_LastName", "L39_LastName")
            tableMapping.ColumnMappings.Add("L39_Suffix", "L39_Suffix")
            tableMapping.ColumnMappings.Add("L39_TIN", "L39_TIN")
            tableMapping.ColumnMappings.Add("Is39AllMonths", "Is39AllMonths")
            tableMapping.ColumnMappings.Add("Is39Jan", "Is39Jan")
            tableMapping.ColumnMappings.Add("Is39Feb", "Is39Feb")
            tableMapping.ColumnMappings.Add("Is39Mar", "Is39Mar")
            tableMapping.ColumnMappings.Add("Is39April", "Is39April")
            tableMapping.ColumnMappings.Add("Is39May", "Is39May")
            tableMapping.ColumnMappings.Add("Is39June", "Is39June")
            tableMapping.ColumnMappings.Add("Is39July", "Is39July")
            tableMapping.ColumnMappings.Add("Is39Aug", "Is39Aug")
            tableMapping.ColumnMappings.Add("Is39Sep", "Is39Sep")
            tableMapping.ColumnMappings.Add("Is39Oct", "Is39Oct")
            tableMapping.ColumnMappings.Add("Is39Nov", "Is39Nov")
            tableMapping.ColumnMappings.Add("Is39Dec", "Is39Dec")
            tableMapping.ColumnMappings.Add("L40_FirstName", "L40_FirstName")
            tableMapping.ColumnMappings.Add("L40_MI", "L40_MI")
            tableMapping.ColumnMappings.Add("L40_LastName", "L40_LastName")
            tableMapping.ColumnMappings.Add("L40_Suffix", "L40_Suffix")
            tableMapping.ColumnMappings.Add("L40_TIN", "L40_TIN")
            tableMapping.ColumnMappings.Add("Is40AllMonths", "Is40AllMonths")
            tableMapping.ColumnMappings.Add("Is40Jan", "Is40Jan")
            tableMapping.ColumnMappings.Add("Is40Feb", "Is40Feb")
            tableMapping.ColumnMappings.Add("Is40Mar", "Is40Mar")
            tableMapping.ColumnMappings.Add("Is40April", "Is40April")
            tableMapping.ColumnMappings.Add("Is40May", "Is40May")
            tableMapping.ColumnMappings.Add("Is40June", "Is40June")
            tableMapping.ColumnMappings.Add("Is40July", "Is40July")
            tableMapping.ColumnMappings.Add("Is40Aug", "Is40Aug")
            tableMapping.ColumnMappings.Add("Is40Sep", "Is40Sep")
            tableMapping.ColumnMappings.Add("Is40Oct", "Is40Oct")
            tableMapping.ColumnMappings.Add("Is40Nov", "Is40Nov")
            tableMapping.ColumnMappings.Add("Is40Dec", "Is40Dec")
            tableMapping.ColumnMappings.Add("IsPrinted", "IsPrinted")
            tableMapping.ColumnMappings.Add("ClientId", "ClientId")
            tableMapping.ColumnMappings.Add("IsCalviTro", "IsCalviTro")
            tableMapping.ColumnMappings.Add("IsFinished", "IsFinished")
            tableMapping.ColumnMappings.Add("RecipientDob", "RecipientDob")
            tableMapping.ColumnMappings.Add("L23_Dob", "L23_Dob")
            tableMapping.ColumnMappings.Add("L24_Dob", "L24_Dob")
            tableMapping.ColumnMappings.Add("L25_Dob", "L25_Dob")
            tableMapping.ColumnMappings.Add("L26_Dob", "L26_Dob")
            tableMapping.ColumnMappings.Add("L27_Dob", "L27_Dob")
            tableMapping.ColumnMappings.Add("L28_Dob", "L28_Dob")
            tableMapping.ColumnMappings.Add("L29_Dob", "L29_Dob")
            tableMapping.ColumnMappings.Add("L30_Dob", "L30_Dob")
            tableMapping.ColumnMappings.Add("L31_Dob", "L31_Dob")
            tableMapping.ColumnMappings.Add("L32_Dob", "L32_Dob")
            tableMapping.ColumnMappings.Add("L33_Dob", "L33_Dob")
            tableMapping.ColumnMappings.Add("L34_Dob", "L34_Dob")
            tableMapping.ColumnMappings.Add("L35_Dob", "L35_Dob")
            tableMapping.ColumnMappings.Add("L36_Dob", "L36_Dob")
            tableMapping.ColumnMappings.Add("L37_Dob", "L37_Dob")
            tableMapping.ColumnMappings.Add("L38_Dob", "L38_Dob")
            tableMapping.ColumnMappings.Add("L39_Dob", "L39_Dob")
            tableMapping.ColumnMappings.Add("L40_Dob", "L40_Dob")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoft"& _ 
                "ware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS "& _ 
                "Location,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS"& _ 
                " P_ADDRLN1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS"& _ 
                " FilerCity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   FilerEntity.AddressStateOrProvince AS FilerState,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                " FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS "& _ 
                "FilerZip,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   FilerEntity.Phone,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   RecipientEntity.Ta"& _ 
                "xId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   RecipientEntity."& _ 
                "PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   R"& _ 
                "ecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFI"& _ 
                "X,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS Re"& _ 
                "cAddress1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntit"& _ 
                "y.AddressCity AS RecCity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   RecipientEntity.AddressStateOrProvince AS R"& _ 
                "ecState,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity."& _ 
                "AddressPostalCode AS RecZip,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   IfNull(b95.RecipientDob, '') AS RecipientDob,"& _ 
                " b95.OriginCoverage,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.EmployerName, b95.EmployerEin, b95.EmployerStreet, b"& _ 
                "95.EmployerCity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.EmployerState, b95.EmployerPostal,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "           b95.L23_FirstName, b95.L23_MI, b95.L23_LastName, b95.L23_Suffix, "& _ 
                "b95.L23_TIN, ifnull(b95.L23_Dob, '') AS L23_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is23AllMonths, b95.Is23Jan,"& _ 
                " b95.Is23Feb, b95.Is23Mar, b95.Is23April, b95.Is23May, b95.Is23June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "b95.Is23July, b95.Is23Aug, b95.Is23Sep, b95.Is23Oct, b95.Is23Nov, b95.Is23Dec,"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L24_FirstName, b95.L24_MI, b95.L24_LastName, b95.L24_Suffix, b"& _ 
                "95.L24_TIN, IfNull(b95.L24_Dob, '') AS L24_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is24AllMonths, b95.Is24Jan,"& _ 
                " b95.Is24Feb, b95.Is24Mar, b95.Is24April, b95.Is24May, b95.Is24June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "b95.Is24July, b95.Is24Aug, b95.Is24Sep, b95.Is24Oct, b95.Is24Nov, b95.Is24Dec,"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L25_FirstName, b95.L25_MI, b95.L25_LastName, b95.L25_Suffix, b"& _ 
                "95.L25_TIN, IfNull(b95.L25_Dob, '') AS L25_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is25AllMonths, b95.Is25"& _ 
                "Jan, b95.Is25Feb, b95.Is25Mar, b95.Is25April, b95.Is25May, b95.Is25June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95"& _ 
                ".Is25July, b95.Is25Aug, b95.Is25Sep, b95.Is25Oct, b95.Is25Nov, b95.Is25Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b9"& _ 
                "5.L26_FirstName, b95.L26_MI, b95.L26_LastName, b95.L26_Suffix, b95.L26_TIN, IfNull("& _ 
                "b95.L26_Dob, '') AS L26_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is26AllMonths, b95.Is26Jan, b95.Is26Feb, b95.Is"& _ 
                "26Mar, b95.Is26April, b95.Is26May, b95.Is26June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is26July, b95.Is26Aug, b95.Is2"& _ 
                "6Sep, b95.Is26Oct, b95.Is26Nov, b95.Is26Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L27_FirstName, b95.L27_MI, b95.L2"& _ 
                "7_LastName, b95.L27_Suffix, b95.L27_TIN, IfNull(b95.L27_Dob, '') AS L27_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b9"& _ 
                "5.Is27AllMonths, b95.Is27Jan, b95.Is27Feb, b95.Is27Mar, b95.Is27April, b95.Is27May"& _ 
                ", b95.Is27June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is27July, b95.Is27Aug, b95.Is27Sep, b95.Is27Oct, b95.Is27Nov, b95"& _ 
                ".Is27Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L28_FirstName, b95.L28_MI, b95.L28_LastName, b95.L28_Suffix, b95.L"& _ 
                "28_TIN, IfNull(b95.L28_Dob, '') AS L28_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is28AllMonths, b95.Is28Jan, b95.I"& _ 
                "s28Feb, b95.Is28Mar, b95.Is28April, b95.Is28May, b95.Is28June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is28July, b95"& _ 
                ".Is28Aug, b95.Is28Sep, b95.Is28Oct, b95.Is28Nov, b95.Is28Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L29_FirstName, b"& _ 
                "95.L29_MI, b95.L29_LastName, b95.L29_Suffix, b95.L29_TIN, IfNull(b95.L29_Dob, '') "& _ 
                "AS L29_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is29AllMonths, b95.Is29Jan, b95.Is29Feb, b95.Is29Mar, b95.Is29A"& _ 
                "pril, b95.Is29May, b95.Is29June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is29July, b95.Is29Aug, b95.Is29Sep, b95.Is29"& _ 
                "Oct, b95.Is29Nov, b95.Is29Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L30_FirstName, b95.L30_MI, b95.L30_LastName, b"& _ 
                "95.L30_Suffix, b95.L30_TIN, IfNull(b95.L30_Dob, '') AS L30_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is30AllMon"& _ 
                "ths, b95.Is30Jan, b95.Is30Feb, b95.Is30Mar, b95.Is30April, b95.Is30May, b95.Is30J"& _ 
                "une,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is30July, b95.Is30Aug, b95.Is30Sep, b95.Is30Oct, b95.Is30Nov,"& _ 
                " b95.Is30Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L31_FirstName, b95.L31_MI, b95.L31_LastName, b95.L31_Suffix"& _ 
                ", b95.L31_TIN, IfNull(b95.L31_Dob, '') AS L31_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is31AllMonths, b95.I"& _ 
                "s31Jan, b95.Is31Feb, b95.Is31Mar, b95.Is31April, b95.Is31May, b95.Is31June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "  b95.Is31July, b95.Is31Aug, b95.Is31Sep, b95.Is31Oct, b95.Is31Nov, b95.Is31Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "           b95.L32_FirstName, b95.L32_MI, b95.L32_LastName, b95.L32_Suffix, "& _ 
                "b95.L32_TIN, IfNull(b95.L32_Dob, '') AS L32_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is32AllMonths, b95.Is32"& _ 
                "Jan, b95.Is32Feb, b95.Is32Mar, b95.Is32April, b95.Is32May, b95.Is32June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b9"& _ 
                "5.Is32July, b95.Is32Aug, b95.Is32Sep, b95.Is32Oct, b95.Is32Nov, b95.Is32Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95"& _ 
                ".L33_FirstName, b95.L33_MI, b95.L33_LastName, b95.L33_Suffix, b95.L33_TIN, IfNull("& _ 
                "b95.L33_Dob, '') AS L33_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is33AllMonths, b95.Is33Jan, b95.Is33Feb, b95.Is"& _ 
                "33Mar, b95.Is33April, b95.Is33May, b95.Is33June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is33July, b95.Is33Aug, b95.Is3"& _ 
                "3Sep, b95.Is33Oct, b95.Is33Nov, b95.Is33Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L34_FirstName, b95.L34_MI, b95.L3"& _ 
                "4_LastName, b95.L34_Suffix, b95.L34_TIN, IfNull(b95.L34_Dob, '') AS L34_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "b95.Is34AllMonths, b95.Is34Jan, b95.Is34Feb, b95.Is34Mar, b95.Is34April, b95.Is34"& _ 
                "May, b95.Is34June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is34July, b95.Is34Aug, b95.Is34Sep, b95.Is34Oct, b95.Is34Nov"& _ 
                ", b95.Is34Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L35_FirstName, b95.L35_MI, b95.L35_LastName, b95.L35_Suffix,"& _ 
                " b95.L35_TIN, IfNull(b95.L35_Dob, '') AS L35_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is35AllMonths, b95.Is35Jan"& _ 
                ", b95.Is35Feb, b95.Is35Mar, b95.Is35April, b95.Is35May, b95.Is35June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is35Jul"& _ 
                "y, b95.Is35Aug, b95.Is35Sep, b95.Is35Oct, b95.Is35Nov, b95.Is35Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L"& _ 
                "36_FirstName, b95.L36_MI, b95.L36_LastName, b95.L36_Suffix, b95.L36_TIN, IfNull(b9"& _ 
                "5.L36_Dob, '') AS L36_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is36AllMonths, b95.Is36Jan, b95.Is36Feb, b95.Is36Mar"& _ 
                ", b95.Is36April, b95.Is36May, b95.Is36June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is36July, b95.Is36Aug, b95.Is36Sep"& _ 
                ", b95.Is36Oct, b95.Is36Nov, b95.Is36Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L37_FirstName, b95.L37_MI, b95.L37_L"& _ 
                "astName, b95.L37_Suffix, b95.L37_TIN, IfNull(b95.L37_Dob, '') AS L37_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is3"& _ 
                "7AllMonths, b95.Is37Jan, b95.Is37Feb, b95.Is37Mar, b95.Is37April, b95.Is37May, b95"& _ 
                ".Is37June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is37July, b95.Is37Aug, b95.Is37Sep, b95.Is37Oct, b95.Is37Nov, "& _ 
                "b95.Is37Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L38_FirstName, b95.L38_MI, b95.L38_LastName, b95.L38_Suffix, "& _ 
                "b95.L38_TIN, IfNull(b95.L38_Dob, '') AS L38_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is38AllMonths, b95.Is38Jan, b9"& _ 
                "5.Is38Feb, b95.Is38Mar, b95.Is38April, b95.Is38May, b95.Is38June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is38July,"& _ 
                " b95.Is38Aug, b95.Is38Sep, b95.Is38Oct, b95.Is38Nov, b95.Is38Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L39_FirstName,"& _ 
                " b95.L39_MI, b95.L39_LastName, b95.L39_Suffix, b95.L39_TIN, IfNull(b95.L39_Dob, ''"& _ 
                ") AS L39_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is39AllMonths, b95.Is39Jan, b95.Is39Feb, b95.Is39Mar, b9"& _ 
                "5.Is39April, b95.Is39May, b95.Is39June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is39July, b95.Is39Aug, b95.Is39S"& _ 
                "ep, b95.Is39Oct, b95.Is39Nov, b95.Is39Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.L40_FirstName, b95.L40_MI, b95.L4"& _ 
                "0_LastName, b95.L40_Suffix, b95.L40_TIN, IfNull(b95.L40_Dob, '') AS L40_Dob,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "         b95.Is40AllMonths, b95.Is40Jan, b95.Is40Feb, b95.Is40Mar, b95.Is40Apr"& _ 
                "il, b95.Is40May, b95.Is40June,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.Is40July, b95.Is40Aug, b95.Is40Sep, b95.Is4"& _ 
                "0Oct, b95.Is40Nov, b95.Is40Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   b95.IsVoid, b95.IsCorrected, b95.IsPrinted, b95"& _ 
                ".ClientId, b95.IsCalviTro, b95.IsFinished"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              FROM BusinessEntity AS RecipientEntity"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   Recipient ON Recipient"& _ 
                "Entity.Id = Recipient.RecipientEntityId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "Filer ON Recipient.FilerId = Filer.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   IrsFormData1095B AS b95 ON Recipient.Id = b95.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" "& _ 
                "            WHERE (b95.IsFinished = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             ORDER BY P_NAME, R_FNAME, R_SSN"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1095BPerRecipientPerFilerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1095BPerRecipientPerFilerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.viewForm1095BPerRecipientPerFilerDataTable = New DataSetReports.viewForm1095BPerRecipientPerFilerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
