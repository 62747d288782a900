Option Strict Off
Option Explicit On

Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet

    Partial Public Class viewForm1099rPerRecipientPerFilerRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsR_MNAMENull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.R_MNAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetR_MNAMENull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.R_MNAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsR_SUFFIXNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.R_SUFFIXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetR_SUFFIXNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.R_SUFFIXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsR_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.R_NAME2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetR_NAME2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.R_NAME2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRecAddress1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.RecAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRecAddress1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.RecAddress1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRecAddress2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.RecAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRecAddress2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.RecAddress2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRecCityNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.RecCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRecCityNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.RecCityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRecStateNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.RecStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRecStateNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.RecStateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRecZipNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.RecZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRecZipNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.RecZipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsACCT_NONull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.ACCT_NOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetACCT_NONull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.ACCT_NOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.PaymentDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPaymentDateNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtGrossDistributionNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtGrossDistributionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtGrossDistributionNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtGrossDistributionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtTaxableNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtTaxableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtTaxableNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtTaxableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtCapitalGainNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtCapitalGainColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtCapitalGainNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtCapitalGainColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtFederalTaxNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtFederalTaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtFederalTaxNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtFederalTaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtInsuranceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtInsuranceNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtInsuranceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtSecuritiesNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtSecuritiesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtSecuritiesNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtSecuritiesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.DistributionCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDistributionCodeNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtOtherNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtOtherColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtOtherNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtOtherColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPercentOtherNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.PercentOtherColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPercentOtherNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.PercentOtherColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsYourPercentageNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.YourPercentageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetYourPercentageNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.YourPercentageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtTotalContributionNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtTotalContributionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtTotalContributionNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtTotalContributionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmtToIRRNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.AmtToIRRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmtToIRRNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.AmtToIRRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFirstYearOfRothNull() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.FirstYearOfRothColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFirstYearOfRothNull()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.FirstYearOfRothColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStateTaxWithheld1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.StateTaxWithheld1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStateTaxWithheld1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.StateTaxWithheld1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStateTaxWithheld2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.StateTaxWithheld2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStateTaxWithheld2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.StateTaxWithheld2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsState1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.State1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetState1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.State1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsState2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.State2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetState2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.State2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStateIdNo1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.StateIdNo1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStateIdNo1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.StateIdNo1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStateIdNo2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.StateIdNo2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStateIdNo2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.StateIdNo2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStateDistribution1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.StateDistribution1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStateDistribution1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.StateDistribution1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStateDistribution2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.StateDistribution2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStateDistribution2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.StateDistribution2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocalTaxWithheld1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.LocalTaxWithheld1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocalTaxWithheld1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.LocalTaxWithheld1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocalTaxWithheld2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.LocalTaxWithheld2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocalTaxWithheld2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.LocalTaxWithheld2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocal1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.Local1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocal1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.Local1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocal2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.Local2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocal2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.Local2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocalDistribution1Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.LocalDistribution1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocalDistribution1Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.LocalDistribution1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocalDistribution2Null() As Boolean
            Return Me.IsNull(Me.tableviewForm1099rPerRecipientPerFiler.LocalDistribution2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocalDistribution2Null()
            Me(Me.tableviewForm1099rPerRecipientPerFiler.LocalDistribution2Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class IrsForm1099rTotalsRow
        Inherits Global.System.Data.DataRow

        Private tableIrsForm1099rTotals As IrsForm1099rTotalsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIrsForm1099rTotals = CType(Me.Table, IrsForm1099rTotalsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Id() As Long
            Get
                Return CType(Me(Me.tableIrsForm1099rTotals.IdColumn), Long)
            End Get
            Set
                Me(Me.tableIrsForm1099rTotals.IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property P_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableIrsForm1099rTotals.P_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME' in table 'IrsForm1099rTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099rTotals.P_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FINISHED() As Boolean
            Get
                Return CType(Me(Me.tableIrsForm1099rTotals.FINISHEDColumn), Boolean)
            End Get
            Set
                Me(Me.tableIrsForm1099rTotals.FINISHEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property P_NAME2() As String
            Get
                Try
                    Return CType(Me(Me.tableIrsForm1099rTotals.P_NAME2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_NAME2' in table 'IrsForm1099rTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrsForm1099rTotals.P_NAME2Column) = value
            End Set
        End Property

    End Class

End Class
