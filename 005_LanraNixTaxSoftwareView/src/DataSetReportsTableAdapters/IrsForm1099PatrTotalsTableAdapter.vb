' Reads every row of the IrsForm1099PatrTotals table from a SQLite database into the typed
' DataSetReports.IrsForm1099PatrTotalsDataTable. The adapter, the connection and the single select
' command are each built the first time their property is read. InitCommandCollection reads
' Connection, so the connection always exists before the command that uses it. Fill and GetData
' both install command 0 as the adapter's SelectCommand and let the data adapter run it. Fill
' loads into a table the caller supplies, and GetData returns a fresh table. The Connection and
' Transaction setters copy their value onto every command the class holds.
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
    Public Class IrsForm1099PatrTotalsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Runs the select and copies rows into the typed table through the mapping set up in
        ''' InitAdapter; it stays Nothing until Adapter is first read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' Shared by the select command; it is built with a fixed database file path on first read
        ''' unless a caller assigns one before that.
        ''' </summary>
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Holds the value last assigned through Transaction; the setter copies it onto the
        ''' commands, which is what they actually use when they run.
        ''' </summary>
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        ''' <summary>
        ''' Holds one SELECT command at index 0, which both Fill and GetData use.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        ''' <summary>
        ''' Only Fill reads this: True empties the target table before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so calling Fill twice on the same table replaces its rows instead
            ' of adding a second copy of each.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first access, so callers never see Nothing here.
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
        ''' The getter creates the default connection on demand. The setter stores the value before
        ''' it touches CommandCollection: if the commands do not exist yet, InitCommandCollection
        ''' reads Connection and picks up the new value, and the loop then assigns it again.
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
                ' InitAdapter assigns no insert, delete or update command, so these three branches
                ' run only if something else has set those commands on Adapter.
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
                ' Walks the command array and points each non-empty slot at the new connection;
                ' here that is just index 0.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' The setter copies the transaction onto the select command and onto any insert, delete or
        ''' update command. Reading Adapter creates it if needed, so the later branches depend only
        ''' on whether each command is set.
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
                    ' This loop has no Nothing check; InitCommandCollection fills index 0 before
                    ' the array is returned.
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
        ''' Builds the one-element command array the first time it is read.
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
        ''' Adds one table mapping. The data adapter names the first result set "Table", and this
        ''' mapping sends it to the dataset's IrsForm1099PatrTotals table with each column under the
        ''' same name. Columns are matched by name, so their order in the SELECT need not match this
        ''' list. Renaming a column in the query or in the typed table without changing it here
        ''' breaks the mapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "IrsForm1099PatrTotals"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("CountOfCOMPFEDID", "CountOfCOMPFEDID")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("Patronage", "Patronage")
            tableMapping.ColumnMappings.Add("NonPatronage", "NonPatronage")
            tableMapping.ColumnMappings.Add("PerUnit", "PerUnit")
            tableMapping.ColumnMappings.Add("Redemption", "Redemption")
            tableMapping.ColumnMappings.Add("Domestic", "Domestic")
            tableMapping.ColumnMappings.Add("Investment", "Investment")
            tableMapping.ColumnMappings.Add("WorkCredit", "WorkCredit")
            tableMapping.ColumnMappings.Add("Adjustment", "Adjustment")
            tableMapping.ColumnMappings.Add("OtherCredits", "OtherCredits")
            tableMapping.ColumnMappings.Add("AmtNonqualified", "AmtNonqualified")
            ' QualifiedPayements is spelled the same way here and in the query, and the two must
            ' stay identical for the mapping to hold.
            tableMapping.ColumnMappings.Add("QualifiedPayements", "QualifiedPayements")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        ''' <summary>
        ''' Only the connection string is set here; nothing opens the connection. The data adapter's
        ''' Fill opens a closed connection and closes it again when it finishes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoftw"& _ 
                "are.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The (0) is the upper bound, so the array has exactly one slot.
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            ' Reading Connection here creates the default connection if none has been assigned.
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects every row and column with no filter and no ORDER BY, so row order is
            ' whatever SQLite returns.
            Me._commandCollection(0).CommandText = "SELECT [Id], [P_NAME], [FINISHED], [P_NAME2], [Location], [FEDERALID], [Patronage"& _ 
                "], [NonPatronage], [PerUnit], [FederalTax], [Redemption], [Domestic], [Qualified"& _ 
                "Payements], [Investment], [WorkCredit], [Adjustment], [OtherCredits], [AmtNonqua"& _ 
                "lified], [CountOfCOMPFEDID] FROM [IrsForm1099PatrTotals]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Sets the select command on every call, optionally clears the table, then fills it and
        ''' returns the count the adapter reports. With ClearBeforeFill False and no primary key,
        ''' rows are appended: a table holding 3 rows refilled from a 3-row query ends with 6, while
        ''' with True it ends with 3. If the typed table has a primary key, rows with a matching key
        ''' are refreshed instead of duplicated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.IrsForm1099PatrTotalsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Each call fills a new, empty table, so ClearBeforeFill has no effect here, and the row
        ''' count from Fill is discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.IrsForm1099PatrTotalsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.IrsForm1099PatrTotalsDataTable = New DataSetReports.IrsForm1099PatrTotalsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
