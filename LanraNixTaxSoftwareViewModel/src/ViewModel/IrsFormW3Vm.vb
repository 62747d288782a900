' IrsFormW3Vm: the W-3 of a filer: totals of its finished W-2s (QueryBuilder.GetW3DataForPrint over TempW3), saved to IrsFormDataW3.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Builds the W-3 for a filer from its W-2s. RetrieveTaxStates gives the per-state totals for
    ''' the state choice. RetrieveTaxData must fill TempW3 before it reads the print totals, since
    ''' those are computed over TempW3. UpdateTaxData writes the shown values back as a fresh
    ''' IrsFormDataW3 row and copies the contact details to the filer's business entity.
    ''' </summary>
    Public Class IrsFormW3Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            ' Only the recipient goes to the base class, because this class writes its own SQL.
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AllocatedTips As String

        Public Property ContactPerson As String

        Public Property ControlNo As String

        Public Property DeferredCompensation As String

        Public Property DependentCareBenefits As String

        Public ReadOnly Property DtTaxStates As DataTable

        Public Property Email As String

        Public Property Establishment As String

        Public Property FaxNum As String

        Public Property FedTax As String

        Public ReadOnly Property Fw2Instruction As Object
            Get
                Return "iw2-w3-w2c-w3c.pdf"
            End Get
        End Property

        Public Property Id As String

        Public Property IncomeBySickPay As String

        Public Property IsThirdPartySickPay As Boolean

        Public Property KindOfEmployer As String

        Public Property KindOfPayer As String

        Public Property LocalIncome As String

        Public Property LocalWages As String

        Public Property MedicareTax As String

        Public Property MedicareWagesTips As String

        Public Property NonqualifiedPlans As String

        Public Property OfficeOnly As String

        Public Property OtherEin As String

        Public Property PhoneNum As String

        ''' <summary>Row Id 0 = all states, then one row per state code and id of the filer's W-2s, with their state and local totals.</summary>
        Public Sub RetrieveTaxStates(compID As Integer, notCalvitroFiling As Integer)
            ' Slot 1 and slot 2 states of each W-2 become separate rows, and a slot with an empty
            ' or NULL code is skipped. So a W-2 with two states counts in both of its groups.
            ' Unlike the W-3C, the all-states row carries '' codes rather than 'X'.
            _DtTaxStates = Query("WITH s AS (" &
                "SELECT w.StateCode1 AS StateCode, w.StateId1 AS StateId, w.AmtStateWages1 AS W, w.AmtStateIncome1 AS T, w.AmtLocalWages1 AS LW, w.AmtLocalIncome1 AS LT " &
                "FROM viewFormW2PerRecipientPerFiler w INNER JOIN Recipient r ON r.Id = w.PERSID WHERE r.FilerId = @filer AND IfNull(w.StateCode1, '') <> '' UNION ALL " &
                "SELECT w.StateCode2, w.StateId2, w.AmtStateWages2, w.AmtStateIncome2, w.AmtLocalWages2, w.AmtLocalIncome2 " &
                "FROM viewFormW2PerRecipientPerFiler w INNER JOIN Recipient r ON r.Id = w.PERSID WHERE r.FilerId = @filer AND IfNull(w.StateCode2, '') <> '') " &
                "SELECT 0 AS Id, '' AS StateCode, '' AS StateId, SUM(W) AS StateWages, SUM(T) AS StateTax, SUM(LW) AS LocalWages, SUM(LT) AS LocalTax FROM s " &
                "UNION ALL SELECT ROW_NUMBER() OVER (ORDER BY StateCode, StateId), StateCode, StateId, SUM(W), SUM(T), SUM(LW), SUM(LT) FROM s GROUP BY StateCode, StateId;",
                New SQLiteParameter("@filer", compID))
        End Sub

        Public Property SsTax As String

        Public Property SsTips As String

        Public Property SsWages As String

        Public Property StateCode As String

        Public Property StateIncome As String

        Public Property StateWages As String

        Public Property TotalW2 As String

        Public Property Wages As String

        ''' <summary>TempW3 takes the saved W-3 (or a blank one) with the current W-2 count; DtTax = the W-3 totals, of one state when a code is given.</summary>
        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            Dim id = CInt(filerId)
            ' The state code comes in trans and the state id in getFillingMethod, and Nothing
            ' becomes '' for each.
            Dim state = If(CStr(trans), ""), stateId = If(getFillingMethod, "")
            Dim filerParameter = {New SQLiteParameter("@filer", id)}
            ' Runs in one call. CreateTempW3's SQL comes first, then the saved W-3 fields are
            ' copied in. A row with IsSickPay 0 is added when TempW3 has no rows at all, and W2Num
            ' is set on every row to the filer's current W-2 count. The NOT EXISTS test checks the
            ' whole table, not just this filer's rows.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.CreateTempW3() &
                " INSERT INTO TempW3 (FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare, isNoneApply, is501c, isNon501c, isStateLocal, isFederal," &
                " IsSickPay, Establishment, OtherEIN, OfficeOnly, EmployerFaxNum, SumDeferred, ThirdPartySickPay, AmtThirdPartyIncomeTax)" &
                " SELECT FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare, isNoneApply, is501c, isNon501c, isStateLocal, isFederal," &
                " IsSickPay, Establishment, OtherEIN, OfficeOnly, EmployerFaxNum, SumDeferred, ThirdPartySickPay, AmtThirdPartyIncomeTax FROM IrsFormDataW3 WHERE FilerId = @filer;" &
                " INSERT INTO TempW3 (FilerId, IsSickPay) SELECT @filer, 0 WHERE NOT EXISTS (SELECT 1 FROM TempW3);" &
                " UPDATE TempW3 SET W2Num = (SELECT COUNT(*) FROM viewFormW2PerRecipientPerFiler w INNER JOIN Recipient r ON r.Id = w.PERSID WHERE r.FilerId = @filer);",
                filerParameter)
            ' Has to follow the TempW3 refresh above. No parameters are bound here: id, state and
            ' stateId reach the SQL through QueryBuilder.GetW3DataForPrint.
            DtTax = Query(QueryBuilder.GetW3DataForPrint(id, state, stateId))
            Return DtTax
        End Function

        ''' <summary>Replaces the filer's IrsFormDataW3 row with the screen's values and saves the contact to the filer.</summary>
        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            Dim values As New List(Of SQLiteParameter) From {New SQLiteParameter("@filer", CurrFilerId)}
            ' Turns Nothing or blank text into NULL and removes commas from any other text, so
            ' "12,500.00" is stored as "12500.00". Numbers such as the 1 and 0 flags pass through
            ' unchanged. Because commas are removed from every text value, one typed in
            ' Establishment or ContactPerson is dropped too.
            Dim add = Sub(name As String, value As Object) values.Add(New SQLiteParameter(name, If(value Is Nothing OrElse TypeOf value Is String AndAlso String.IsNullOrWhiteSpace(CStr(value)), DBNull.Value, If(TypeOf value Is String, CStr(value).Replace(",", ""), value))))
            ' Each payer kind is bound as @payer plus its enum value, set to 1 when KindOfPayer
            ' equals that kind's description text. A KindOfPayer that matches none leaves all
            ' seven at 0. The INSERT pairs @payer1 to @payer7 with is941 to isMedicare by number,
            ' so the names line up only while the enum values are 1 to 7.
            For Each payer As KindOfPayerEnum In {KindOfPayerEnum.Form941, KindOfPayerEnum.Military, KindOfPayerEnum.Form943, KindOfPayerEnum.Form944, KindOfPayerEnum.CT1, KindOfPayerEnum.Household, KindOfPayerEnum.Medicare}
                add("@payer" & CInt(payer), If(KindOfPayer = EnumUtil.GetEnumDescription(payer), 1, 0))
            Next
            ' Uses the same scheme for employer kinds: the INSERT stores @employer1 to @employer5
            ' in isNoneApply, is501c, isNon501c, isStateLocal and isFederal, matched by number.
            For Each employer In {KindOfEmployerEnum.NoneApply, KindOfEmployerEnum.NonGovernmental501c, KindOfEmployerEnum.StateLocalGovtNon501c, KindOfEmployerEnum.StateLocalGovt501c, KindOfEmployerEnum.Federal}
                add("@employer" & CInt(employer), If(KindOfEmployer = EnumUtil.GetEnumDescription(employer), 1, 0))
            Next
            ' IsThirdPartySickPay is saved in the IsSickPay column, and IncomeBySickPay later goes
            ' to AmtThirdPartyIncomeTax through @sickIncome.
            add("@control", ControlNo) : add("@sick", If(IsThirdPartySickPay, 1, 0)) : add("@count", TotalW2) : add("@establishment", Establishment)
            add("@otherEin", OtherEin) : add("@office", OfficeOnly) : add("@fax", FaxNum) : add("@wages", Wages) : add("@fed", FedTax)
            add("@ssWages", SsWages) : add("@ssTax", SsTax) : add("@medWages", MedicareWagesTips) : add("@medTax", MedicareTax) : add("@ssTips", SsTips)
            add("@tips", AllocatedTips) : add("@care", DependentCareBenefits) : add("@plans", NonqualifiedPlans) : add("@deferred", DeferredCompensation)
            add("@sickIncome", IncomeBySickPay) : add("@state", StateCode) : add("@stateWages", StateWages) : add("@stateTax", StateIncome)
            add("@localWages", LocalWages) : add("@localTax", LocalIncome) : add("@contact", ContactPerson) : add("@phone", PhoneNum) : add("@email", Email)
            ' The delete leaves only the newly inserted row for the filer. Every name in the
            ' VALUES list must have been added above, and the contact, phone, fax and email reach
            ' BusinessEntity through the Filer row.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "DELETE FROM IrsFormDataW3 WHERE FilerId = @filer;" &
                " INSERT INTO IrsFormDataW3 (FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare, isNoneApply, is501c, isNon501c, isStateLocal, isFederal," &
                " IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly, EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH," &
                " SumSSTips, SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, AmtThirdPartyIncomeTax, StateCode, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax)" &
                " VALUES (@filer, @control, @payer1, @payer2, @payer3, @payer4, @payer5, @payer6, @payer7, @employer1, @employer2, @employer3, @employer4, @employer5," &
                " @sick, @count, @establishment, @otherEin, @office, @fax, @wages, @fed, @ssWages, @ssTax, @medWages, @medTax," &
                " @ssTips, @tips, @care, @plans, @deferred, @sickIncome, @state, @stateWages, @stateTax, @localWages, @localTax);" &
                " UPDATE BusinessEntity SET CompContactName = @contact, Phone = @phone, Fax = @fax, CompContactEmail = @email WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @filer);",
                values.ToArray())
            ' Always returns an empty dictionary.
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
