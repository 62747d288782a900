Option Strict Off
Option Explicit On


<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetReports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    Private tablevwExcelErrors As vwExcelErrorsDataTable
    
    Private tablevwFilers As vwFilersDataTable
    
    Private tablevwRecipients As vwRecipientsDataTable
    
    Private tableviewForm1099miscPerRecipientPerFiler As viewForm1099miscPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099miscTotals As IrsForm1099miscTotalsDataTable
    
    Private tableviewFormW2PerRecipientPerFiler As viewFormW2PerRecipientPerFilerDataTable
    
    Private tableIrsFormW2Totals As IrsFormW2TotalsDataTable
    
    Private tableviewForm1098tPerRecipientPerFiler As viewForm1098tPerRecipientPerFilerDataTable
    
    Private tableviewForm1098PerRecipientPerFiler As viewForm1098PerRecipientPerFilerDataTable
    
    Private tableIrsForm1098Totals As IrsForm1098TotalsDataTable
    
    Private tableIrsForm1098tTotals As IrsForm1098tTotalsDataTable
    
    Private tableviewForm1099bPerRecipientPerFiler As viewForm1099bPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099bTotals As IrsForm1099bTotalsDataTable
    
    Private tableviewForm1099cPerRecipientPerFiler As viewForm1099cPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099cTotals As IrsForm1099cTotalsDataTable
    
    Private tableviewForm1099divPerRecipientPerFiler As viewForm1099divPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099DivTotals As IrsForm1099DivTotalsDataTable
    
    Private tableviewForm1099intPerRecipientPerFiler As viewForm1099intPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099IntTotals As IrsForm1099IntTotalsDataTable
    
    Private tableviewForm1099sPerRecipientPerFiler As viewForm1099sPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099sTotals As IrsForm1099sTotalsDataTable
    
    Private tableviewForm1099rPerRecipientPerFiler As viewForm1099rPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099rTotals As IrsForm1099rTotalsDataTable
    
    Private tableviewForm1098ePerRecipientPerFiler As viewForm1098ePerRecipientPerFilerDataTable
    
    Private tableIrsForm1098eTotals As IrsForm1098eTotalsDataTable
    
    Private tableviewForm1099CapPerRecipientPerFiler As viewForm1099CapPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099CapTotals As IrsForm1099CapTotalsDataTable
    
    Private tableviewForm1099gPerRecipientPerFiler As viewForm1099gPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099gTotals As IrsForm1099gTotalsDataTable
    
    Private tableviewForm1099aPerRecipientPerFiler As viewForm1099aPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099aTotals As IrsForm1099aTotalsDataTable
    
    Private tableviewForm1099LtcPerRecipientPerFiler As viewForm1099LtcPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099LtcTotals As IrsForm1099LtcTotalsDataTable
    
    Private tableviewForm1099OidPerRecipientPerFiler As viewForm1099OidPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099OidTotals As IrsForm1099OidTotalsDataTable
    
    Private tableviewForm1099PatrPerRecipientPerFiler As viewForm1099PatrPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099PatrTotals As IrsForm1099PatrTotalsDataTable
    
    Private tableviewForm1099QPerRecipientPerFiler As viewForm1099QPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099QTotals As IrsForm1099QTotalsDataTable
    
    Private tableviewForm1099SaPerRecipientPerFiler As viewForm1099SaPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099SaTotals As IrsForm1099SaTotalsDataTable
    
    Private tableviewForm3921PerRecipientPerFiler As viewForm3921PerRecipientPerFilerDataTable
    
    Private tableIrsForm3921Totals As IrsForm3921TotalsDataTable
    
    Private tableviewForm3922PerRecipientPerFiler As viewForm3922PerRecipientPerFilerDataTable
    
    Private tableIrsForm3922Totals As IrsForm3922TotalsDataTable
    
    Private tableviewFormW2gPerRecipientPerFiler As viewFormW2gPerRecipientPerFilerDataTable
    
    Private tableIrsFormW2gTotals As IrsFormW2gTotalsDataTable
    
    Private tableviewForm5498PerRecipientPerFiler As viewForm5498PerRecipientPerFilerDataTable
    
    Private tableIrsForm5498Totals As IrsForm5498TotalsDataTable
    
    Private tableviewForm5498EsaPerRecipientPerFiler As viewForm5498EsaPerRecipientPerFilerDataTable
    
    Private tableIrsForm5498EsaTotals As IrsForm5498EsaTotalsDataTable
    
    Private tableviewForm5498SaPerRecipientPerFiler As viewForm5498SaPerRecipientPerFilerDataTable
    
    Private tableIrsForm5498SaTotals As IrsForm5498SaTotalsDataTable
    
    Private tableTempExported As TempExportedDataTable
    
    Private tableviewForm1095BPerRecipientPerFiler As viewForm1095BPerRecipientPerFilerDataTable
    
    Private tableIrsForm1099NecTotals As IrsForm1099NecTotalsDataTable
    
    Private tableviewForm1099NecRecipientPerFiler As viewForm1099NecRecipientPerFilerDataTable
    
    Private tableviewForm1095CPerRecipientPerFiler As viewForm1095CPerRecipientPerFilerDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("vwExcelErrors")) Is Nothing) Then
                MyBase.Tables.Add(New vwExcelErrorsDataTable(ds.Tables("vwExcelErrors")))
            End If
            If (Not (ds.Tables("vwFilers")) Is Nothing) Then
                MyBase.Tables.Add(New vwFilersDataTable(ds.Tables("vwFilers")))
            End If
            If (Not (ds.Tables("vwRecipients")) Is Nothing) Then
                MyBase.Tables.Add(New vwRecipientsDataTable(ds.Tables("vwRecipients")))
            End If
            If (Not (ds.Tables("viewForm1099miscPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099miscPerRecipientPerFilerDataTable(ds.Tables("viewForm1099miscPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099miscTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099miscTotalsDataTable(ds.Tables("IrsForm1099miscTotals")))
            End If
            If (Not (ds.Tables("viewFormW2PerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewFormW2PerRecipientPerFilerDataTable(ds.Tables("viewFormW2PerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsFormW2Totals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsFormW2TotalsDataTable(ds.Tables("IrsFormW2Totals")))
            End If
            If (Not (ds.Tables("viewForm1098tPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1098tPerRecipientPerFilerDataTable(ds.Tables("viewForm1098tPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("viewForm1098PerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1098PerRecipientPerFilerDataTable(ds.Tables("viewForm1098PerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1098Totals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1098TotalsDataTable(ds.Tables("IrsForm1098Totals")))
            End If
            If (Not (ds.Tables("IrsForm1098tTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1098tTotalsDataTable(ds.Tables("IrsForm1098tTotals")))
            End If
            If (Not (ds.Tables("viewForm1099bPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099bPerRecipientPerFilerDataTable(ds.Tables("viewForm1099bPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099bTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099bTotalsDataTable(ds.Tables("IrsForm1099bTotals")))
            End If
            If (Not (ds.Tables("viewForm1099cPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099cPerRecipientPerFilerDataTable(ds.Tables("viewForm1099cPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099cTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099cTotalsDataTable(ds.Tables("IrsForm1099cTotals")))
            End If
            If (Not (ds.Tables("viewForm1099divPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099divPerRecipientPerFilerDataTable(ds.Tables("viewForm1099divPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099DivTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099DivTotalsDataTable(ds.Tables("IrsForm1099DivTotals")))
            End If
            If (Not (ds.Tables("viewForm1099intPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099intPerRecipientPerFilerDataTable(ds.Tables("viewForm1099intPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099IntTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099IntTotalsDataTable(ds.Tables("IrsForm1099IntTotals")))
            End If
            If (Not (ds.Tables("viewForm1099sPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099sPerRecipientPerFilerDataTable(ds.Tables("viewForm1099sPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099sTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099sTotalsDataTable(ds.Tables("IrsForm1099sTotals")))
            End If
            If (Not (ds.Tables("viewForm1099rPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099rPerRecipientPerFilerDataTable(ds.Tables("viewForm1099rPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099rTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099rTotalsDataTable(ds.Tables("IrsForm1099rTotals")))
            End If
            If (Not (ds.Tables("viewForm1098ePerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1098ePerRecipientPerFilerDataTable(ds.Tables("viewForm1098ePerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1098eTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1098eTotalsDataTable(ds.Tables("IrsForm1098eTotals")))
            End If
            If (Not (ds.Tables("viewForm1099CapPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099CapPerRecipientPerFilerDataTable(ds.Tables("viewForm1099CapPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099CapTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099CapTotalsDataTable(ds.Tables("IrsForm1099CapTotals")))
            End If
            If (Not (ds.Tables("viewForm1099gPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099gPerRecipientPerFilerDataTable(ds.Tables("viewForm1099gPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099gTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099gTotalsDataTable(ds.Tables("IrsForm1099gTotals")))
            End If
            If (Not (ds.Tables("viewForm1099aPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099aPerRecipientPerFilerDataTable(ds.Tables("viewForm1099aPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099aTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099aTotalsDataTable(ds.Tables("IrsForm1099aTotals")))
            End If
            If (Not (ds.Tables("viewForm1099LtcPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099LtcPerRecipientPerFilerDataTable(ds.Tables("viewForm1099LtcPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099LtcTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099LtcTotalsDataTable(ds.Tables("IrsForm1099LtcTotals")))
            End If
            If (Not (ds.Tables("viewForm1099OidPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099OidPerRecipientPerFilerDataTable(ds.Tables("viewForm1099OidPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099OidTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099OidTotalsDataTable(ds.Tables("IrsForm1099OidTotals")))
            End If
            If (Not (ds.Tables("viewForm1099PatrPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099PatrPerRecipientPerFilerDataTable(ds.Tables("viewForm1099PatrPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099PatrTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099PatrTotalsDataTable(ds.Tables("IrsForm1099PatrTotals")))
            End If
            If (Not (ds.Tables("viewForm1099QPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099QPerRecipientPerFilerDataTable(ds.Tables("viewForm1099QPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099QTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099QTotalsDataTable(ds.Tables("IrsForm1099QTotals")))
            End If
            If (Not (ds.Tables("viewForm1099SaPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099SaPerRecipientPerFilerDataTable(ds.Tables("viewForm1099SaPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099SaTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099SaTotalsDataTable(ds.Tables("IrsForm1099SaTotals")))
            End If
            If (Not (ds.Tables("viewForm3921PerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm3921PerRecipientPerFilerDataTable(ds.Tables("viewForm3921PerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm3921Totals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm3921TotalsDataTable(ds.Tables("IrsForm3921Totals")))
            End If
            If (Not (ds.Tables("viewForm3922PerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm3922PerRecipientPerFilerDataTable(ds.Tables("viewForm3922PerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm3922Totals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm3922TotalsDataTable(ds.Tables("IrsForm3922Totals")))
            End If
            If (Not (ds.Tables("viewFormW2gPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewFormW2gPerRecipientPerFilerDataTable(ds.Tables("viewFormW2gPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsFormW2gTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsFormW2gTotalsDataTable(ds.Tables("IrsFormW2gTotals")))
            End If
            If (Not (ds.Tables("viewForm5498PerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm5498PerRecipientPerFilerDataTable(ds.Tables("viewForm5498PerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm5498Totals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm5498TotalsDataTable(ds.Tables("IrsForm5498Totals")))
            End If
            If (Not (ds.Tables("viewForm5498EsaPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm5498EsaPerRecipientPerFilerDataTable(ds.Tables("viewForm5498EsaPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm5498EsaTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm5498EsaTotalsDataTable(ds.Tables("IrsForm5498EsaTotals")))
            End If
            If (Not (ds.Tables("viewForm5498SaPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm5498SaPerRecipientPerFilerDataTable(ds.Tables("viewForm5498SaPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm5498SaTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm5498SaTotalsDataTable(ds.Tables("IrsForm5498SaTotals")))
            End If
            If (Not (ds.Tables("TempExported")) Is Nothing) Then
                MyBase.Tables.Add(New TempExportedDataTable(ds.Tables("TempExported")))
            End If
            If (Not (ds.Tables("viewForm1095BPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1095BPerRecipientPerFilerDataTable(ds.Tables("viewForm1095BPerRecipientPerFiler")))
            End If
            If (Not (ds.Tables("IrsForm1099NecTotals")) Is Nothing) Then
                MyBase.Tables.Add(New IrsForm1099NecTotalsDataTable(ds.Tables("IrsForm1099NecTotals")))
            End If
            If (Not (ds.Tables("viewForm1099NecRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1099NecRecipientPerFilerDataTable(ds.Tables("viewForm1099NecRecipientPerFiler")))
            End If
            If (Not (ds.Tables("viewForm1095CPerRecipientPerFiler")) Is Nothing) Then
                MyBase.Tables.Add(New viewForm1095CPerRecipientPerFilerDataTable(ds.Tables("viewForm1095CPerRecipientPerFiler")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwExcelErrors() As vwExcelErrorsDataTable
        Get
            Return Me.tablevwExcelErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwFilers() As vwFilersDataTable
        Get
            Return Me.tablevwFilers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vwRecipients() As vwRecipientsDataTable
        Get
            Return Me.tablevwRecipients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewForm1099miscPerRecipientPerFiler() As viewForm1099miscPerRecipientPerFilerDataTable
        Get
            Return Me.tableviewForm1099miscPerRecipientPerFiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IrsForm1099miscTotals() As IrsForm1099miscTotalsDataTable
        Get
            Return Me.tableIrsForm1099miscTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewFormW2PerRecipientPerFiler() As viewFormW2PerRecipientPerFilerDataTable
        Get
            Return Me.tableviewFormW2PerRecipientPerFiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IrsFormW2Totals() As IrsFormW2TotalsDataTable
        Get
            Return Me.tableIrsFormW2Totals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewForm1098tPerRecipientPerFiler() As viewForm1098tPerRecipientPerFilerDataTable
        Get
            Return Me.tableviewForm1098tPerRecipientPerFiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewForm1098PerRecipientPerFiler() As viewForm1098PerRecipientPerFilerDataTable
        Get
            Return Me.tableviewForm1098PerRecipientPerFiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IrsForm1098Totals() As IrsForm1098TotalsDataTable
        Get
            Return Me.tableIrsForm1098Totals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IrsForm1098tTotals() As IrsForm1098tTotalsDataTable
        Get
            Return Me.tableIrsForm1098tTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewForm1099bPerRecipientPerFiler() As viewForm1099bPerRecipientPerFilerDataTable
        Get
            Return Me.tableviewForm1099bPerRecipientPerFiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IrsForm1099bTotals() As IrsForm1099bTotalsDataTable
        Get
            Return Me.tableIrsForm1099bTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewForm1099cPerRecipientPerFiler() As viewForm1099cPerRecipientPerFilerDataTable
        Get
            Return Me.tableviewForm1099cPerRecipientPerFiler
        End Get
    End Property
    
End Class
