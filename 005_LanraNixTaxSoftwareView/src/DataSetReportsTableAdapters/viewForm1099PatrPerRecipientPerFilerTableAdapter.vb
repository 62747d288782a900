' Loads finished form records into the typed
' DataSetReports.viewForm1099PatrPerRecipientPerFilerDataTable, one row per matching
' IrsFormData1099Patr record. Each row combines the record's amounts and flags with name and
' address fields from the recipient's and the filer's BusinessEntity rows, and it is sorted by
' filer and recipient. The adapter, the connection and the single SQL command are created lazily
' by their properties, and the command is created after the connection. Fill and GetData both put
' that command into the adapter before loading. Assigning Connection or Transaction pushes the
' value onto the held commands.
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
    Public Class viewForm1099PatrPerRecipientPerFilerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter; it carries the column mapping from InitAdapter and
        ''' receives the select command from Fill or GetData.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' The SQLite connection used by the command; InitConnection builds the default one if
        ''' nothing has been assigned when it is first needed.
        ''' </summary>
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Stores the value last given to Transaction, which the setter also copies onto each
        ''' command.
        ''' </summary>
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        ''' <summary>
        ''' A one-slot array whose only command is the joined SELECT built in InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        ''' <summary>
        ''' Controls whether Fill empties the caller's table first; GetData ignores it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' True by default, so a repeated Fill on one table leaves only the latest query
            ' result.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Creates the adapter on first read, so Adapter never returns Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reading Connection without having assigned one creates the default connection. Assigning
        ''' one stores it first, so a command collection built during this setter already takes the
        ''' new connection from the getter.
        ''' </summary>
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
                ' None of the insert, delete or update commands is created in this class, so these
                ' checks stay false unless those commands are assigned through Adapter.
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
                ' Repoints the select command, and any other non-empty slot, at the assigned
                ' connection.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning copies the transaction to the select command, then to each of the adapter's
        ''' insert, delete and update commands that exist. Reading Adapter creates it first, so only
        ''' the command checks decide these branches.
        ''' </summary>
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
                    ' Index 0 is always set once the array exists, so this needs no Nothing check.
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
        
        ''' <summary>
        ''' Creates the command array on first read by calling InitCommandCollection.
        ''' </summary>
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
        
        ''' <summary>
        ''' Maps the adapter's first result set, which it names "Table", to the dataset table
        ''' viewForm1099PatrPerRecipientPerFiler, column for column under the same names. Each name
        ''' must equal an alias or bare column name in the SELECT, because the data adapter matches
        ''' columns by name and not by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viewForm1099PatrPerRecipientPerFiler"
            ' COMPFEDID is the query's alias for Filer.Id.
            tableMapping.ColumnMappings.Add("COMPFEDID", "COMPFEDID")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            ' P_NAME and P_NAME2 are the filer entity's EntityName1 and EntityName2, and P_NAME is
            ' the first sort key.
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("P_ADDRLN1", "P_ADDRLN1")
            tableMapping.ColumnMappings.Add("P_ADDRLN2", "P_ADDRLN2")
            tableMapping.ColumnMappings.Add("FilerCity", "FilerCity")
            tableMapping.ColumnMappings.Add("FilerState", "FilerState")
            ' FilerZip is computed as country code, a comma, two spaces, then postal code, so 'US'
            ' and '12345' give 'US,  12345'; SQLite's || yields NULL if either part is NULL.
            tableMapping.ColumnMappings.Add("FilerZip", "FilerZip")
            ' Phone is selected without an alias, so it keeps the column name it has in
            ' FilerEntity.
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            ' R_SSN is the recipient entity's TaxId and is the second sort key, after P_NAME.
            tableMapping.ColumnMappings.Add("R_SSN", "R_SSN")
            tableMapping.ColumnMappings.Add("R_FNAME", "R_FNAME")
            tableMapping.ColumnMappings.Add("R_LNAME", "R_LNAME")
            tableMapping.ColumnMappings.Add("R_MNAME", "R_MNAME")
            tableMapping.ColumnMappings.Add("R_SUFFIX", "R_SUFFIX")
            tableMapping.ColumnMappings.Add("R_NAME2", "R_NAME2")
            ' PERSID is Recipient.Id, the same value the query uses to join the form data through
            ' RecipientId.
            tableMapping.ColumnMappings.Add("PERSID", "PERSID")
            tableMapping.ColumnMappings.Add("RecAddress1", "RecAddress1")
            tableMapping.ColumnMappings.Add("RecAddress2", "RecAddress2")
            tableMapping.ColumnMappings.Add("RecCity", "RecCity")
            tableMapping.ColumnMappings.Add("RecState", "RecState")
            ' RecZip is built the same way as FilerZip, from the recipient entity's country code
            ' and postal code.
            tableMapping.ColumnMappings.Add("RecZip", "RecZip")
            ' The WHERE clause keeps only records whose IsFinished equals 1, so every loaded row
            ' carries 1 here.
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("ID_CLIENT", "ID_CLIENT")
            tableMapping.ColumnMappings.Add("ACCT_NO", "ACCT_NO")
            ' IsVoid, IsCorrected, AmtNonqualified and IsCoop come from the form data without
            ' aliases and keep their source names.
            tableMapping.ColumnMappings.Add("IsVoid", "IsVoid")
            tableMapping.ColumnMappings.Add("IsCorrected", "IsCorrected")
            ' IsSecondNoticed is the alias for the form data's IsSecondTaxIdNoticed.
            tableMapping.ColumnMappings.Add("IsSecondNoticed", "IsSecondNoticed")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("Patronage", "Patronage")
            tableMapping.ColumnMappings.Add("NonPatronage", "NonPatronage")
            tableMapping.ColumnMappings.Add("PerUnit", "PerUnit")
            tableMapping.ColumnMappings.Add("Redemption", "Redemption")
            tableMapping.ColumnMappings.Add("Domestic", "Domestic")
            tableMapping.ColumnMappings.Add("Investment", "Investment")
            tableMapping.ColumnMappings.Add("WorkCredit", "WorkCredit")
            tableMapping.ColumnMappings.Add("Adjustment", "Adjustment")
            ' OtherCredits holds the amount column AmtOtherCredits, while the text column that the
            ' form data also calls OtherCredits arrives as OtherDesc.
            tableMapping.ColumnMappings.Add("OtherCredits", "OtherCredits")
            tableMapping.ColumnMappings.Add("OtherDesc", "OtherDesc")
            ' QualifiedPayment is the alias for AmtQualifiedPayment; the totals adapter maps a
            ' differently spelled name, and each adapter must match only its own query.
            tableMapping.ColumnMappings.Add("QualifiedPayment", "QualifiedPayment")
            tableMapping.ColumnMappings.Add("AmtNonqualified", "AmtNonqualified")
            tableMapping.ColumnMappings.Add("IsCoop", "IsCoop")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' Only the connection string is set; Fill on the data adapter opens the connection and
            ' closes it again when it finds it closed.
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoftw"& _ 
                "are.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The upper bound is 0, so the array holds one command.
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            ' Reading Connection here creates the default connection if none was assigned before
            ' the command array was first needed.
            Me._commandCollection(0).Connection = Me.Connection
            ' Every join is INNER, so a form record appears only when its recipient, filer, both
            ' BusinessEntity rows and a lkupCountry row whose Code equals the recipient's
            ' AddressCountryCode all exist. A recipient with two form records gives two rows, and
            ' one with none gives no row. lkupCountry adds no columns and acts only as a filter.
            ' BusinessEntity is joined twice, as RecipientEntity and FilerEntity. The CR LF pairs
            ' and padding only lay out the text.
            Me._commandCollection(0).CommandText = "SELECT        Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, Rec"& _ 
                "ipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, RecipientEn"& _ 
                "tity.PersNameFirst AS R_FNAME, p99.IsFinished AS FINISHED, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerE"& _ 
                "ntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntit"& _ 
                "y.AddressStreetLine2 AS P_ADDRLN2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS Filer"& _ 
                "State, FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode"& _ 
                " AS FilerZip, FilerEntity.Phone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity"& _ 
                ".AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAdd"& _ 
                "ress2, RecipientEntity.AddressCity AS RecCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountr"& _ 
                "yCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip, RecipientEntity.PersNameMiddl"& _ 
                "e AS R_MNAME, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " RecipientEntity.PersNameSuffix AS R_SUFFIX, p99.ClientId AS ID_CLIENT, p99.Accoun"& _ 
                "tNumber AS ACCT_NO, p99.IsSecondTaxIdNoticed AS IsSecondNoticed, p99.AmtPatronage"& _ 
                " AS Patronage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " p99.AmtNonPatronage AS NonPatronage, p99.AmtPerUnit AS PerUnit, p99.AmtFederalTax"& _ 
                " AS FederalTax, p99.AmtRedemption AS Redemption, p99.AmtDomestic AS Domestic, p99"& _ 
                ".AmtQualifiedPayment AS QualifiedPayment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " p99.AmtInvestment AS Investment, p99.AmtWorkCredit AS WorkCredit, p99.AmtAdjustm"& _ 
                "ent AS Adjustment, p99.AmtOtherCredits AS OtherCredits, p99.OtherCredits AS Other"& _ 
                "Desc, p99.IsVoid, p99.IsCorrected, p99.AmtNonqualified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " p99.IsCoop"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BusinessEntity RecipientEntity INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      Filer ON Recipient.FilerId = Filer.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Business"& _ 
                "Entity FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lk"& _ 
                "upCountry RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCount"& _ 
                "ry.Code INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IrsFormData1099Patr p99 ON Recipient.Id = p99.R"& _ 
                "ecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (p99.IsFinished = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY P"& _ 
                "_NAME, R_SSN, R_NAME2, R_FNAME"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Installs the select command, clears the table if ClearBeforeFill is True, and returns
        ''' the count reported by the adapter's Fill. With False, rows are appended, or refreshed by
        ''' key when the typed table defines a primary key, so 4 existing rows plus 4 fetched rows
        ''' without a key leave 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1099PatrPerRecipientPerFilerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table filled by the same joined query; it starts empty, so no clearing is
        ''' needed, and the adapter's row count is not returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1099PatrPerRecipientPerFilerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.viewForm1099PatrPerRecipientPerFilerDataTable = New DataSetReports.viewForm1099PatrPerRecipientPerFilerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
