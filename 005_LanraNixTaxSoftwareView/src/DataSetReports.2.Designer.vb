Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
