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
    Public Class viewForm1099OidPerRecipientPerFilerTableAdapter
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
            tableMapping.DataSetTable = "viewForm1099OidPerRecipientPerFiler"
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
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("ID_CLIENT", "ID_CLIENT")
            tableMapping.ColumnMappings.Add("ACCT_NO", "ACCT_NO")
            tableMapping.ColumnMappings.Add("IsVoid", "IsVoid")
            tableMapping.ColumnMappings.Add("IsCorrected", "IsCorrected")
            tableMapping.ColumnMappings.Add("IsFATCA", "IsFATCA")
            tableMapping.ColumnMappings.Add("IsSecondNoticed", "IsSecondNoticed")
            tableMapping.ColumnMappings.Add("OriginalIssue", "OriginalIssue")
            tableMapping.ColumnMappings.Add("PeriodicInterest", "PeriodicInterest")
            tableMapping.ColumnMappings.Add("Penalty", "Penalty")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("MaketDiscount", "MaketDiscount")
            tableMapping.ColumnMappings.Add("Acquisition", "Acquisition")
            tableMapping.ColumnMappings.Add("Description1", "Description1")
            tableMapping.ColumnMappings.Add("Description2", "Description2")
            tableMapping.ColumnMappings.Add("UsTreasury", "UsTreasury")
            tableMapping.ColumnMappings.Add("Expenses", "Expenses")
            tableMapping.ColumnMappings.Add("BondPremium", "BondPremium")
            tableMapping.ColumnMappings.Add("ExemptOID", "ExemptOID")
            tableMapping.ColumnMappings.Add("State1", "State1")
            tableMapping.ColumnMappings.Add("State2", "State2")
            tableMapping.ColumnMappings.Add("StateIDNo1", "StateIDNo1")
            tableMapping.ColumnMappings.Add("StateIDNo2", "StateIDNo2")
            tableMapping.ColumnMappings.Add("StateTaxWithheld1", "StateTaxWithheld1")
            tableMapping.ColumnMappings.Add("StateTaxWithheld2", "StateTaxWithheld2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoft"& _ 
                "ware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity"& _ 
                ".TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNam"& _ 
                "eFirst AS R_FNAME, O99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME"& _ 
                "2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, Filer"& _ 
                "Entity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRL"& _ 
                "N2, FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS "& _ 
                "FilerState, FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCo"& _ 
                "de AS FilerZip, FilerEntity.Phone, RecipientEntity.PersNameLast AS R_LNAME, Reci"& _ 
                "pient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1, Recipient"& _ 
                "Entity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity"& _ 
                ", RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCou"& _ 
                "ntryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip, RecipientEnt"& _ 
                "ity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, O99.C"& _ 
                "lientId AS ID_CLIENT, O99.AccountNumber AS ACCT_NO, O99.IsFATCA, O99.IsSecondTax"& _ 
                "IdNoticed AS IsSecondNoticed, O99.AmtOriginalIssue AS OriginalIssue, O99.AmtPerio"& _ 
                "dicInterest AS PeriodicInterest, O99.AmtPenalty AS Penalty, O99.AmtFederalTax AS "& _ 
                "FederalTax, O99.AmtMaketDiscount AS MaketDiscount, O99.AmtAcquisition AS Acquisit"& _ 
                "ion, O99.Description1, O99.Description2, O99.AmtUsTreasury AS UsTreasury, O99.Amt"& _ 
                "Expenses AS Expenses, O99.AmtBondPremium AS BondPremium, O99.AmtExemptOID AS Exem"& _ 
                "ptOID, O99.State1, O99.State2, O99.StateIDNo1, O99.StateIDNo2, O99.StateTaxWithhe"& _ 
                "ld1, O99.StateTaxWithheld2, O99.IsVoid, O99.IsCorrected"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BusinessEntity AS Recipi"& _ 
                "entEntity INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recipient ON RecipientEntity.Id = Recipient.Reci"& _ 
                "pientEntityId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Filer ON Recipient.FilerId = Filer"& _ 
                ".Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BusinessEntity AS FilerEntity ON Filer.Filer"& _ 
                "EntityId = FilerEntity.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lkupCountry AS Recip"& _ 
                "ientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry."& _ 
                "Code INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IrsFormData1099Oid AS O99 ON Recipient.Id "& _ 
                "= O99.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        O99.IsFinished = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORD"& _ 
                "ER BY P_NAME, R_SSN, R_NAME2, R_FNAME"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1099OidPerRecipientPerFilerDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1099OidPerRecipientPerFilerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.viewForm1099OidPerRecipientPerFilerDataTable = New DataSetReports.viewForm1099OidPerRecipientPerFilerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class IrsForm1099OidTotalsTableAdapter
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
            tableMapping.DataSetTable = "IrsForm1099OidTotals"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("CountOfCOMPFEDID", "CountOfCOMPFEDID")
            tableMapping.ColumnMappings.Add("OriginalIssue", "OriginalIssue")
            tableMapping.ColumnMappings.Add("PeriodicInterest", "PeriodicInterest")
            tableMapping.ColumnMappings.Add("Penalty", "Penalty")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("MaketDiscount", "MaketDiscount")
            tableMapping.ColumnMappings.Add("Acquisition", "Acquisition")
            tableMapping.ColumnMappings.Add("UsTreasury", "UsTreasury")
            tableMapping.ColumnMappings.Add("Expenses", "Expenses")
            tableMapping.ColumnMappings.Add("BondPremium", "BondPremium")
            tableMapping.ColumnMappings.Add("ExemptOID", "ExemptOID")
            tableMapping.ColumnMappings.Add("StateTaxWithheld1", "StateTaxWithheld1")
            tableMapping.ColumnMappings.Add("StateTaxWithheld2", "StateTaxWithheld2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoft"& _ 
                "ware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, Oid.IsFinished AS FINISHED, F"& _ 
                "ilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, Filer"& _ 
                "Entity.TaxId AS FEDERALID, SUM(Oid.AmtOriginalIssue) AS OriginalIssue, SUM(Oid.A"& _ 
                "mtPeriodicInterest) AS PeriodicInterest, SUM(Oid.AmtPenalty) AS Penalty, SUM(Oid"& _ 
                ".AmtFederalTax) AS FederalTax, SUM(Oid.AmtMaketDiscount) AS MaketDiscount, SUM(O"& _ 
                "id.AmtAcquisition) AS Acquisition, SUM(Oid.AmtUsTreasury) AS UsTreasury, SUM(Oid"& _ 
                ".AmtExpenses) AS Expenses, SUM(Oid.AmtBondPremium) AS BondPremium, SUM(Oid.AmtEx"& _ 
                "emptOID) AS ExemptOID, SUM(Oid.StateTaxWithheld1) AS StateTaxWithheld1, SUM(Oid."& _ 
                "StateTaxWithheld2) AS StateTaxWithheld2, COUNT(Recipient.Id) AS CountOfCOMP"& _ 
                "FEDID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Filer INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recipient ON Filer.I"& _ 
                "d = Recipient.FilerId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BusinessEntity AS FilerE"& _ 
                "ntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         I"& _ 
                "rsFormData1099Oid AS Oid ON Recipient.Id = Oid.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY FilerEntity.Entit"& _ 
                "yName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId,"& _ 
                " Oid.IsFinished, Filer.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING        Oid.IsFinished = 1"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.IrsForm1099OidTotalsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetReports.IrsForm1099OidTotalsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.IrsForm1099OidTotalsDataTable = New DataSetReports.IrsForm1099OidTotalsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
