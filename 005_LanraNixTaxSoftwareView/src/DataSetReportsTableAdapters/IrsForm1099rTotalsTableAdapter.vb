' Reads per-filer totals of finished 1099-R form data from a SQLite database into the typed
' IrsForm1099rTotals table of DataSetReports, and offers no insert, update or delete. Its adapter,
' connection and single SELECT command are each created lazily on the first read of their
' properties. The first Fill or GetData builds the command, which reads Connection and so runs
' InitConnection when no connection was assigned. Callers sharing a connection or transaction with
' other adapters assign Connection or Transaction, and the setters push the value into each
' command present. Fill reuses the caller's table and honours ClearBeforeFill, while GetData
' always returns a new table.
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
    Public Class IrsForm1099rTotalsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on the first read of Adapter with only a table mapping; Fill and
        ''' GetData give it its SelectCommand on each call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read, which builds the default, or is set by a
        ''' caller.
        ''' </summary>
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Only ever set through the Transaction property; the getter never begins a transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        ''' <summary>
        ''' One-element array whose element 0 is the totals SELECT used by both Fill and GetData.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' True by default so that repeated Fill calls on the same table replace its rows
            ' instead of appending a second set of totals.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                ' InitAdapter runs once, on first access, so the table mapping is added only once
                ' and later reads return the same adapter.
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
                ' A connection assigned earlier through the setter is returned as is; only when
                ' none exists is the default built by InitConnection.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                ' Reading Adapter here can create it; nothing in this class assigns insert, delete
                ' or update commands, so these branches pass over Nothing unless other code
                ' supplies them.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' _connection already holds value at this point, so if CommandCollection is built
                ' during this loop its SELECT picks up value through the Connection getter rather
                ' than the default connection (when value is not Nothing).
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
                ' Stored first so the loops below copy the same object; assigning Nothing detaches
                ' the commands from any transaction.
                Me._transaction = value
                Dim i As Integer = 0
                ' Every element is dereferenced; InitCommandCollection always fills its only slot,
                ' so no null entry reaches this loop.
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
            ' Table is the name the adapter gives the first result set of the SELECT; this mapping
            ' routes it into the IrsForm1099rTotals table of the dataset.
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "IrsForm1099rTotals"
            ' Each mapping pairs identical names, so the aliases in the SELECT (P_NAME, FINISHED,
            ' FormCount and the summed amounts) must keep these spellings for their values to
            ' reach the matching typed columns.
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            tableMapping.ColumnMappings.Add("GrossDistribution", "GrossDistribution")
            tableMapping.ColumnMappings.Add("TaxableNotDetermined", "TaxableNotDetermined")
            tableMapping.ColumnMappings.Add("CapitalGain", "CapitalGain")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("Insurance", "Insurance")
            tableMapping.ColumnMappings.Add("Securities", "Securities")
            tableMapping.ColumnMappings.Add("AmtOther", "AmtOther")
            tableMapping.ColumnMappings.Add("TotalContribution", "TotalContribution")
            tableMapping.ColumnMappings.Add("AmtToIRR", "AmtToIRR")
            tableMapping.ColumnMappings.Add("StateTax1", "StateTax1")
            tableMapping.ColumnMappings.Add("StateTax2", "StateTax2")
            tableMapping.ColumnMappings.Add("StateDistrib1", "StateDistrib1")
            tableMapping.ColumnMappings.Add("StateDistrib2", "StateDistrib2")
            tableMapping.ColumnMappings.Add("LocalTax1", "LocalTax1")
            tableMapping.ColumnMappings.Add("LocalTax2", "LocalTax2")
            tableMapping.ColumnMappings.Add("LocalDistrib1", "LocalDistrib1")
            tableMapping.ColumnMappings.Add("LocalDistrib2", "LocalDistrib2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' Points at a fixed database file; to read another database, assign Connection before
            ' the first Fill or GetData.
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSo"& _ 
                "ftware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 0 gives room for exactly one command.
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            ' Reading Connection gives the command whatever connection is current, building the
            ' default one if none was set.
            Me._commandCollection(0).Connection = Me.Connection
            ' Joins filers to their recipients and business entity, left-joins recipients to
            ' 1099-R rows and sums each amount per filer. Grouping includes r99.IsFinished, so
            ' finished and unfinished forms form separate groups and HAVING keeps only IsFinished
            ' = 1; recipients with no 1099-R row have a null IsFinished and drop out.
            ' COUNT(r99.RecipientId) counts form rows, not recipients: two recipients with 2 and 1
            ' finished forms give one row with FormCount 3, and GrossDistribution is the sum of
            ' those three amounts.
            Me._commandCollection(0).CommandText = "SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, r99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, SUM(r99.AmtGrossDistribution) AS GrossDistribution, SUM(r99.AmtTaxable) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         AS TaxableNotDetermined, SUM(r99.AmtCapitalGain) AS CapitalGain, SUM(r99.AmtFederalTax) AS FederalTax, SUM(r99.AmtInsurance) AS Insurance, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(r99.AmtSecurities) AS Securities, SUM(r99.AmtOther) AS AmtOther, SUM(r99.AmtTotalContribution) AS TotalContribution, SUM(r99.AmtToIRR) AS AmtToIRR, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(r99.StateTaxWithheld1) AS StateTax1, SUM(r99.StateTaxWithheld2) AS StateTax2, SUM(r99.StateDistribution1) AS StateDistrib1, SUM(r99.StateDistribution2) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         AS StateDistrib2, SUM(r99.LocalTaxWithheld1) AS LocalTax1, SUM(r99.LocalTaxWithheld2) AS LocalTax2, SUM(r99.LocalDistribution1) AS LocalDistrib1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(r99.LocalDistribution2) AS LocalDistrib2, COUNT(r99.RecipientId) AS FormCount"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Filer INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         IrsFormData1099R AS r99 ON Recipient.Id = r99.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, r99.IsFinished, Filer.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "HAVING        (r99.IsFinished = 1)"
            ' Text makes SQLite run CommandText as a statement; it has no parameters, so each call
            ' returns totals for all filers.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.IrsForm1099rTotalsDataTable) As Integer
            ' Set on every call so the adapter always runs the totals query, even if other code
            ' replaced SelectCommand.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill False the new totals are appended to existing rows; with True,
            ' a Nothing dataTable throws at Clear.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens a closed connection for the query and closes it afterwards; the
            ' result is the number of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.IrsForm1099rTotalsDataTable
            ' Same command as Fill, so both methods always return identical totals.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table on each call, so ClearBeforeFill has no effect here and the row count
            ' from Fill is discarded.
            Dim dataTable As DataSetReports.IrsForm1099rTotalsDataTable = New DataSetReports.IrsForm1099rTotalsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
