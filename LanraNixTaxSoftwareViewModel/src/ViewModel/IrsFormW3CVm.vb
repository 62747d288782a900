' IrsFormW3CVm: the W-3C of a filer and correction year: totals of its finished W-2Cs, per state, and the IrsFormDataW3C row.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class IrsFormW3CVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            ' Only the recipient goes to the base class, with no table name, because this class
            ' writes its own SQL.
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AllocatedTipsCorrect As String

        Public Property AllocatedTipsReported As String

        Public Property AmtLocalTaxCorrect As String

        Public Property AmtLocalTaxReported As String

        Public Property AmtLocalWagesCorrect As String

        Public Property AmtLocalWagesReported As String

        Public Property AmtStateTaxCorrect As String

        Public Property AmtStateTaxReported As String

        Public Property AmtStateWagesCorrect As String

        Public Property AmtStateWagesReported As String

        Public Property ContactPerson As String

        Public Property DependentCareCorrect As String

        Public Property DependentCareReported As String

        Public ReadOnly Property DtOtherData As DataTable

        Public ReadOnly Property DtTaxStates As DataTable

        Public ReadOnly Property DtYearCorrected As DataTable

        Public Property EinCorrect As String

        Public Property EinReported As String

        Public Property Email As String

        Public Property EstablishmentCorrect As String

        Public Property EstablishmentReported As String

        Public Property Explanation1 As String

        Public Property Explanation2 As String

        Public Property FaxNum As String

        Public Property FederalTaxCorrect As String

        Public Property FederalTaxReported As String

        Public ReadOnly Property Fw2Instruction As String
            Get
                Return "iw2-w3-w2c-w3c.pdf"
            End Get
        End Property

        Public Sub Getw3COtherDataByYear(filer As Integer, yearCorrect As String)
            ' Reads every column of the matching IrsFormDataW3C rows; UpdateTaxData deletes before
            ' it inserts, so one row per filer and year is expected.
            _DtOtherData = Query("SELECT * FROM IrsFormDataW3C WHERE FilerId = @filer AND YearCorrected = @year",
                New SQLiteParameter("@filer", filer), New SQLiteParameter("@year", yearCorrect))
        End Sub

        Public Property IsNo As Boolean

        Public Property IsSickPay As Boolean

        Public Property IsYes As Boolean

        Public Property KindOfEmployer As String

        Public Property KindOfPayer As String

        Public Property MedicareTaxCorrect As String

        Public Property MedicareTaxReported As String

        Public Property MedicareWagesCorrect As String

        Public Property MedicareWagesReported As String

        Public Property NonqualifiedPlansCorrect As String

        Public Property NonqualifiedPlansReported As String

        Public Property OfficeOnly As String

        Public Property PhoneNum As String

        Public Sub RetrieveTaxStates(compID As Integer, getFillingMethod As Integer, year As String)
            ' Row Id 0 is the all-states total, marked with 'X' in both state code columns, and
            ' RetrieveTaxData treats 'X' as no state filter. Each later row sums one distinct set
            ' of correct and reported state code and id, numbered in that sort order. The two
            ' StateSlot queries are joined with UNION ALL, so a W-2C with two states adds to both
            ' of its groups.
            _DtTaxStates = Query("WITH s AS (" & StateSlot("1") & " UNION ALL " & StateSlot("2") & ") " &
                "SELECT 0 AS Id, 'X' AS StateCodeCorrect, '' AS StateIdCorrect, 'X' AS StateCode, '' AS StateId, " & StateSums & " FROM s " &
                "UNION ALL SELECT ROW_NUMBER() OVER (ORDER BY StateCodeCorrect, StateIdCorrect, StateCode, StateId), StateCodeCorrect, StateIdCorrect, StateCode, StateId, " & StateSums &
                " FROM s GROUP BY StateCodeCorrect, StateIdCorrect, StateCode, StateId;", Filter(compID, getFillingMethod, year))
        End Sub

        Public Sub RetrieveYearData(compID As Integer, notCalvitroFiling As Integer)
            ' An empty year with Id 0 comes first, then each distinct correction year numbered 1,
            ' 2 and so on in ascending order. Filter gets Nothing for the year because Where never
            ' refers to @year.
            _DtYearCorrected = Query("SELECT 0 AS Id, '' AS YearCorrected UNION ALL " &
                "SELECT ROW_NUMBER() OVER (ORDER BY YearCorrected), YearCorrected FROM (SELECT DISTINCT w.YearCorrected FROM IrsFormDataW2C w " &
                "INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE " & Where & ");", Filter(compID, notCalvitroFiling, Nothing))
        End Sub

        Public Property ReturnDate As String

        Public Property SStaxCorrect As String

        Public Property SStaxReported As String

        Public Property SStipsCorrect As String

        Public Property SStipsReported As String

        Public Property SSwagesCorrect As String

        Public Property SSwagesReported As String

        Public Property StateCodeCorrect As String

        Public Property StateCodeReported As String

        Public Property StateIdCorrect As String

        Public Property StateIdReported As String

        Public Property ThirdPartyTaxCorrect As String

        Public Property ThirdPartyTaxReported As String

        Public Property TotalFormCount As String

        Public Sub UpdateNullStateValueW2C()
            ' Turns NULL state codes and ids, reported and correct, in both slots into empty
            ' strings across every row of the table; the queries here also wrap these columns in
            ' IfNull when reading.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE IrsFormDataW2C SET " &
                String.Join(", ", {"StateCode1Correct", "StateId1Correct", "StateCode1Reported", "StateId1Reported", "StateCode2Correct", "StateId2Correct", "StateCode2Reported", "StateId2Reported"}.
                Select(Function(c) c & " = IfNull(" & c & ", '')")) & ";", Nothing)
        End Sub

        Public Property WagesCorrect As String

        Public Property WagesReported As String

        Public Property YearCorrected As String

        Private Const Where As String = "r.FilerId = @filer AND w.IsFinished = 1 AND (@method = 2 OR IfNull(w.IsCalviTro, 0) = @method)"
        ''' <summary>
        ''' The box 12 codes that Deferred counts as deferred compensation; a code outside this list
        ''' adds nothing.
        ''' </summary>
        Private Const DeferralCodes As String = "('D', 'E', 'F', 'G', 'H', 'S', 'Y', 'AA', 'BB', 'EE')"
        Private Const StateSums As String = "SUM(T) AS StateTax, SUM(W) AS StateWages, SUM(LW) AS LocalWages, SUM(LT) AS LocalTax, " &
            "SUM(TC) AS StateTaxCorrected, SUM(WC) AS StateWagesCorrected, SUM(LWC) AS LocalWagesCorrected, SUM(LTC) AS LocalTaxCorrected"

        Private Shared Function Filter(filer As Integer, method As Integer, year As String) As SQLiteParameter()
            Return {New SQLiteParameter("@filer", filer), New SQLiteParameter("@method", method), New SQLiteParameter("@year", year)}
        End Function

        Private Shared Function StateSlot(n As String) As String
            ' Yields one row per W-2C for state slot n, reading NULL codes and ids as '' so they
            ' group with empty ones. A slot is dropped only when both its correct and reported
            ' state codes are empty. For example, StateSlot("2") reads StateCode2Correct,
            ' AmtStateTax2Reported and so on.
            Return ("SELECT IfNull(w.StateCode{0}Correct, '') AS StateCodeCorrect, IfNull(w.StateId{0}Correct, '') AS StateIdCorrect, IfNull(w.StateCode{0}Reported, '') AS StateCode, " &
                "IfNull(w.StateId{0}Reported, '') AS StateId, w.AmtStateTax{0}Reported AS T, w.AmtStateWages{0}Reported AS W, w.AmtLocalWages{0}Reported AS LW, w.AmtLocalTax{0}Reported AS LT, " &
                "w.AmtStateTax{0}Correct AS TC, w.AmtStateWages{0}Correct AS WC, w.AmtLocalWages{0}Correct AS LWC, w.AmtLocalTax{0}Correct AS LTC " &
                "FROM IrsFormDataW2C w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE " & Where & " AND w.YearCorrected = @year " &
                "AND (IfNull(w.StateCode{0}Correct, '') <> '' OR IfNull(w.StateCode{0}Reported, '') <> '')").Replace("{0}", n)
        End Function

        Private Shared Function Deferred(side As String) As String
            ' Over box 12 slots A to D of the given side, adds each amount whose code is in
            ' DeferralCodes, counting a NULL amount as 0. For example, reported codes D and DD
            ' with amounts 500 and 300 give 500.
            Return "SUM(" & String.Join(" + ", {"A", "B", "C", "D"}.Select(Function(x) "CASE WHEN w." & side & "Code" & x & " IN " & DeferralCodes & " THEN IfNull(w." & side & "Amt" & x & ", 0) ELSE 0 END")) & ")"
        End Function

        ''' <summary>DtTax = count and reported/correct sums of the filer's W-2Cs of the year; of one state pair unless the correct state is "X" or empty.</summary>
        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            ' The correct state code arrives in trans and the filing method in filer, while
            ' filerId is the filer itself.
            Dim stateCorrect = If(CStr(trans), "")
            ' Each of the ten boxes gives a reported and a correct sum, for example
            ' SUM(w.WagesReported) AS WagesReported.
            Dim sums = String.Join(", ", {"Wages", "FederalTax", "SSWages", "SStax", "MedicareWages", "MedicareTax", "SSTips", "AllocatedTips", "DependentCare", "NonqualifiedPlans"}.
                SelectMany(Function(c) {"SUM(w." & c & "Reported) AS " & c & "Reported", "SUM(w." & c & "Correct) AS " & c & "Correct"}))
            Dim sql = "SELECT COUNT(*) AS TotalFormCount, " & sums & ", " & Deferred("Reported") & " AS DeferredCompReported, " & Deferred("Correct") & " AS DeferredCompCorrect " &
                "FROM IrsFormDataW2C w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE " & Where & " AND w.YearCorrected = @year"
            ' A state filter is added only for a real code, so '' or the 'X' total row keeps all
            ' of the year's W-2Cs. A W-2C matches when either slot holds the correct and reported
            ' pair, with NULL read as ''.
            If stateCorrect <> "" AndAlso stateCorrect <> "X" Then
                sql &= " AND ((IfNull(w.StateCode1Correct, '') = @stateCorrect AND IfNull(w.StateCode1Reported, '') = @stateReported) OR " &
                    "(IfNull(w.StateCode2Correct, '') = @stateCorrect AND IfNull(w.StateCode2Reported, '') = @stateReported))"
            End If
            ' A Nothing filer converts to 0, which the Where clause reads as IsCalviTro 0.
            Dim parameters As New List(Of SQLiteParameter)(Filter(CInt(filerId), CInt(filer), yearCorrect))
            parameters.Add(New SQLiteParameter("@stateCorrect", stateCorrect))
            ' Both state parameters are bound even without the filter, and a Nothing reported
            ' state is bound as ''.
            parameters.Add(New SQLiteParameter("@stateReported", If(stateReported, "")))
            DtTax = Query(sql, parameters.ToArray())
            Return DtTax
        End Function

        ''' <summary>Replaces the filer's IrsFormDataW3C row of the year and saves the contact to the filer.</summary>
        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Booleans become 1 or 0, and ReturnDate goes through RecipientFormData.DateText. The
            ' third-party tax amounts lose their commas, and ?. keeps a Nothing as Nothing.
            Dim values = New Dictionary(Of String, Object) From {{"IsSickPay", If(IsSickPay, 1, 0)}, {"EinCorrect", EinCorrect}, {"EinReported", EinReported},
                {"StateCodeReported", StateCodeReported}, {"EstablishmentReported", EstablishmentReported}, {"EstablishmentCorrect", EstablishmentCorrect},
                {"StateIdReported", StateIdReported}, {"StateCodeCorrect", StateCodeCorrect}, {"StateIdCorrect", StateIdCorrect}, {"Explanation1", Explanation1},
                {"Explanation2", Explanation2}, {"IsYes", If(IsYes, 1, 0)}, {"IsNo", If(IsNo, 1, 0)}, {"ReturnDate", RecipientFormData.DateText(ReturnDate)},
                {"EmployerFaxNum", FaxNum}, {"ThirdPartyTaxReported", ThirdPartyTaxReported?.Replace(",", "")}, {"ThirdPartyTaxCorrect", ThirdPartyTaxCorrect?.Replace(",", "")},
                {"YearCorrected", YearCorrected}}
            ' Each key becomes a parameter of the same name, and Nothing or empty text is stored
            ' as NULL. The INSERT column list and value list are both built from values.Keys, so
            ' the two stay in step.
            Dim parameters = values.Select(Function(v) New SQLiteParameter("@" & v.Key, If(v.Value Is Nothing OrElse v.Value.ToString() = "", DBNull.Value, v.Value))).ToList()
            parameters.AddRange({New SQLiteParameter("@filer", CurrFilerId), New SQLiteParameter("@contact", ContactPerson), New SQLiteParameter("@phone", PhoneNum), New SQLiteParameter("@email", Email)})
            ' The old row for this filer and YearCorrected is deleted first, so the insert leaves
            ' a single row, with FILING always 'P'. Contact, phone, fax and email then go to the
            ' filer's BusinessEntity, with the fax taken from @EmployerFaxNum.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "DELETE FROM IrsFormDataW3C WHERE FilerId = @filer AND YearCorrected = @YearCorrected; " &
                "INSERT INTO IrsFormDataW3C (FilerId, FILING, " & String.Join(", ", values.Keys) & ") VALUES (@filer, 'P', " & String.Join(", ", values.Keys.Select(Function(k) "@" & k)) & "); " &
                "UPDATE BusinessEntity SET CompContactName = @contact, Phone = @phone, Fax = @EmployerFaxNum, CompContactEmail = @email WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @filer);",
                parameters.ToArray())
            ' Always returns an empty dictionary.
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
