' Loads one row per finished 1099-R form, with the filer's and recipient's names, tax ids and
' addresses, from a SQLite database into the typed viewForm1099rPerRecipientPerFiler table of
' DataSetReports, read-only. The adapter, connection and single SELECT command are created lazily
' on first read of their properties; the first Fill or GetData builds the command, which in turn
' pulls in the connection. Assigning Connection or Transaction spreads the value to each command
' present, so this adapter can share them with others. Fill reuses the caller's table and honours
' ClearBeforeFill, and GetData returns a fresh table each time.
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
    Public Class viewForm1099rPerRecipientPerFilerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first read of Adapter carrying only a table mapping; Fill and GetData attach
        ''' the SelectCommand each time they run.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' Nothing until Connection is read, which creates the default, or set by a caller.
        ''' </summary>
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Only set through the Transaction property; this class never begins a transaction of its
        ''' own.
        ''' </summary>
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        ''' <summary>
        ''' Holds the per-form detail SELECT at index 0, built by InitCommandCollection on first
        ''' read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        ''' <summary>
        ''' Read only by Fill; GetData ignores it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' True by default: each Fill replaces the caller's rows rather than listing every form
            ' a second time.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                ' Creates the adapter once; later reads return the same instance, so InitAdapter
                ' never adds its mapping twice.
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
                ' A caller-supplied connection is kept; otherwise the first read builds the
                ' default through InitConnection.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before the command loop so that a command built during this setter gets
                ' value through the Connection getter rather than the default connection, when
                ' value is not Nothing.
                Me._connection = value
                ' Accessing Adapter may create it; no insert, delete or update command is set up
                ' in this class, so these checks skip Nothing unless other code supplies them.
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
                ' Reading CommandCollection builds element 0 if it does not exist yet, and the
                ' loop then assigns value to it as well.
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
                ' Assigning Nothing clears the transaction from each command.
                Me._transaction = value
                Dim i As Integer = 0
                ' CommandCollection is read here, so a transaction assigned before any query still
                ' reaches the SELECT command created by this read.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Only the adapter's insert, delete and update commands are touched here; the
                ' SELECT is covered by the loop above.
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
            ' Result sets arrive under the default name Table; this mapping sends them to the
            ' viewForm1099rPerRecipientPerFiler table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "viewForm1099rPerRecipientPerFiler"
            ' COMPFEDID carries Filer.Id and PERSID carries Recipient.Id, both row keys; the tax
            ' ids are in FEDERALID and R_SSN.
            tableMapping.ColumnMappings.Add("COMPFEDID", "COMPFEDID")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            ' Mappings pair identical names, and Phone and the r99 columns carry no alias in the
            ' query, so their source column names must match these strings too; renaming one in
            ' the SELECT without updating this list and the typed table stops its value reaching
            ' the typed column.
            tableMapping.ColumnMappings.Add("P_ADDRLN1", "P_ADDRLN1")
            tableMapping.ColumnMappings.Add("P_ADDRLN2", "P_ADDRLN2")
            tableMapping.ColumnMappings.Add("FilerCity", "FilerCity")
            tableMapping.ColumnMappings.Add("FilerState", "FilerState")
            ' FilerZip and RecZip hold country code and postal code joined by a comma and two
            ' spaces, so US with 12345 yields US,  12345; SQLite's || gives NULL when either part
            ' is NULL.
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
            ' Always 1 in loaded rows, since the query keeps only finished forms.
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("ID_CLIENT", "ID_CLIENT")
            tableMapping.ColumnMappings.Add("ACCT_NO", "ACCT_NO")
            tableMapping.ColumnMappings.Add("IsVoid", "IsVoid")
            tableMapping.ColumnMappings.Add("IsCorrected", "IsCorrected")
            tableMapping.ColumnMappings.Add("FATCA", "FATCA")
            tableMapping.ColumnMappings.Add("PaymentDate", "PaymentDate")
            ' Amounts come unsummed from each form row; the totals adapter sums the same source
            ' columns per filer.
            tableMapping.ColumnMappings.Add("AmtGrossDistribution", "AmtGrossDistribution")
            tableMapping.ColumnMappings.Add("AmtTaxable", "AmtTaxable")
            tableMapping.ColumnMappings.Add("IsNotDetermined", "IsNotDetermined")
            tableMapping.ColumnMappings.Add("IsTotalDistribution", "IsTotalDistribution")
            tableMapping.ColumnMappings.Add("AmtCapitalGain", "AmtCapitalGain")
            tableMapping.ColumnMappings.Add("AmtFederalTax", "AmtFederalTax")
            tableMapping.ColumnMappings.Add("AmtInsurance", "AmtInsurance")
            tableMapping.ColumnMappings.Add("AmtSecurities", "AmtSecurities")
            tableMapping.ColumnMappings.Add("DistributionCode", "DistributionCode")
            tableMapping.ColumnMappings.Add("IsIRASEPSIMPLE", "IsIRASEPSIMPLE")
            tableMapping.ColumnMappings.Add("AmtOther", "AmtOther")
            tableMapping.ColumnMappings.Add("PercentOther", "PercentOther")
            tableMapping.ColumnMappings.Add("YourPercentage", "YourPercentage")
            tableMapping.ColumnMappings.Add("AmtTotalContribution", "AmtTotalContribution")
            tableMapping.ColumnMappings.Add("AmtToIRR", "AmtToIRR")
            tableMapping.ColumnMappings.Add("FirstYearOfRoth", "FirstYearOfRoth")
            tableMapping.ColumnMappings.Add("StateTaxWithheld1", "StateTaxWithheld1")
            tableMapping.ColumnMappings.Add("StateTaxWithheld2", "StateTaxWithheld2")
            tableMapping.ColumnMappings.Add("State1", "State1")
            tableMapping.ColumnMappings.Add("State2", "State2")
            tableMapping.ColumnMappings.Add("StateIdNo1", "StateIdNo1")
            tableMapping.ColumnMappings.Add("StateIdNo2", "StateIdNo2")
            tableMapping.ColumnMappings.Add("StateDistribution1", "StateDistribution1")
            tableMapping.ColumnMappings.Add("StateDistribution2", "StateDistribution2")
            tableMapping.ColumnMappings.Add("LocalTaxWithheld1", "LocalTaxWithheld1")
            tableMapping.ColumnMappings.Add("LocalTaxWithheld2", "LocalTaxWithheld2")
            tableMapping.ColumnMappings.Add("Local1", "Local1")
            tableMapping.ColumnMappings.Add("Local2", "Local2")
            tableMapping.ColumnMappings.Add("LocalDistribution1", "LocalDistribution1")
            tableMapping.ColumnMappings.Add("LocalDistribution2", "LocalDistribution2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' Fixed database file; assign Connection before the first query to read from a
            ' different file.
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSo"& _ 
                "ftware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 0 sizes the array for one command.
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            ' Uses the current connection, creating the default one if none has been set.
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns one row per finished 1099-R form joined to its recipient, the recipient's
            ' and filer's business entities and lkupCountry. Every join is inner, so a form is
            ' left out when its recipient has no business entity, its filer has no entity, or the
            ' recipient's country code has no lkupCountry entry, even though no lookup column is
            ' selected. A recipient with three finished forms gives three rows. Sorting is by
            ' filer name, then recipient tax id, second name and first name, so forms sharing a
            ' filer name and recipient tax id come out adjacent.
            Me._commandCollection(0).CommandText = "SELECT Filer.Id AS COMPFEDID,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.EntityName1 AS P_NAME,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.EntityName2 AS P_NAME2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.CompOfficeCode AS Location,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.TaxId AS FEDERALID,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.AddressCity AS FilerCity,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.AddressStateOrProvince AS FilerState,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           FilerEntity.Phone,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.TaxId AS R_SSN, Recipient.Id AS PERSID,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.ClientId AS ID_CLIENT, r99.IsFinished AS FINISHED,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.EntityName2 AS R_NAME2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.AccountNumber AS ACCT_NO, r99.IsFATCA AS FATCA, r99.PaymentDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.AmtGrossDistribution, r99.AmtTaxable, r99.IsNotDetermined, r99.IsTotalDistribution,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.AmtCapitalGain, r99.AmtFederalTax, r99.AmtInsurance, r99.AmtSecurities,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.DistributionCode, r99.IsIRASEPSIMPLE, r99.AmtOther, r99.PercentOther,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.YourPercentage, r99.AmtTotalContribution, r99.AmtToIRR, r99.FirstYearOfRoth,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.StateTaxWithheld1, r99.StateTaxWithheld2, r99.State1, r99.State2, r99.StateIdNo1, r99.StateIdNo2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.StateDistribution1, r99.StateDistribution2, r99.LocalTaxWithheld1, r99.LocalTaxWithheld2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.Local1, r99.Local2, r99.LocalDistribution1, r99.LocalDistribution2,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           r99.IsVoid, r99.IsCorrected"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      FROM BusinessEntity AS RecipientEntity"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           Filer ON Recipient.FilerId = Filer.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           IrsFormData1099R AS r99 ON Recipient.Id = r99.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "     WHERE (r99.IsFinished = 1) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME"
            ' Text runs the statement as written; with no parameters, each call returns all
            ' finished forms.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1099rPerRecipientPerFilerDataTable) As Integer
            ' Re-pointed at the detail SELECT on every call, so a SelectCommand changed elsewhere
            ' is replaced.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When False, the loaded rows are added to whatever the table already holds; when
            ' True, a Nothing table throws at Clear.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens a closed connection for the read and closes it again; the result
            ' is the number of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1099rPerRecipientPerFilerDataTable
            ' Same command as Fill, so both methods return the same set of forms.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A fresh table per call, so ClearBeforeFill plays no part and separate calls never
            ' share rows.
            Dim dataTable As DataSetReports.viewForm1099rPerRecipientPerFilerDataTable = New DataSetReports.viewForm1099rPerRecipientPerFilerDataTable()
            ' The row count from Fill is discarded; callers read Rows.Count on the returned table
            ' instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
