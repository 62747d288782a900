Option Strict Off
Option Explicit On

Namespace DataSetReportsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class viewForm1095CPerRecipientPerFilerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viewForm1095CPerRecipientPerFiler"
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
            tableMapping.ColumnMappings.Add("IsPrinted", "IsPrinted")
            tableMapping.ColumnMappings.Add("ClientId", "ClientId")
            tableMapping.ColumnMappings.Add("IsCalviTro", "IsCalviTro")
            tableMapping.ColumnMappings.Add("IsFinished", "IsFinished")
            tableMapping.ColumnMappings.Add("L23_Dob", "L23_Dob")
            tableMapping.ColumnMappings.Add("L24_Dob", "L24_Dob")
            tableMapping.ColumnMappings.Add("L25_Dob", "L25_Dob")
            tableMapping.ColumnMappings.Add("L26_Dob", "L26_Dob")
            tableMapping.ColumnMappings.Add("L27_Dob", "L27_Dob")
            tableMapping.ColumnMappings.Add("L28_Dob", "L28_Dob")
            tableMapping.ColumnMappings.Add("L29_Dob", "L29_Dob")
            tableMapping.ColumnMappings.Add("L30_Dob", "L30_Dob")
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("IsCOVERAGE", "IsCOVERAGE")
            tableMapping.ColumnMappings.Add("CurrentAge", "CurrentAge")
            tableMapping.ColumnMappings.Add("StartMonth", "StartMonth")
            tableMapping.ColumnMappings.Add("CoverageAllMonths", "CoverageAllMonths")
            tableMapping.ColumnMappings.Add("CoverageJan", "CoverageJan")
            tableMapping.ColumnMappings.Add("CoverageFeb", "CoverageFeb")
            tableMapping.ColumnMappings.Add("CoverageMar", "CoverageMar")
            tableMapping.ColumnMappings.Add("CoverageApril", "CoverageApril")
            tableMapping.ColumnMappings.Add("CoverageMay", "CoverageMay")
            tableMapping.ColumnMappings.Add("CoverageJune", "CoverageJune")
            tableMapping.ColumnMappings.Add("CoverageJuly", "CoverageJuly")
            tableMapping.ColumnMappings.Add("CoverageAug", "CoverageAug")
            tableMapping.ColumnMappings.Add("CoverageSep", "CoverageSep")
            tableMapping.ColumnMappings.Add("CoverageOct", "CoverageOct")
            tableMapping.ColumnMappings.Add("CoverageNov", "CoverageNov")
            tableMapping.ColumnMappings.Add("CoverageDec", "CoverageDec")
            tableMapping.ColumnMappings.Add("ContributionAllMonths", "ContributionAllMonths")
            tableMapping.ColumnMappings.Add("ContributionJan", "ContributionJan")
            tableMapping.ColumnMappings.Add("ContributionFeb", "ContributionFeb")
            tableMapping.ColumnMappings.Add("ContributionMar", "ContributionMar")
            tableMapping.ColumnMappings.Add("ContributionApril", "ContributionApril")
            tableMapping.ColumnMappings.Add("ContributionMay", "ContributionMay")
            tableMapping.ColumnMappings.Add("ContributionJune", "ContributionJune")
            tableMapping.ColumnMappings.Add("ContributionJuly", "ContributionJuly")
            tableMapping.ColumnMappings.Add("ContributionAug", "ContributionAug")
            tableMapping.ColumnMappings.Add("ContributionSep", "ContributionSep")
            tableMapping.ColumnMappings.Add("ContributionOct", "ContributionOct")
            tableMapping.ColumnMappings.Add("ContributionNov", "ContributionNov")
            tableMapping.ColumnMappings.Add("ContributionDec", "ContributionDec")
            tableMapping.ColumnMappings.Add("Section4980hAllMonths", "Section4980hAllMonths")
            tableMapping.ColumnMappings.Add("Section4980hJan", "Section4980hJan")
            tableMapping.ColumnMappings.Add("Section4980hFeb", "Section4980hFeb")
            tableMapping.ColumnMappings.Add("Section4980hMar", "Section4980hMar")
            tableMapping.ColumnMappings.Add("Section4980hApril", "Section4980hApril")
            tableMapping.ColumnMappings.Add("Section4980hMay", "Section4980hMay")
            tableMapping.ColumnMappings.Add("Section4980hJune", "Section4980hJune")
            tableMapping.ColumnMappings.Add("Section4980hJuly", "Section4980hJuly")
            tableMapping.ColumnMappings.Add("Section4980hAug", "Section4980hAug")
            tableMapping.ColumnMappings.Add("Section4980hSep", "Section4980hSep")
            tableMapping.ColumnMappings.Add("Section4980hOct", "Section4980hOct")
            tableMapping.ColumnMappings.Add("Section4980hNov", "Section4980hNov")
            tableMapping.ColumnMappings.Add("Section4980hDec", "Section4980hDec")
            tableMapping.ColumnMappings.Add("ZipCodeAllMonths", "ZipCodeAllMonths")
            tableMapping.ColumnMappings.Add("ZipCodeJan", "ZipCodeJan")
            tableMapping.ColumnMappings.Add("ZipCodeFeb", "ZipCodeFeb")
            tableMapping.ColumnMappings.Add("ZipCodeMar", "ZipCodeMar")
            tableMapping.ColumnMappings.Add("ZipCodeApr", "ZipCodeApr")
            tableMapping.ColumnMappings.Add("ZipCodeMay", "ZipCodeMay")
            tableMapping.ColumnMappings.Add("ZipCodeJune", "ZipCodeJune")
            tableMapping.ColumnMappings.Add("ZipCodeJuly", "ZipCodeJuly")
            tableMapping.ColumnMappings.Add("ZipCodeAug", "ZipCodeAug")
            tableMapping.ColumnMappings.Add("ZipCodeSep", "ZipCodeSep")
            tableMapping.ColumnMappings.Add("ZipCodeOct", "ZipCodeOct")
            tableMapping.ColumnMappings.Add("ZipCodeNov", "ZipCodeNov")
            tableMapping.ColumnMappings.Add("ZipCodeDec", "ZipCodeDec")
            tableMapping.ColumnMappings.Add("L18_FirstName", "L18_FirstName")
            tableMapping.ColumnMappings.Add("L18_MI", "L18_MI")
            tableMapping.ColumnMappings.Add("L18_LastName", "L18_LastName")
            tableMapping.ColumnMappings.Add("L18_Suffix", "L18_Suffix")
            tableMapping.ColumnMappings.Add("L18_TIN", "L18_TIN")
            tableMapping.ColumnMappings.Add("L18_Dob", "L18_Dob")
            tableMapping.ColumnMappings.Add("Is18AllMonths", "Is18AllMonths")
            tableMapping.ColumnMappings.Add("Is18Jan", "Is18Jan")
            tableMapping.ColumnMappings.Add("Is18Feb", "Is18Feb")
            tableMapping.ColumnMappings.Add("Is18Mar", "Is18Mar")
            tableMapping.ColumnMappings.Add("Is18April", "Is18April")
            tableMapping.ColumnMappings.Add("Is18May", "Is18May")
            tableMapping.ColumnMappings.Add("Is18June", "Is18June")
            tableMapping.ColumnMappings.Add("Is18July", "Is18July")
            tableMapping.ColumnMappings.Add("Is18Aug", "Is18Aug")
            tableMapping.ColumnMappings.Add("Is18Sep", "Is18Sep")
            tableMapping.ColumnMappings.Add("Is18Oct", "Is18Oct")
            tableMapping.ColumnMappings.Add("Is18Nov", "Is18Nov")
            tableMapping.ColumnMappings.Add("Is18Dec", "Is18Dec")
            tableMapping.ColumnMappings.Add("L19_FirstName", "L19_FirstName")
            tableMapping.ColumnMappings.Add("L19_MI", "L19_MI")
            tableMapping.ColumnMappings.Add("L19_LastName", "L19_LastName")
            tableMapping.ColumnMappings.Add("L19_Suffix", "L19_Suffix")
            tableMapping.ColumnMappings.Add("L19_TIN", "L19_TIN")
            tableMapping.ColumnMappings.Add("L19_Dob", "L19_Dob")
            tableMapping.ColumnMappings.Add("Is19AllMonths", "Is19AllMonths")
            tableMapping.ColumnMappings.Add("Is19Jan", "Is19Jan")
            tableMapping.ColumnMappings.Add("Is19Feb", "Is19Feb")
            tableMapping.ColumnMappings.Add("Is19Mar", "Is19Mar")
            tableMapping.ColumnMappings.Add("Is19April", "Is19April")
            tableMapping.ColumnMappings.Add("Is19May", "Is19May")
            tableMapping.ColumnMappings.Add("Is19June", "Is19June")
            tableMapping.ColumnMappings.Add("Is19July", "Is19July")
            tableMapping.ColumnMappings.Add("Is19Aug", "Is19Aug")
            tableMapping.ColumnMappings.Add("Is19Sep", "Is19Sep")
            tableMapping.ColumnMappings.Add("Is19Oct", "Is19Oct")
            tableMapping.ColumnMappings.Add("Is19Nov", "Is19Nov")
            tableMapping.ColumnMappings.Add("Is19Dec", "Is19Dec")
            tableMapping.ColumnMappings.Add("L20_FirstName", "L20_FirstName")
            tableMapping.ColumnMappings.Add("L20_MI", "L20_MI")
            tableMapping.ColumnMappings.Add("L20_LastName", "L20_LastName")
            tableMapping.ColumnMappings.Add("L20_Suffix", "L20_Suffix")
            tableMapping.ColumnMappings.Add("L20_TIN", "L20_TIN")
            tableMapping.ColumnMappings.Add("L20_Dob", "L20_Dob")
            tableMapping.ColumnMappings.Add("Is20AllMonths", "Is20AllMonths")
            tableMapping.ColumnMappings.Add("Is20Jan", "Is20Jan")
            tableMapping.ColumnMappings.Add("Is20Feb", "Is20Feb")
            tableMapping.ColumnMappings.Add("Is20Mar", "Is20Mar")
            tableMapping.ColumnMappings.Add("Is20April", "Is20April")
            tableMapping.ColumnMappings.Add("Is20May", "Is20May")
            tableMapping.ColumnMappings.Add("Is20June", "Is20June")
            tableMapping.ColumnMappings.Add("Is20July", "Is20July")
            tableMapping.ColumnMappings.Add("Is20Aug", "Is20Aug")
            tableMapping.ColumnMappings.Add("Is20Sep", "Is20Sep")
            tableMapping.ColumnMappings.Add("Is20Oct", "Is20Oct")
            tableMapping.ColumnMappings.Add("Is20Nov", "Is20Nov")
            tableMapping.ColumnMappings.Add("Is20Dec", "Is20Dec")
            tableMapping.ColumnMappings.Add("L21_FirstName", "L21_FirstName")
            tableMapping.ColumnMappings.Add("L21_MI", "L21_MI")
            tableMapping.ColumnMappings.Add("L21_LastName", "L21_LastName")
            tableMapping.ColumnMappings.Add("L21_Suffix", "L21_Suffix")
            tableMapping.ColumnMappings.Add("L21_TIN", "L21_TIN")
            tableMapping.ColumnMappings.Add("L21_Dob", "L21_Dob")
            tableMapping.ColumnMappings.Add("Is21AllMonths", "Is21AllMonths")
            tableMapping.ColumnMappings.Add("Is21Jan", "Is21Jan")
            tableMapping.ColumnMappings.Add("Is21Feb", "Is21Feb")
            tableMapping.ColumnMappings.Add("Is21Mar", "Is21Mar")
            tableMapping.ColumnMappings.Add("Is21April", "Is21April")
            tableMapping.ColumnMappings.Add("Is21May", "Is21May")
            tableMapping.ColumnMappings.Add("Is21June", "Is21June")
            tableMapping.ColumnMappings.Add("Is21July", "Is21July")
            tableMapping.ColumnMappings.Add("Is21Aug", "Is21Aug")
            tableMapping.ColumnMappings.Add("Is21Sep", "Is21Sep")
            tableMapping.ColumnMappings.Add("Is21Oct", "Is21Oct")
            tableMapping.ColumnMappings.Add("Is21Nov", "Is21Nov")
            tableMapping.ColumnMappings.Add("Is21Dec", "Is21Dec")
            tableMapping.ColumnMappings.Add("L22_FirstName", "L22_FirstName")
            tableMapping.ColumnMappings.Add("L22_MI", "L22_MI")
            tableMapping.ColumnMappings.Add("L22_LastName", "L22_LastName")
            tableMapping.ColumnMappings.Add("L22_Suffix", "L22_Suffix")
            tableMapping.ColumnMappings.Add("L22_TIN", "L22_TIN")
            tableMapping.ColumnMappings.Add("L22_Dob", "L22_Dob")
            tableMapping.ColumnMappings.Add("Is22AllMonths", "Is22AllMonths")
            tableMapping.ColumnMappings.Add("Is22Jan", "Is22Jan")
            tableMapping.ColumnMappings.Add("Is22Feb", "Is22Feb")
            tableMapping.ColumnMappings.Add("Is22Mar", "Is22Mar")
            tableMapping.ColumnMappings.Add("Is22April", "Is22April")
            tableMapping.ColumnMappings.Add("Is22May", "Is22May")
            tableMapping.ColumnMappings.Add("Is22June", "Is22June")
            tableMapping.ColumnMappings.Add("Is22July", "Is22July")
            tableMapping.ColumnMappings.Add("Is22Aug", "Is22Aug")
            tableMapping.ColumnMappings.Add("Is22Sep", "Is22Sep")
            tableMapping.ColumnMappings.Add("Is22Oct", "Is22Oct")
            tableMapping.ColumnMappings.Add("Is22Nov", "Is22Nov")
            tableMapping.ColumnMappings.Add("Is22Dec", "Is22Dec")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoftwa"& _ 
                "re.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        RecipientEntity.Id, Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS"& _ 
                " P_NAME, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Locat"& _ 
                "ion, FilerEntity.TaxId AS FEDERALID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS"& _ 
                " P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProv"& _ 
                "ince AS FilerState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode "& _ 
                "AS FilerZip, FilerEntity.Phone, RecipientEntity.TaxId AS R_SSN, RecipientEntity."& _ 
                "EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameMiddle AS R_M"& _ 
                "NAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, RecipientEntity.AddressStreetL"& _ 
                "ine1 AS RecAddress1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity"& _ 
                " AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostal"& _ 
                "Code AS RecZip, Recipient.Id AS PERSID, c95.IsCOVERAGE, c95.CurrentAge, c95.Star"& _ 
                "tMonth, c95.CoverageAllMonths, c95.CoverageJan, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.CoverageFeb, c95.CoverageMar, c95.CoverageApril, c95.CoverageMay, c95.Covera"& _ 
                "geJune, c95.CoverageJuly, c95.CoverageAug, c95.CoverageSep, c95.CoverageOct, c95."& _ 
                "CoverageNov, c95.CoverageDec, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.ContributionAllMonths, c95.ContributionJan, c95.ContributionFeb, c95.Contrib"& _ 
                "utionMar, c95.ContributionApril, c95.ContributionMay, c95.ContributionJune, c95."& _ 
                "ContributionJuly, c95.ContributionAug, c95.ContributionSep, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.ContributionOct, c95.ContributionNov, c95.ContributionDec, c95.Section4980h"& _ 
                "AllMonths, c95.Section4980hJan, c95.Section4980hFeb, c95.Section4980hMar, c95.Sec"& _ 
                "tion4980hApril, c95.Section4980hMay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Section4980hJune, c95.Section4980hJuly, c95.Section4980hAug, c95.Section4980"& _ 
                "hSep, c95.Section4980hOct, c95.Section4980hNov, c95.Section4980hDec, c95.ZipCode"& _ 
                "AllMonths, c95.ZipCodeJan, c95.ZipCodeFeb, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.ZipCodeMar, c95.ZipCodeApr, c95.ZipCodeMay, c95.ZipCodeJune, c95.ZipCodeJuly"& _ 
                ", c95.ZipCodeAug, c95.ZipCodeSep, c95.ZipCodeOct, c95.ZipCodeNov, c95.ZipCodeDec"& _ 
                ", c95.L18_FirstName, c95.L18_MI, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.L18_LastName, c95.L18_Suffix, c95.L18_TIN, IFNULL(c95.L18_Dob, '') AS L18_Do"& _ 
                "b, c95.Is18AllMonths, c95.Is18Jan, c95.Is18Feb, c95.Is18Mar, c95.Is18April, c95.I"& _ 
                "s18May, c95.Is18June, c95.Is18July, c95.Is18Aug, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is18Sep, c95.Is18Oct, c95.Is18Nov, c95.Is18Dec, c95.L19_FirstName, c95.L19_MI"& _ 
                ", c95.L19_LastName, c95.L19_Suffix, c95.L19_TIN, IFNULL(c95.L19_Dob, '') AS L19_D"& _ 
                "ob, c95.Is19AllMonths, c95.Is19Jan, c95.Is19Feb, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is19Mar, c95.Is19April, c95.Is19May, c95.Is19June, c95.Is19July, c95.Is19Aug"& _ 
                ", c95.Is19Sep, c95.Is19Oct, c95.Is19Nov, c95.Is19Dec, c95.L20_FirstName, c95.L20_M"& _ 
                "I, c95.L20_LastName, c95.L20_Suffix, c95.L20_TIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " IFNULL(c95.L20_Dob, '') AS L20_Dob, c95.Is20AllMonths, c95.Is20Jan, c95.Is20Feb,"& _ 
                " c95.Is20Mar, c95.Is20April, c95.Is20May, c95.Is20June, c95.Is20July, c95.Is20Aug"& _ 
                ", c95.Is20Sep, c95.Is20Oct, c95.Is20Nov, c95.Is20Dec, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.L21_FirstName, c95.L21_MI, c95.L21_LastName, c95.L21_Suffix, c95.L21_TIN, IF"& _ 
                "NULL(c95.L21_Dob, '') AS L21_Dob, c95.Is21AllMonths, c95.Is21Jan, c95.Is21Feb, c9"& _ 
                "5.Is21Mar, c95.Is21April, c95.Is21May, c95.Is21June, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is21July, c95.Is21Aug, c95.Is21Sep, c95.Is21Oct, c95.Is21Nov, c95.Is21Dec, c9"& _ 
                "5.L22_FirstName, c95.L22_MI, c95.L22_LastName, c95.L22_Suffix, c95.L22_TIN, IFNULL"& _ 
                "(c95.L22_Dob, '') AS L22_Dob, c95.Is22AllMonths, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is22Jan, c95.Is22Feb, c95.Is22Mar, c95.Is22April, c95.Is22May, c95.Is22June, "& _ 
                "c95.Is22July, c95.Is22Aug, c95.Is22Sep, c95.Is22Oct, c95.Is22Nov, c95.Is22Dec, c9"& _ 
                "5.L23_FirstName, c95.L23_MI, c95.L23_LastName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.L23_Suffix, c95.L23_TIN, IFNULL(c95.L23_Dob, '') AS L23_Dob, c95.Is23AllMonth"& _ 
                "s, c95.Is23Jan, c95.Is23Feb, c95.Is23Mar, c95.Is23April, c95.Is23May, c95.Is23June"& _ 
                ", c95.Is23July, c95.Is23Aug, c95.Is23Sep, c95.Is23Oct, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is23Nov, c95.Is23Dec, c95.L24_FirstName, c95.L24_MI, c95.L24_LastName, c95.L"& _ 
                "24_Suffix, c95.L24_TIN, IFNULL(c95.L24_Dob, '') AS L24_Dob, c95.Is24AllMonths, c9"& _ 
                "5.Is24Jan, c95.Is24Feb, c95.Is24Mar, c95.Is24April, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is24May, c95.Is24June, c95.Is24July, c95.Is24Aug, c95.Is24Sep, c95.Is24Oct, c"& _ 
                "95.Is24Nov, c95.Is24Dec, c95.L25_FirstName, c95.L25_MI, c95.L25_LastName, c95.L25_"& _ 
                "Suffix, c95.L25_TIN, IFNULL(c95.L25_Dob, '') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " AS L25_Dob, c95.Is25AllMonths, c95.Is25Jan, c95.Is25Feb, c95.Is25Mar, c95.Is25Apr"& _ 
                "il, c95.Is25May, c95.Is25June, c95.Is25July, c95.Is25Aug, c95.Is25Sep, c95.Is25Oct"& _ 
                ", c95.Is25Nov, c95.Is25Dec, c95.L26_FirstName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.L26_MI, c95.L26_LastName, c95.L26_Suffix, c95.L26_TIN, IFNULL(c95.L26_Dob, '"& _ 
                "') AS L26_Dob, c95.Is26AllMonths, c95.Is26Jan, c95.Is26Feb, c95.Is26Mar, c95.Is26"& _ 
                "April, c95.Is26May, c95.Is26June, c95.Is26July, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is26Aug, c95.Is26Sep, c95.Is26Oct, c95.Is26Nov, c95.Is26Dec, c95.L27_FirstNam"& _ 
                "e, c95.L27_MI, c95.L27_LastName, c95.L27_Suffix, c95.L27_TIN, IFNULL(c95.L27_Dob,"& _ 
                " '') AS L27_Dob, c95.Is27AllMonths, c95.Is27Jan, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is27Feb, c95.Is27Mar, c95.Is27April, c95.Is27May, c95.Is27June, c95.Is27July,"& _ 
                " c95.Is27Aug, c95.Is27Sep, c95.Is27Oct, c95.Is27Nov, c95.Is27Dec, c95.L28_FirstNa"& _ 
                "me, c95.L28_MI, c95.L28_LastName, c95.L28_Suffix, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.L28_TIN, IFNULL(c95.L28_Dob, '') AS L28_Dob, c95.Is28AllMonths, c95.Is28Jan, "& _ 
                "c95.Is28Feb, c95.Is28Mar, c95.Is28April, c95.Is28May, c95.Is28June, c95.Is28July, "& _ 
                "c95.Is28Aug, c95.Is28Sep, c95.Is28Oct, c95.Is28Nov, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is28Dec, c95.L29_FirstName, c95.L29_MI, c95.L29_LastName, c95.L29_Suffix, c95"& _ 
                ".L29_TIN, IFNULL(c95.L29_Dob, '') AS L29_Dob, c95.Is29AllMonths, c95.Is29Jan, c95."& _ 
                "Is29Feb, c95.Is29Mar, c95.Is29April, c95.Is29May, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is29June, c95.Is29July, c95.Is29Aug, c95.Is29Sep, c95.Is29Oct, c95.Is29Nov, c"& _ 
                "95.Is29Dec, c95.L30_FirstName, c95.L30_MI, c95.L30_LastName, c95.L30_Suffix, c95."& _ 
                "L30_TIN, IFNULL(c95.L30_Dob, '') AS L30_Dob, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.Is30AllMonths, c95.Is30Jan, c95.Is30Feb, c95.Is30Mar, c95.Is30April, c95.Is30"& _ 
                "May, c95.Is30June, c95.Is30July, c95.Is30Aug, c95.Is30Sep, c95.Is30Oct, c95.Is30N"& _ 
                "ov, c95.Is30Dec, c95.IsVoid, c95.IsCorrected, c95.IsPrinted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " c95.ClientId, c95.IsCalviTro, c95.IsFinished"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BusinessE"& _ 
                "ntity RecipientEntity INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recip"& _ 
                "ient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Filer ON Recipient.FilerId = Filer.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " BusinessEntity FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IrsFormData1095C c95 ON Recipien"& _ 
                "t.Id = c95.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (c95.IsFinished = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"O"& _ 
                "RDER BY P_NAME, R_SSN, R_FNAME"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1095CPerRecipientPerFilerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1095CPerRecipientPerFilerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.viewForm1095CPerRecipientPerFilerDataTable = New DataSetReports.viewForm1095CPerRecipientPerFilerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
