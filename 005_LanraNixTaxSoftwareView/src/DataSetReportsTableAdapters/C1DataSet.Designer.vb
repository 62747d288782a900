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
    Partial Public Class IrsForm1099NecTotalsTableAdapter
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
            tableMapping.DataSetTable = "IrsForm1099NecTotals"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("FEDTX_WH", "FEDTX_WH")
            tableMapping.ColumnMappings.Add("STATETX1", "STATETX1")
            tableMapping.ColumnMappings.Add("STATETX2", "STATETX2")
            tableMapping.ColumnMappings.Add("STATEINC1", "STATEINC1")
            tableMapping.ColumnMappings.Add("STATEINC2", "STATEINC2")
            tableMapping.ColumnMappings.Add("CountOfCOMPFEDID", "CountOfCOMPFEDID")
            tableMapping.ColumnMappings.Add("NonECompensation", "NonECompensation")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, Nec.IsFinished AS FINISHED, F"& _ 
                "ilerEntity.EntityName2 AS P_NAME2,                          "& _ 
                "FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, SUM(Nec."& _ 
                "AmtNonECompensation) AS NonECompensation, SUM(Nec.AmtFederalIncomeTaxWithheld) A"& _ 
                "S FEDTX_WH, SUM(Nec.AmtTaxWithheldState01) AS STATETX1, SUM(Nec.AmtTaxWithheldSt"& _ 
                "ate02) AS STATETX2, SUM(Nec.AmtIncomeState01) AS STATEINC1, SUM(Nec.AmtIncomeSta"& _ 
                "te02) AS STATEINC2, COUNT(Nec.RecipientId) AS CountOfCOMPFEDID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "           Filer INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recipient ON Filer.Id ="& _ 
                " Recipient.FilerId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BusinessEntity AS Fil"& _ 
                "erEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                   IrsFormData1099Nec AS Nec ON Recipient.Id = Nec.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY "& _ 
                "FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, Fi"& _ 
                "lerEntity.TaxId, Nec.IsFinished, Filer.Id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING        (Nec.IsFin"& _ 
                "ished = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.IrsForm1099NecTotalsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetReports.IrsForm1099NecTotalsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.IrsForm1099NecTotalsDataTable = New DataSetReports.IrsForm1099NecTotalsDataTable()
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
    Partial Public Class viewForm1099NecRecipientPerFilerTableAdapter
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
            tableMapping.DataSetTable = "viewForm1099NecRecipientPerFiler"
            tableMapping.ColumnMappings.Add("COMPFEDID", "COMPFEDID")
            tableMapping.ColumnMappings.Add("P_NAME", "P_NAME")
            tableMapping.ColumnMappings.Add("R_SSN", "R_SSN")
            tableMapping.ColumnMappings.Add("MaskedTin", "MaskedTin")
            tableMapping.ColumnMappings.Add("R_NAME2", "R_NAME2")
            tableMapping.ColumnMappings.Add("R_FNAME", "R_FNAME")
            tableMapping.ColumnMappings.Add("FINISHED", "FINISHED")
            tableMapping.ColumnMappings.Add("P_NAME2", "P_NAME2")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("FEDERALID", "FEDERALID")
            tableMapping.ColumnMappings.Add("P_ADDRLN1", "P_ADDRLN1")
            tableMapping.ColumnMappings.Add("P_ADDRLN2", "P_ADDRLN2")
            tableMapping.ColumnMappings.Add("FilerCity", "FilerCity")
            tableMapping.ColumnMappings.Add("FilerState", "FilerState")
            tableMapping.ColumnMappings.Add("FilerZip", "FilerZip")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("R_LNAME", "R_LNAME")
            tableMapping.ColumnMappings.Add("PERSID", "PERSID")
            tableMapping.ColumnMappings.Add("RecAddress1", "RecAddress1")
            tableMapping.ColumnMappings.Add("RecAddress2", "RecAddress2")
            tableMapping.ColumnMappings.Add("RecCity", "RecCity")
            tableMapping.ColumnMappings.Add("RecState", "RecState")
            tableMapping.ColumnMappings.Add("RecZip", "RecZip")
            tableMapping.ColumnMappings.Add("R_MNAME", "R_MNAME")
            tableMapping.ColumnMappings.Add("R_SUFFIX", "R_SUFFIX")
            tableMapping.ColumnMappings.Add("ID_CLIENT", "ID_CLIENT")
            tableMapping.ColumnMappings.Add("ACCT_NO", "ACCT_NO")
            tableMapping.ColumnMappings.Add("FATCA", "FATCA")
            tableMapping.ColumnMappings.Add("TIN_2", "TIN_2")
            tableMapping.ColumnMappings.Add("FEDTX_WH", "FEDTX_WH")
            tableMapping.ColumnMappings.Add("STATETX1", "STATETX1")
            tableMapping.ColumnMappings.Add("STATETX2", "STATETX2")
            tableMapping.ColumnMappings.Add("P_STATE1", "P_STATE1")
            tableMapping.ColumnMappings.Add("P_STATE2", "P_STATE2")
            tableMapping.ColumnMappings.Add("P_STATEID1", "P_STATEID1")
            tableMapping.ColumnMappings.Add("P_STATEID2", "P_STATEID2")
            tableMapping.ColumnMappings.Add("STATEINC1", "STATEINC1")
            tableMapping.ColumnMappings.Add("STATEINC2", "STATEINC2")
            tableMapping.ColumnMappings.Add("IsVoid", "IsVoid")
            tableMapping.ColumnMappings.Add("IsCorrected", "IsCorrected")
            tableMapping.ColumnMappings.Add("Non_Emp", "Non_Emp")
            tableMapping.ColumnMappings.Add("IsStateFiling1", "IsStateFiling1")
            tableMapping.ColumnMappings.Add("IsStateFiling2", "IsStateFiling2")
            tableMapping.ColumnMappings.Add("DIR_SALES", "DIR_SALES")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity"& _ 
                ".TaxId AS R_SSN, RecipientEntity.TaxId AS MaskedTin, RecipientEntity.EntityName"& _ 
                "2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         Nec.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, FilerEntity."& _ 
                "CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressS"& _ 
                "treetLine1 AS P_ADDRLN1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FilerEntity.AddressStreetLine2 AS"& _ 
                " P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProv"& _ 
                "ince AS FilerState, FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPo"& _ 
                "stalCode AS FilerZip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FilerEntity.Phone, RecipientEntity.P"& _ 
                "ersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLin"& _ 
                "e1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvi"& _ 
                "nce AS RecState, RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.Add"& _ 
                "ressPostalCode AS RecZip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RecipientEntity.PersNameMiddle AS R_M"& _ 
                "NAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, Nec.ClientId AS ID_CLIENT, Nec."& _ 
                "AccountNumber AS ACCT_NO, Nec.IsSecondTaxIdNoted AS TIN_2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Nec.AmtFederalIncomeTaxWithheld AS FEDTX_WH, Nec.AmtNonECompensation AS Non_Emp,"& _ 
                " Nec.AmtTaxWithheldState01 AS STATETX1, Nec.AmtTaxWithheldState02 AS STATETX2, N"& _ 
                "ec.StateCode01 AS P_STATE1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Nec.StateCode02 AS P_STATE"& _ 
                "2, Nec.PayerStateCode01 AS P_STATEID1, Nec.PayerStateCode02 AS P_STATEID2, Nec.A"& _ 
                "mtIncomeState01 AS STATEINC1, Nec.AmtIncomeState02 AS STATEINC2, Nec.IsVoid, Nec."& _ 
                "IsCorrected, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Nec.IsStateFiling1, Nec.IsStateFiling2, Nec.Is"& _ 
                "SoldResaleProducts5000Plus AS DIR_SALES, Nec.IsFATCA AS FATCA"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      BusinessEntity RecipientEntity INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recipien"& _ 
                "t ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       Filer ON Recipient.FilerId = Filer.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "BusinessEntity FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         lkupCountry RecipientCountry ON RecipientEntity.AddressCountryCode = Recipi"& _ 
                "entCountry.Code INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IrsFormData1099Nec Nec ON Recipien"& _ 
                "t.Id = Nec.RecipientId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Nec.IsFinished = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY P_"& _ 
                "NAME, R_SSN, R_NAME2, R_FNAME"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReports.viewForm1099NecRecipientPerFilerDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetReports.viewForm1099NecRecipientPerFilerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetReports.viewForm1099NecRecipientPerFilerDataTable = New DataSetReports.viewForm1099NecRecipientPerFilerDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
