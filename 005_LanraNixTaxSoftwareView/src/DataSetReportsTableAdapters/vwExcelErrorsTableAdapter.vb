' Reads the vwExcelErrors and vwFilers views from a SQLite database into the typed tables of
' DataSetReports, with one adapter class per view and the same structure in each. In each class
' the Adapter, Connection and CommandCollection are built lazily on first read. Fill and GetData
' both attach the single SELECT in CommandCollection(0) as the adapter's SelectCommand before
' loading. Fill loads into a table the caller supplies, clearing it first unless ClearBeforeFill
' is False, and returns the row count, while GetData builds and returns a new table. The Friend
' Connection and Transaction setters push a new connection or transaction onto every command the
' class holds, so several adapters can share one connection or read inside one transaction.
Imports System.Data.Common
Imports System.Data.SQLite
Imports System.ComponentModel
Imports System.ComponentModel.Design

Namespace DataSetReportsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class vwExcelErrorsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter by InitAdapter. It only carries the table mapping until
        ''' Fill or GetData assigns its SelectCommand.
        ''' </summary>
        Private WithEvents _adapter As SQLiteDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter runs InitConnection or a caller assigns a
        ''' connection through the setter.
        ''' </summary>
        Private _connection As SQLiteConnection
        
        ''' <summary>
        ''' Unlike the other fields this has no lazy default, so Transaction returns Nothing until a
        ''' caller sets it.
        ''' </summary>
        Private _transaction As SQLiteTransaction
        
        ''' <summary>
        ''' Holds the class's queries. It is Nothing until CommandCollection is first read, and then
        ''' holds exactly one SELECT at index 0.
        ''' </summary>
        Private _commandCollection() As SQLiteCommand
        
        ''' <summary>
        ''' Read by Fill to decide whether the target table is emptied before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Without this the Boolean field would start False, and Fill would keep old rows by
            ' default.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As SQLiteDataAdapter
            Get
                ' Creating the adapter on demand means no database object exists until the first
                ' load or the first use of a setter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As SQLiteConnection
            Get
                ' The getter never returns Nothing: it builds a default connection from
                ' InitConnection when none has been assigned.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Assigning the field before the loop below matters. The loop's first read of
                ' CommandCollection runs InitCommandCollection, which reads Me.Connection and so
                ' already gets value instead of making InitConnection build a throwaway default
                ' connection.
                Me._connection = value
                ' Reading Me.Adapter here builds the adapter if needed. InitAdapter sets none of
                ' the insert, delete or update commands, so these three branches only act when
                ' other code has assigned them through the Protected Friend Adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Moves every query command onto the new connection, so later Fill and GetData
                ' calls run against it; the null check skips any slot left empty.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Passing Nothing detaches all commands from any transaction; a non-Nothing value
                ' makes later loads read inside that transaction.
                Me._transaction = value
                Dim i As Integer = 0
                ' This loop has no null check, and it relies on InitCommandCollection having
                ' filled every slot; here that is the single slot 0.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter creates the adapter on demand, so its part of the test always
                ' passes and the outcome depends only on whether the command was assigned
                ' elsewhere.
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
        Protected ReadOnly Property CommandCollection() As SQLiteCommand()
            Get
                ' Building the commands lazily also builds the default connection, through the
                ' Connection getter used in InitCommandCollection.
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
                ' Can be changed between calls; it only affects Fill, since GetData always loads
                ' into a new, empty table.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' No insert, update or delete commands are set, so this adapter only reads; the select
            ' command is attached per call by Fill and GetData.
            Me._adapter = New SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' "Table" is the name a data adapter gives the first result set when no source table
            ' name is supplied, so the mapping applies to the SELECT's result.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vwExcelErrors"
            ' Each mapping links a result column to the DataTable column of the same name. Keep
            ' this list in step with the SELECT list in InitCommandCollection and with the columns
            ' of vwExcelErrorsDataTable; both currently name the same 16 columns.
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("TaxId", "TaxId")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("Address1", "Address1")
            tableMapping.ColumnMappings.Add("Address2", "Address2")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("Zip", "Zip")
            tableMapping.ColumnMappings.Add("FileType", "FileType")
            tableMapping.ColumnMappings.Add("ValidationError", "ValidationError")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only created and given its data source here, not opened. The data
            ' adapter opens a closed connection for the length of a Fill and closes it again
            ' afterwards.
            Me._connection = New SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoftw"& _ 
        "are.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In a VB array declaration the bound is the highest index, so (0) gives a one-element
            ' array, which is why Fill and GetData use index 0.
            Me._commandCollection = New SQLiteCommand(0) {}
            Me._commandCollection(0) = New SQLiteCommand()
            ' Reading Me.Connection here either reuses the connection already assigned through the
            ' setter or triggers InitConnection.
            Me._commandCollection(0).Connection = Me.Connection
            ' There is no WHERE or ORDER BY, so every row of the view comes back in whatever order
            ' SQLite yields. The bracketed names are quoted identifiers, so names such as State
            ' and FileType are read as columns.
            Me._commandCollection(0).CommandText = "SELECT [Id], [P_NAME], [P_NAME2], [Location], [FEDERALID], [TaxId], [FirstName], "& _ 
                "[LastName], [CompanyName], [Address1], [Address2], [City], [State], [Zip], [File"& _ 
                "Type], [ValidationError] FROM [vwExcelErrors]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.vwExcelErrorsDataTable) As Integer
            ' Reassigned on every call, so the adapter always runs the query at index 0 with
            ' whatever Connection or Transaction the setters last pushed onto it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' For example, if the table holds 5 rows and the view returns 3: with the flag True
            ' the table ends with those 3 rows. With it False the old 5 stay and the 3 are loaded
            ' alongside them, and any row whose primary key matches an existing row refreshes that
            ' row instead, if the table defines a key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter's Fill returns the number of rows it added or refreshed, which is 3 in
            ' the example above, not the table's final row count.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.vwExcelErrorsDataTable
            ' Same query setup as Fill, so both methods return the same rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table is always empty, so ClearBeforeFill is not consulted here.
            Dim dataTable As DataSetReports.vwExcelErrorsDataTable = New DataSetReports.vwExcelErrorsDataTable()
            ' The row count from Fill is discarded; callers read the count from the returned
            ' table's Rows instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class vwFilersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Same lazy role as in vwExcelErrorsTableAdapter: built by InitAdapter when Adapter is
        ''' first read.
        ''' </summary>
        Private WithEvents _adapter As SQLiteDataAdapter
        
        Private _connection As SQLiteConnection
        
        Private _transaction As SQLiteTransaction
        
        ''' <summary>
        ''' Holds only the one SELECT over vwFilers once built.
        ''' </summary>
        Private _commandCollection() As SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Makes repeated Fill calls on the same table replace its rows rather than accumulate
            ' them, unless a caller turns this off.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before the command loop for the same reason as in the other
                ' class: the lazy command build then binds to this value directly.
                Me._connection = value
                ' These branches depend on commands that InitAdapter never creates, so they only
                ' take effect if other code has assigned them.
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
                        CType(Me.CommandCollection(i),SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Every command in the collection and any assigned write command share one
                ' transaction afterwards, or none if value is Nothing.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Because reading Adapter creates it when missing, only the command check decides
                ' whether the assignment happens.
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
        Protected ReadOnly Property CommandCollection() As SQLiteCommand()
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
            ' This adapter only reads; its SelectCommand is attached per call by Fill and GetData.
            Me._adapter = New SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' Ties the default source table name to the vwFilers table of the typed dataset.
            tableMapping.DataSetTable = "vwFilers"
            ' These 16 identity mappings match, in order and name, the 16 columns in the SELECT of
            ' InitCommandCollection. Renaming a view column means changing the query, this mapping
            ' and vwFilersDataTable together.
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("TaxId", "TaxId")
            tableMapping.ColumnMappings.Add("name1", "name1")
            tableMapping.ColumnMappings.Add("name2", "name2")
            tableMapping.ColumnMappings.Add("address1", "address1")
            tableMapping.ColumnMappings.Add("address2", "address2")
            tableMapping.ColumnMappings.Add("city", "city")
            tableMapping.ColumnMappings.Add("state", "state")
            tableMapping.ColumnMappings.Add("zip", "zip")
            tableMapping.ColumnMappings.Add("location", "location")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Kind", "Kind")
            tableMapping.ColumnMappings.Add("contactname", "contactname")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("CompContactEmail", "CompContactEmail")
            tableMapping.ColumnMappings.Add("EmployerFaxNum", "EmployerFaxNum")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' This builds a second, separate connection object: each adapter class creates its own
            ' unless a caller assigns a shared one through Connection.
            Me._connection = New SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoftw"& _ 
        "are.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A one-element array, since the VB bound 0 is the highest index.
            Me._commandCollection = New SQLiteCommand(0) {}
            Me._commandCollection(0) = New SQLiteCommand()
            ' First use of CommandCollection therefore also builds the default connection if none
            ' was assigned.
            Me._commandCollection(0).Connection = Me.Connection
            ' The query returns every row of vwFilers with no filter or ordering, so the order of
            ' rows in the table follows SQLite's output.
            Me._commandCollection(0).CommandText = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state], "& _ 
                "[zip], [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail], ["& _ 
                "EmployerFaxNum] FROM [vwFilers]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.vwFilersDataTable) As Integer
            ' Rebinding before each load keeps the adapter on the query at index 0 even if
            ' SelectCommand was changed through the Protected Friend Adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again after loading,
            ' so callers need not open it. The returned value counts the rows added or refreshed
            ' by this call.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSetReports.vwFilersDataTable
            ' The query binding is the same as in Fill, so GetData and Fill read identical rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.vwFilersDataTable = New DataSetReports.vwFilersDataTable()
            ' The table starts empty, so every returned row comes from this query, and
            ' ClearBeforeFill has no effect here.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
