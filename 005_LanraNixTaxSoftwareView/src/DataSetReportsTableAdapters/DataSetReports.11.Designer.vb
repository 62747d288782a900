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
    Partial Public Class viewForm1099gPerRecipientPerFilerTableAdapter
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
            tableMapping.DataSetTable = "viewForm1099gPerRecipientPerFiler"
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
            tableMapping.ColumnMappings.Add("StateTaxWithheld1", "StateTaxWithheld1")
            tableMapping.ColumnMappings.Add("StateTaxWithheld2", "StateTaxWithheld2")
            tableMapping.ColumnMappings.Add("State1", "State1")
            tableMapping.ColumnMappings.Add("State2", "State2")
            tableMapping.ColumnMappings.Add("Unemployment", "Unemployment")
            tableMapping.ColumnMappings.Add("StateRefunds", "StateRefunds")
            tableMapping.ColumnMappings.Add("Box2TaxYear", "Box2TaxYear")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("RTAA", "RTAA")
            tableMapping.ColumnMappings.Add("Grants", "Grants")
            tableMapping.ColumnMappings.Add("Agriculture", "Agriculture")
            tableMapping.ColumnMappings.Add("IsTradeIncome", "IsTradeIncome")
            tableMapping.ColumnMappings.Add("MarketGain", "MarketGain")
            tableMapping.ColumnMappings.Add("StateIDNo1", "StateIDNo1")
            tableMapping.ColumnMappings.Add("StateIDNo2", "StateIDNo2")
            tableMapping.ColumnMappings.Add("TIN_2", "TIN_2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSof"& _ 
                "tware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity."& _ 
                "TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RecipientEntity.PersNameFirst"& _ 
                " AS R_FNAME, g99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, Fil"& _ 
                "erEntity.CompOfficeCode AS Location, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FilerEntity.TaxId AS FEDERA"& _ 
                "LID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2"& _ 
                " AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FilerEntity.AddressSt"& _ 
                "ateOrProvince AS FilerState, FilerEntity.AddressCountryCode || ',  ' || FilerEnt"& _ 
                "ity.AddressPostalCode AS FilerZip, FilerEntity.Phone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RecipientEntity.PersNameLast AS"& _ 
                " R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddre"& _ 
                "ss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEnti"& _ 
                "ty.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPos"& _ 
                "talCode AS RecZip, RecipientEntity.PersNameMiddle AS R_MNAME, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RecipientEntit"& _ 
                "y.PersNameSuffix AS R_SUFFIX, g99.ClientId AS ID_CLIENT, g99.AccountNumber AS ACC"& _ 
                "T_NO, g99.AmtUnemployment AS Unemployment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         g99.AmtStateRefunds AS StateRefun"& _ 
                "ds, g99.Box2TaxYear, g99.AmtFederalTax AS FederalTax, g99.AmtRTAA AS RTAA, g99.Am"& _ 
                "tGrants AS Grants, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         g99.AmtAgriculture AS Agriculture, g99.IsTradeIncome, g99.I"& _ 
                "sSecondTaxIdNoted AS TIN_2, g99.AmtMarketGain AS MarketGain, g99.State1, g99.Stat"& _ 
                "e2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         g99.StateIDNo1, g99.StateIDNo2, g99.StateTaxWithheld1, g99.StateTaxWithhe"& _ 
                "ld2, g99.IsVoid, g99.IsCorrected"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BusinessEntity AS RecipientEntity INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Filer"& _ 
                " ON Recipient.FilerId = Filer.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BusinessEntity AS FilerEntity ON Fil"& _ 
                "er.FilerEntityId = FilerEntity.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lkupCountry AS RecipientCountry ON Rec"& _ 
                "ipientEntity.AddressCountryCode = RecipientCountry.Code INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IrsFormData1099"& _ 
                "G AS g99 ON Recipient.Id = g99.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (g99.IsFinished = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY P_NAME, R_SSN, R_NAME2, R_"& _ 
                "FNAME"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1099gPerRecipientPerFilerDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1099gPerRecipientPerFilerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.viewForm1099gPerRecipientPerFilerDataTable = New DataSetReports.viewForm1099gPerRecipientPerFilerDataTable()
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
    Partial Public Class IrsForm1099gTotalsTableAdapter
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
            tableMapping.DataSetTable = "IrsForm1099gTotals"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("FederalTax", "FederalTax")
            tableMapping.ColumnMappings.Add("Unemployment", "Unemployment")
            tableMapping.ColumnMappings.Add("StateRefunds", "StateRefunds")
            tableMapping.ColumnMappings.Add("RTAA", "RTAA")
            tableMapping.ColumnMappings.Add("Grants", "Grants")
            tableMapping.ColumnMappings.Add("Agriculture", "Agriculture")
            tableMapping.ColumnMappings.Add("MarketGain", "MarketGain")
            tableMapping.ColumnMappings.Add("StateTaxWithheld1", "StateTaxWithheld1")
            tableMapping.ColumnMappings.Add("StateTaxWithheld2", "StateTaxWithheld2")
            tableMapping.ColumnMappings.Add("CountOfCOMPFEDID", "CountOfCOMPFEDID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSof"& _ 
                "tware.View\Database\DataFile\TaxSoftware_2023.db"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, g99.IsFinished AS FINISHED, F"& _ 
                "ilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, Filer"& _ 
                "Entity.TaxId AS FEDERALID, SUM(g99.AmtUnemployment) AS Unemployment, SUM(g99.Amt"& _ 
                "StateRefunds) AS StateRefunds, SUM(g99.AmtFederalTax) AS FederalTax, SUM(g99.Amt"& _ 
                "RTAA) AS RTAA, SUM(g99.AmtGrants) AS Grants, SUM(g99.AmtAgriculture) AS Agricultu"& _ 
                "re, SUM(g99.AmtMarketGain) AS MarketGain, SUM(g99.StateTaxWithheld1) AS StateTaxW"& _ 
                "ithheld1, SUM(g99.StateTaxWithheld2) AS StateTaxWithheld2, COUNT(g99.Recipi"& _ 
                "entId) AS CountOfCOMPFEDID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Filer INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recipient ON Filer.Id"& _ 
                " = Recipient.FilerId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BusinessEntity AS FilerEntity ON Filer.Filer"& _ 
                "EntityId = FilerEntity.Id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IrsFormData1099G AS g99 ON Recipient.Id = "& _ 
                "g99.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.Comp"& _ 
                "OfficeCode, FilerEntity.TaxId, g99.IsFinished, Filer.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING        (g99.IsFinished = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.IrsForm1099gTotalsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetReports.IrsForm1099gTotalsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.IrsForm1099gTotalsDataTable = New DataSetReports.IrsForm1099gTotalsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
