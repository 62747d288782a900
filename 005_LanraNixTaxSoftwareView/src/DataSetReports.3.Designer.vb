Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablevwExcelErrors = CType(MyBase.Tables("vwExcelErrors"),vwExcelErrorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwExcelErrors) Is Nothing) Then
                Me.tablevwExcelErrors.InitVars
            End If
        End If
        Me.tablevwFilers = CType(MyBase.Tables("vwFilers"),vwFilersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwFilers) Is Nothing) Then
                Me.tablevwFilers.InitVars
            End If
        End If
        Me.tablevwRecipients = CType(MyBase.Tables("vwRecipients"),vwRecipientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevwRecipients) Is Nothing) Then
                Me.tablevwRecipients.InitVars
            End If
        End If
        Me.tableviewForm1099miscPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099miscPerRecipientPerFiler"),viewForm1099miscPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099miscPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099miscPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099miscTotals = CType(MyBase.Tables("IrsForm1099miscTotals"),IrsForm1099miscTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099miscTotals) Is Nothing) Then
                Me.tableIrsForm1099miscTotals.InitVars
            End If
        End If
        Me.tableviewFormW2PerRecipientPerFiler = CType(MyBase.Tables("viewFormW2PerRecipientPerFiler"),viewFormW2PerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewFormW2PerRecipientPerFiler) Is Nothing) Then
                Me.tableviewFormW2PerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsFormW2Totals = CType(MyBase.Tables("IrsFormW2Totals"),IrsFormW2TotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsFormW2Totals) Is Nothing) Then
                Me.tableIrsFormW2Totals.InitVars
            End If
        End If
        Me.tableviewForm1098tPerRecipientPerFiler = CType(MyBase.Tables("viewForm1098tPerRecipientPerFiler"),viewForm1098tPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1098tPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1098tPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableviewForm1098PerRecipientPerFiler = CType(MyBase.Tables("viewForm1098PerRecipientPerFiler"),viewForm1098PerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1098PerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1098PerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1098Totals = CType(MyBase.Tables("IrsForm1098Totals"),IrsForm1098TotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1098Totals) Is Nothing) Then
                Me.tableIrsForm1098Totals.InitVars
            End If
        End If
        Me.tableIrsForm1098tTotals = CType(MyBase.Tables("IrsForm1098tTotals"),IrsForm1098tTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1098tTotals) Is Nothing) Then
                Me.tableIrsForm1098tTotals.InitVars
            End If
        End If
        Me.tableviewForm1099bPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099bPerRecipientPerFiler"),viewForm1099bPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099bPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099bPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099bTotals = CType(MyBase.Tables("IrsForm1099bTotals"),IrsForm1099bTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099bTotals) Is Nothing) Then
                Me.tableIrsForm1099bTotals.InitVars
            End If
        End If
        Me.tableviewForm1099cPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099cPerRecipientPerFiler"),viewForm1099cPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099cPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099cPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099cTotals = CType(MyBase.Tables("IrsForm1099cTotals"),IrsForm1099cTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099cTotals) Is Nothing) Then
                Me.tableIrsForm1099cTotals.InitVars
            End If
        End If
        Me.tableviewForm1099divPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099divPerRecipientPerFiler"),viewForm1099divPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099divPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099divPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099DivTotals = CType(MyBase.Tables("IrsForm1099DivTotals"),IrsForm1099DivTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099DivTotals) Is Nothing) Then
                Me.tableIrsForm1099DivTotals.InitVars
            End If
        End If
        Me.tableviewForm1099intPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099intPerRecipientPerFiler"),viewForm1099intPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099intPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099intPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099IntTotals = CType(MyBase.Tables("IrsForm1099IntTotals"),IrsForm1099IntTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099IntTotals) Is Nothing) Then
                Me.tableIrsForm1099IntTotals.InitVars
            End If
        End If
        Me.tableviewForm1099sPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099sPerRecipientPerFiler"),viewForm1099sPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099sPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099sPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099sTotals = CType(MyBase.Tables("IrsForm1099sTotals"),IrsForm1099sTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099sTotals) Is Nothing) Then
                Me.tableIrsForm1099sTotals.InitVars
            End If
        End If
        Me.tableviewForm1099rPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099rPerRecipientPerFiler"),viewForm1099rPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099rPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099rPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099rTotals = CType(MyBase.Tables("IrsForm1099rTotals"),IrsForm1099rTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099rTotals) Is Nothing) Then
                Me.tableIrsForm1099rTotals.InitVars
            End If
        End If
        Me.tableviewForm1098ePerRecipientPerFiler = CType(MyBase.Tables("viewForm1098ePerRecipientPerFiler"),viewForm1098ePerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1098ePerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1098ePerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1098eTotals = CType(MyBase.Tables("IrsForm1098eTotals"),IrsForm1098eTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1098eTotals) Is Nothing) Then
                Me.tableIrsForm1098eTotals.InitVars
            End If
        End If
        Me.tableviewForm1099CapPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099CapPerRecipientPerFiler"),viewForm1099CapPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099CapPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099CapPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099CapTotals = CType(MyBase.Tables("IrsForm1099CapTotals"),IrsForm1099CapTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099CapTotals) Is Nothing) Then
                Me.tableIrsForm1099CapTotals.InitVars
            End If
        End If
        Me.tableviewForm1099gPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099gPerRecipientPerFiler"),viewForm1099gPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099gPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099gPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099gTotals = CType(MyBase.Tables("IrsForm1099gTotals"),IrsForm1099gTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099gTotals) Is Nothing) Then
                Me.tableIrsForm1099gTotals.InitVars
            End If
        End If
        Me.tableviewForm1099aPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099aPerRecipientPerFiler"),viewForm1099aPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099aPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099aPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099aTotals = CType(MyBase.Tables("IrsForm1099aTotals"),IrsForm1099aTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099aTotals) Is Nothing) Then
                Me.tableIrsForm1099aTotals.InitVars
            End If
        End If
        Me.tableviewForm1099LtcPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099LtcPerRecipientPerFiler"),viewForm1099LtcPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099LtcPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099LtcPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099LtcTotals = CType(MyBase.Tables("IrsForm1099LtcTotals"),IrsForm1099LtcTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099LtcTotals) Is Nothing) Then
                Me.tableIrsForm1099LtcTotals.InitVars
            End If
        End If
        Me.tableviewForm1099OidPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099OidPerRecipientPerFiler"),viewForm1099OidPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099OidPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099OidPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099OidTotals = CType(MyBase.Tables("IrsForm1099OidTotals"),IrsForm1099OidTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099OidTotals) Is Nothing) Then
                Me.tableIrsForm1099OidTotals.InitVars
            End If
        End If
        Me.tableviewForm1099PatrPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099PatrPerRecipientPerFiler"),viewForm1099PatrPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099PatrPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099PatrPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099PatrTotals = CType(MyBase.Tables("IrsForm1099PatrTotals"),IrsForm1099PatrTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099PatrTotals) Is Nothing) Then
                Me.tableIrsForm1099PatrTotals.InitVars
            End If
        End If
        Me.tableviewForm1099QPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099QPerRecipientPerFiler"),viewForm1099QPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099QPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099QPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099QTotals = CType(MyBase.Tables("IrsForm1099QTotals"),IrsForm1099QTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099QTotals) Is Nothing) Then
                Me.tableIrsForm1099QTotals.InitVars
            End If
        End If
        Me.tableviewForm1099SaPerRecipientPerFiler = CType(MyBase.Tables("viewForm1099SaPerRecipientPerFiler"),viewForm1099SaPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099SaPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099SaPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099SaTotals = CType(MyBase.Tables("IrsForm1099SaTotals"),IrsForm1099SaTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099SaTotals) Is Nothing) Then
                Me.tableIrsForm1099SaTotals.InitVars
            End If
        End If
        Me.tableviewForm3921PerRecipientPerFiler = CType(MyBase.Tables("viewForm3921PerRecipientPerFiler"),viewForm3921PerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm3921PerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm3921PerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm3921Totals = CType(MyBase.Tables("IrsForm3921Totals"),IrsForm3921TotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm3921Totals) Is Nothing) Then
                Me.tableIrsForm3921Totals.InitVars
            End If
        End If
        Me.tableviewForm3922PerRecipientPerFiler = CType(MyBase.Tables("viewForm3922PerRecipientPerFiler"),viewForm3922PerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm3922PerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm3922PerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm3922Totals = CType(MyBase.Tables("IrsForm3922Totals"),IrsForm3922TotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm3922Totals) Is Nothing) Then
                Me.tableIrsForm3922Totals.InitVars
            End If
        End If
        Me.tableviewFormW2gPerRecipientPerFiler = CType(MyBase.Tables("viewFormW2gPerRecipientPerFiler"),viewFormW2gPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewFormW2gPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewFormW2gPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsFormW2gTotals = CType(MyBase.Tables("IrsFormW2gTotals"),IrsFormW2gTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsFormW2gTotals) Is Nothing) Then
                Me.tableIrsFormW2gTotals.InitVars
            End If
        End If
        Me.tableviewForm5498PerRecipientPerFiler = CType(MyBase.Tables("viewForm5498PerRecipientPerFiler"),viewForm5498PerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm5498PerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm5498PerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm5498Totals = CType(MyBase.Tables("IrsForm5498Totals"),IrsForm5498TotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm5498Totals) Is Nothing) Then
                Me.tableIrsForm5498Totals.InitVars
            End If
        End If
        Me.tableviewForm5498EsaPerRecipientPerFiler = CType(MyBase.Tables("viewForm5498EsaPerRecipientPerFiler"),viewForm5498EsaPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm5498EsaPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm5498EsaPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm5498EsaTotals = CType(MyBase.Tables("IrsForm5498EsaTotals"),IrsForm5498EsaTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm5498EsaTotals) Is Nothing) Then
                Me.tableIrsForm5498EsaTotals.InitVars
            End If
        End If
        Me.tableviewForm5498SaPerRecipientPerFiler = CType(MyBase.Tables("viewForm5498SaPerRecipientPerFiler"),viewForm5498SaPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm5498SaPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm5498SaPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm5498SaTotals = CType(MyBase.Tables("IrsForm5498SaTotals"),IrsForm5498SaTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm5498SaTotals) Is Nothing) Then
                Me.tableIrsForm5498SaTotals.InitVars
            End If
        End If
        Me.tableTempExported = CType(MyBase.Tables("TempExported"),TempExportedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempExported) Is Nothing) Then
                Me.tableTempExported.InitVars
            End If
        End If
        Me.tableviewForm1095BPerRecipientPerFiler = CType(MyBase.Tables("viewForm1095BPerRecipientPerFiler"),viewForm1095BPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1095BPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1095BPerRecipientPerFiler.InitVars
            End If
        End If
        Me.tableIrsForm1099NecTotals = CType(MyBase.Tables("IrsForm1099NecTotals"),IrsForm1099NecTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrsForm1099NecTotals) Is Nothing) Then
                Me.tableIrsForm1099NecTotals.InitVars
            End If
        End If
        Me.tableviewForm1099NecRecipientPerFiler = CType(MyBase.Tables("viewForm1099NecRecipientPerFiler"),viewForm1099NecRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1099NecRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1099NecRecipientPerFiler.InitVars
            End If
        End If
        Me.tableviewForm1095CPerRecipientPerFiler = CType(MyBase.Tables("viewForm1095CPerRecipientPerFiler"),viewForm1095CPerRecipientPerFilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewForm1095CPerRecipientPerFiler) Is Nothing) Then
                Me.tableviewForm1095CPerRecipientPerFiler.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevwExcelErrors = New vwExcelErrorsDataTable
        MyBase.Tables.Add(Me.tablevwExcelErrors)
        Me.tablevwFilers = New vwFilersDataTable
        MyBase.Tables.Add(Me.tablevwFilers)
        Me.tablevwRecipients = New vwRecipientsDataTable
        MyBase.Tables.Add(Me.tablevwRecipients)
        Me.tableviewForm1099miscPerRecipientPerFiler = New viewForm1099miscPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099miscPerRecipientPerFiler)
        Me.tableIrsForm1099miscTotals = New IrsForm1099miscTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099miscTotals)
        Me.tableviewFormW2PerRecipientPerFiler = New viewFormW2PerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewFormW2PerRecipientPerFiler)
        Me.tableIrsFormW2Totals = New IrsFormW2TotalsDataTable
        MyBase.Tables.Add(Me.tableIrsFormW2Totals)
        Me.tableviewForm1098tPerRecipientPerFiler = New viewForm1098tPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1098tPerRecipientPerFiler)
        Me.tableviewForm1098PerRecipientPerFiler = New viewForm1098PerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1098PerRecipientPerFiler)
        Me.tableIrsForm1098Totals = New IrsForm1098TotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1098Totals)
        Me.tableIrsForm1098tTotals = New IrsForm1098tTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1098tTotals)
        Me.tableviewForm1099bPerRecipientPerFiler = New viewForm1099bPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099bPerRecipientPerFiler)
        Me.tableIrsForm1099bTotals = New IrsForm1099bTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099bTotals)
        Me.tableviewForm1099cPerRecipientPerFiler = New viewForm1099cPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099cPerRecipientPerFiler)
        Me.tableIrsForm1099cTotals = New IrsForm1099cTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099cTotals)
        Me.tableviewForm1099divPerRecipientPerFiler = New viewForm1099divPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099divPerRecipientPerFiler)
        Me.tableIrsForm1099DivTotals = New IrsForm1099DivTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099DivTotals)
        Me.tableviewForm1099intPerRecipientPerFiler = New viewForm1099intPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099intPerRecipientPerFiler)
        Me.tableIrsForm1099IntTotals = New IrsForm1099IntTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099IntTotals)
        Me.tableviewForm1099sPerRecipientPerFiler = New viewForm1099sPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099sPerRecipientPerFiler)
        Me.tableIrsForm1099sTotals = New IrsForm1099sTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099sTotals)
        Me.tableviewForm1099rPerRecipientPerFiler = New viewForm1099rPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099rPerRecipientPerFiler)
        Me.tableIrsForm1099rTotals = New IrsForm1099rTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099rTotals)
        Me.tableviewForm1098ePerRecipientPerFiler = New viewForm1098ePerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1098ePerRecipientPerFiler)
        Me.tableIrsForm1098eTotals = New IrsForm1098eTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1098eTotals)
        Me.tableviewForm1099CapPerRecipientPerFiler = New viewForm1099CapPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099CapPerRecipientPerFiler)
        Me.tableIrsForm1099CapTotals = New IrsForm1099CapTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099CapTotals)
        Me.tableviewForm1099gPerRecipientPerFiler = New viewForm1099gPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099gPerRecipientPerFiler)
        Me.tableIrsForm1099gTotals = New IrsForm1099gTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099gTotals)
        Me.tableviewForm1099aPerRecipientPerFiler = New viewForm1099aPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099aPerRecipientPerFiler)
        Me.tableIrsForm1099aTotals = New IrsForm1099aTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099aTotals)
        Me.tableviewForm1099LtcPerRecipientPerFiler = New viewForm1099LtcPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099LtcPerRecipientPerFiler)
        Me.tableIrsForm1099LtcTotals = New IrsForm1099LtcTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099LtcTotals)
        Me.tableviewForm1099OidPerRecipientPerFiler = New viewForm1099OidPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099OidPerRecipientPerFiler)
        Me.tableIrsForm1099OidTotals = New IrsForm1099OidTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099OidTotals)
        Me.tableviewForm1099PatrPerRecipientPerFiler = New viewForm1099PatrPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099PatrPerRecipientPerFiler)
        Me.tableIrsForm1099PatrTotals = New IrsForm1099PatrTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099PatrTotals)
        Me.tableviewForm1099QPerRecipientPerFiler = New viewForm1099QPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099QPerRecipientPerFiler)
        Me.tableIrsForm1099QTotals = New IrsForm1099QTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099QTotals)
        Me.tableviewForm1099SaPerRecipientPerFiler = New viewForm1099SaPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099SaPerRecipientPerFiler)
        Me.tableIrsForm1099SaTotals = New IrsForm1099SaTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099SaTotals)
        Me.tableviewForm3921PerRecipientPerFiler = New viewForm3921PerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm3921PerRecipientPerFiler)
        Me.tableIrsForm3921Totals = New IrsForm3921TotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm3921Totals)
        Me.tableviewForm3922PerRecipientPerFiler = New viewForm3922PerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm3922PerRecipientPerFiler)
        Me.tableIrsForm3922Totals = New IrsForm3922TotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm3922Totals)
        Me.tableviewFormW2gPerRecipientPerFiler = New viewFormW2gPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewFormW2gPerRecipientPerFiler)
        Me.tableIrsFormW2gTotals = New IrsFormW2gTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsFormW2gTotals)
        Me.tableviewForm5498PerRecipientPerFiler = New viewForm5498PerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm5498PerRecipientPerFiler)
        Me.tableIrsForm5498Totals = New IrsForm5498TotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm5498Totals)
        Me.tableviewForm5498EsaPerRecipientPerFiler = New viewForm5498EsaPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm5498EsaPerRecipientPerFiler)
        Me.tableIrsForm5498EsaTotals = New IrsForm5498EsaTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm5498EsaTotals)
        Me.tableviewForm5498SaPerRecipientPerFiler = New viewForm5498SaPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm5498SaPerRecipientPerFiler)
        Me.tableIrsForm5498SaTotals = New IrsForm5498SaTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm5498SaTotals)
        Me.tableTempExported = New TempExportedDataTable
        MyBase.Tables.Add(Me.tableTempExported)
        Me.tableviewForm1095BPerRecipientPerFiler = New viewForm1095BPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1095BPerRecipientPerFiler)
        Me.tableIrsForm1099NecTotals = New IrsForm1099NecTotalsDataTable
        MyBase.Tables.Add(Me.tableIrsForm1099NecTotals)
        Me.tableviewForm1099NecRecipientPerFiler = New viewForm1099NecRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1099NecRecipientPerFiler)
        Me.tableviewForm1095CPerRecipientPerFiler = New viewForm1095CPerRecipientPerFilerDataTable
        MyBase.Tables.Add(Me.tableviewForm1095CPerRecipientPerFiler)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwExcelErrors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwFilers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevwRecipients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeviewForm1099miscPerRecipientPerFiler() As Boolean
        Return false
    End Function
    
End Class
