' IrsForm1095BVm: the 1095-B of one recipient (IrsFormData1095B), lines 17-34 its covered individuals.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports Microsoft.VisualBasic

Namespace ViewModel
    ''' <summary>
    ''' Keeps the entered 1095-B values as flat properties and writes them as one IrsFormData1095B
    ''' row. _formId ties this view model to that row across RetrieveTaxData, UpdateTaxData and
    ''' Delete, and it is cleared whenever another recipient is selected.
    ''' </summary>
    Public Class IrsForm1095BVm
        Inherits BaseIrsFormVm

        ''' <summary>
        ''' Only hands the recipient view model to BaseIrsFormVm. _formId starts at 0, so no stored
        ''' row is targeted until RetrieveTaxData finds one or UpdateTaxData saves one.
        ''' </summary>
        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property CheckAllMonthList As List(Of Boolean)

        Public Property CheckMonthList As List(Of List(Of String))

        Public Property Country As String

        Public Property DobList As List(Of String)

        ''' <summary>
        ''' EmployerName through EmployerPostal, like OriginCoverage, go into the saved row exactly
        ''' as entered, without the AcaFormDb.Blank step that RecipientDob gets.
        ''' </summary>
        Public Property EmployerCity As String

        Public Property EmployerEin As String

        Public Property EmployerName As String

        ''' <summary>
        ''' Typed Object, so whatever value the view assigns, number or text, is handed to
        ''' AcaFormDb.Save as it is.
        ''' </summary>
        Public Property EmployerPostal As Object

        Public Property EmployerState As String

        Public Property EmployerStreet As String

        ''' <summary>
        ''' A fixed file name, not built from the tax year or any form data.
        ''' </summary>
        Public ReadOnly Property F1095bInstruction As String
            Get
                Return "i109495b.pdf"
            End Get
        End Property

        Public Property FilerTelephone As String

        Public Property FNameList As List(Of String)

        ''' <summary>
        ''' UpdateTaxData reads these flags through names it builds at run time: "is" plus the line
        ''' number plus either AllMonths or one entry of AcaFormDb.Months. Renaming any flag, or
        ''' changing the month strings, therefore fails only at run time, when CallByName cannot
        ''' find the member. Each line has 13 flags: one for all months and one for each month.
        ''' </summary>
        Public Property is17AllMonths As Boolean

        Public Property is17April As Boolean

        Public Property is17Aug As Boolean

        Public Property is17Dec As Boolean

        Public Property is17Feb As Boolean

        Public Property is17Jan As Boolean

        Public Property is17July As Boolean

        Public Property is17June As Boolean

        Public Property is17Mar As Boolean

        Public Property is17May As Boolean

        Public Property is17Nov As Boolean

        Public Property is17Oct As Boolean

        Public Property is17Sep As Boolean

        Public Property is18AllMonths As Boolean

        Public Property is18April As Boolean

        Public Property is18Aug As Boolean

        Public Property is18Dec As Boolean

        Public Property is18Feb As Boolean

        Public Property is18Jan As Boolean

        Public Property is18July As Boolean

        Public Property is18June As Boolean

        Public Property is18Mar As Boolean

        Public Property is18May As Boolean

        Public Property is18Nov As Boolean

        Public Property is18Oct As Boolean

        Public Property is18Sep As Boolean

        Public Property is19AllMonths As Boolean

        Public Property is19April As Boolean

        Public Property is19Aug As Boolean

        Public Property is19Dec As Boolean

        Public Property is19Feb As Boolean

        Public Property is19Jan As Boolean

        Public Property is19July As Boolean

        Public Property is19June As Boolean

        Public Property is19Mar As Boolean

        Public Property is19May As Boolean

        Public Property is19Nov As Boolean

        Public Property is19Oct As Boolean

        Public Property is19Sep As Boolean

        Public Property is20AllMonths As Boolean

        Public Property is20April As Boolean

        Public Property is20Aug As Boolean

        Public Property is20Dec As Boolean

        Public Property is20Feb As Boolean

        Public Property is20Jan As Boolean

        Public Property is20July As Boolean

        Public Property is20June As Boolean

        Public Property is20Mar As Boolean

        Public Property is20May As Boolean

        Public Property is20Nov As Boolean

        Public Property is20Oct As Boolean

        Public Property is20Sep As Boolean

        Public Property is21AllMonths As Boolean

        Public Property is21April As Boolean

        Public Property is21Aug As Boolean

        Public Property is21Dec As Boolean

        Public Property is21Feb As Boolean

        Public Property is21Jan As Boolean

        Public Property is21July As Boolean

        Public Property is21June As Boolean

        Public Property is21Mar As Boolean

        Public Property is21May As Boolean

        Public Property is21Nov As Boolean

        Public Property is21Oct As Boolean

        Public Property is21Sep As Boolean

        Public Property is22AllMonths As Boolean

        Public Property is22April As Boolean

        Public Property is22Aug As Boolean

        Public Property is22Dec As Boolean

        Public Property is22Feb As Boolean

        Public Property is22Jan As Boolean

        Public Property is22July As Boolean

        Public Property is22June As Boolean

        Public Property is22Mar As Boolean

        Public Property is22May As Boolean

        Public Property is22Nov As Boolean

        Public Property is22Oct As Boolean

        Public Property is22Sep As Boolean

        Public Property is23AllMonths As Boolean

        Public Property is23April As Boolean

        Public Property is23Aug As Boolean

        Public Property is23Dec As Boolean

        Public Property is23Feb As Boolean

        Public Property is23Jan As Boolean

        Public Property is23July As Boolean

        Public Property is23June As Boolean

        Public Property is23Mar As Boolean

        Public Property is23May As Boolean

        Public Property is23Nov As Boolean

        Public Property is23Oct As Boolean

        Public Property is23Sep As Boolean

        Public Property is24AllMonths As Boolean

        Public Property is24April As Boolean

        Public Property is24Aug As Boolean

        Public Property is24Dec As Boolean

        Public Property is24Feb As Boolean

        Public Property is24Jan As Boolean

        Public Property is24July As Boolean

        Public Property is24June As Boolean

        Public Property is24Mar As Boolean

        Public Property is24May As Boolean

        Public Property is24Nov As Boolean

        Public Property is24Oct As Boolean

        Public Property is24Sep As Boolean

        ''' <summary>
        ''' The same offset holds here: is25Dec is stored as "Is31Dec", and is25AllMonths as
        ''' "Is31AllMonths".
        ''' </summary>
        Public Property is25AllMonths As Boolean

        Public Property is25April As Boolean

        Public Property is25Aug As Boolean

        Public Property is25Dec As Boolean

        Public Property is25Feb As Boolean

        Public Property is25Jan As Boolean

        Public Property is25July As Boolean

        Public Property is25June As Boolean

        Public Property is25Mar As Boolean

        Public Property is25May As Boolean

        Public Property is25Nov As Boolean

        Public Property is25Oct As Boolean

        Public Property is25Sep As Boolean

        Public Property is26AllMonths As Boolean

        Public Property is26April As Boolean

        Public Property is26Aug As Boolean

        Public Property is26Dec As Boolean

        Public Property is26Feb As Boolean

        Public Property is26Jan As Boolean

        Public Property is26July As Boolean

        Public Property is26June As Boolean

        Public Property is26Mar As Boolean

        Public Property is26May As Boolean

        Public Property is26Nov As Boolean

        Public Property is26Oct As Boolean

        Public Property is26Sep As Boolean

        Public Property is27AllMonths As Boolean

        Public Property is27April As Boolean

        Public Property is27Aug As Boolean

        Public Property is27Dec As Boolean

        Public Property is27Feb As Boolean

        Public Property is27Jan As Boolean

        Public Property is27July As Boolean

        Public Property is27June As Boolean

        Public Property is27Mar As Boolean

        Public Property is27May As Boolean

        Public Property is27Nov As Boolean

        Public Property is27Oct As Boolean

        Public Property is27Sep As Boolean

        Public Property is28AllMonths As Boolean

        Public Property is28April As Boolean

        Public Property is28Aug As Boolean

        Public Property is28Dec As Boolean

        Public Property is28Feb As Boolean

        Public Property is28Jan As Boolean

        Public Property is28July As Boolean

        Public Property is28June As Boolean

        Public Property is28Mar As Boolean

        Public Property is28May As Boolean

        Public Property is28Nov As Boolean

        Public Property is28Oct As Boolean

        Public Property is28Sep As Boolean

        Public Property is29AllMonths As Boolean

        Public Property is29April As Boolean

        Public Property is29Aug As Boolean

        Public Property is29Dec As Boolean

        Public Property is29Feb As Boolean

        Public Property is29Jan As Boolean

        Public Property is29July As Boolean

        Public Property is29June As Boolean

        Public Property is29Mar As Boolean

        Public Property is29May As Boolean

        Public Property is29Nov As Boolean

        Public Property is29Oct As Boolean

        Public Property is29Sep As Boolean

        Public Property is30AllMonths As Boolean

        Public Property is30April As Boolean

        Public Property is30Aug As Boolean

        Public Property is30Dec As Boolean

        Public Property is30Feb As Boolean

        Public Property is30Jan As Boolean

        Public Property is30July As Boolean

        Public Property is30June As Boolean

        Public Property is30Mar As Boolean

        Public Property is30May As Boolean

        Public Property is30Nov As Boolean

        Public Property is30Oct As Boolean

        Public Property is30Sep As Boolean

        Public Property is31AllMonths As Boolean

        Public Property is31April As Boolean

        Public Property is31Aug As Boolean

        Public Property is31Dec As Boolean

        Public Property is31Feb As Boolean

        Public Property is31Jan As Boolean

        Public Property is31July As Boolean

        Public Property is31June As Boolean

        Public Property is31Mar As Boolean

        Public Property is31May As Boolean

        Public Property is31Nov As Boolean

        Public Property is31Oct As Boolean

        Public Property is31Sep As Boolean

        Public Property is32AllMonths As Boolean

        Public Property is32April As Boolean

        Public Property is32Aug As Boolean

        Public Property is32Dec As Boolean

        Public Property is32Feb As Boolean

        Public Property is32Jan As Boolean

        Public Property is32July As Boolean

        Public Property is32June As Boolean

        Public Property is32Mar As Boolean

        Public Property is32May As Boolean

        Public Property is32Nov As Boolean

        Public Property is32Oct As Boolean

        Public Property is32Sep As Boolean

        Public Property is33AllMonths As Boolean

        Public Property is33April As Boolean

        Public Property is33Aug As Boolean

        Public Property is33Dec As Boolean

        Public Property is33Feb As Boolean

        Public Property is33Jan As Boolean

        Public Property is33July As Boolean

        Public Property is33June As Boolean

        Public Property is33Mar As Boolean

        Public Property is33May As Boolean

        Public Property is33Nov As Boolean

        Public Property is33Oct As Boolean

        Public Property is33Sep As Boolean

        Public Property is34AllMonths As Boolean

        Public Property is34April As Boolean

        Public Property is34Aug As Boolean

        Public Property is34Dec As Boolean

        Public Property is34Feb As Boolean

        Public Property is34Jan As Boolean

        Public Property is34July As Boolean

        Public Property is34June As Boolean

        Public Property is34Mar As Boolean

        Public Property is34May As Boolean

        Public Property is34Nov As Boolean

        Public Property is34Oct As Boolean

        Public Property is34Sep As Boolean

        ''' <summary>
        ''' Reads the IsCalviTro flag of the IrsFormData1095B row whose Id is _formId. The answer
        ''' therefore refers to a stored form only after RetrieveTaxData found one or UpdateTaxData
        ''' saved one. The result is passed back as the String FormFlag returns.
        ''' </summary>
        Public Function IsEfiled1095B(formType As String) As String
            Return FormFlag("IsCalviTro", "IrsFormData1095B", _formId)
        End Function

        ''' <summary>
        ''' Same lookup as IsEfiled1095B but for the IsPrinted flag. Both return text, whereas the
        ''' 1095-C view model converts its flags to Boolean.
        ''' </summary>
        Public Function IsPrinted1095B(formType As String) As String
            Return FormFlag("IsPrinted", "IrsFormData1095B", _formId)
        End Function

        ''' <summary>
        ''' Id of the IrsFormData1095B row this view model reads and writes. 0 means no stored row
        ''' is known, and that 0 is what Save receives for a form not yet stored.
        ''' </summary>
        Private _formId As Integer

        Public Overrides Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            ' Cleared before the base load so that, after a switch of recipient, a save or delete
            ' cannot reach the previous recipient's form. RetrieveTaxData sets it again if a row
            ' exists.
            _formId = 0
            MyBase.RetrieveRecipientData(currRecipientId, parentFilerId)
        End Sub

        ''' <summary>
        ''' Loads the recipient's IrsFormData1095B data into DtTax and remembers the form id. It
        ''' sets only RecipientId, DtTax and _formId, leaving the line, employer and month
        ''' properties with whatever values they already hold.
        ''' </summary>
        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            ' filerId carries the recipient id here, and CInt throws if it holds non-numeric text.
            RecipientId = CInt(filerId)
            DtTax = AcaFormDb.Recipient(RecipientId, "IrsFormData1095B", CStr(trans))
            ' Only the first row's FormId is kept; with rows whose FormIds are 57 and then 60,
            ' _formId becomes 57. With no rows it is 0, so the next UpdateTaxData passes 0 to
            ' Save.
            _formId = If(DtTax.Rows.Count > 0, CInt(DtTax.Rows(0)("FormId")), 0)
            Return DtTax
        End Function

        ''' <summary>Lines 17-34 are stored in the L23-L40 columns.</summary>
        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Builds the column-to-value map for AcaFormDb.Save. It holds 13 recipient, status and
            ' employer entries, then 6 person columns and 13 month flags for each of the 18 lines,
            ' which is 18 × 19 = 342 line entries and 355 keys in all. IsFinished is written True
            ' on every save, and ClientId takes the current TransId.
            Dim values As New Dictionary(Of String, Object) From {
                {"RecipientId", RecipientId}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}, {"ClientId", TransId}, {"IsFinished", True},
                {"RecipientDob", AcaFormDb.Blank(RecipientDob)}, {"OriginCoverage", OriginCoverage}, {"EmployerName", EmployerName},
                {"EmployerEin", EmployerEin}, {"EmployerStreet", EmployerStreet}, {"EmployerCity", EmployerCity},
                {"EmployerState", EmployerState}, {"EmployerPostal", EmployerPostal}}
            For line = 17 To 34
                Dim col = "L" & (line + 6) & "_"
                ' Each value is fetched by a property name built at run time, so the l17 to l34
                ' properties must keep this exact spelling. Note that Midname feeds the MI column
                ' and Tin feeds the TIN column.
                values(col & "FirstName") = CallByName(Me, "l" & line & "FirstName", CallType.Get)
                values(col & "MI") = CallByName(Me, "l" & line & "Midname", CallType.Get)
                values(col & "LastName") = CallByName(Me, "l" & line & "LastName", CallType.Get)
                values(col & "Suffix") = CallByName(Me, "l" & line & "Suffix", CallType.Get)
                values(col & "TIN") = CallByName(Me, "l" & line & "Tin", CallType.Get)
                ' The date is read as text and passed through AcaFormDb.Dob, while the name and
                ' TIN fields are stored as entered.
                values(col & "Dob") = AcaFormDb.Dob(CStr(CallByName(Me, "l" & line & "Dob", CallType.Get)))
                For Each m In {"AllMonths"}.Concat(AcaFormDb.Months)
                    values("Is" & (line + 6) & m) = CallByName(Me, "is" & line & m, CallType.Get)
                Next
            Next
            ' Save returns the row id, which is kept so the next save targets the same row and
            ' Delete can remove it.
            _formId = AcaFormDb.Save("IrsFormData1095B", _formId, values)
            ' TransId now holds the row id as text, and the next save writes it as ClientId.
            TransId = CStr(_formId)
            ' Always returns an empty dictionary, so callers get no messages back from this save.
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Removes the row by _formId and then clears it, so a following UpdateTaxData hands 0 to
        ''' Save instead of the deleted id.
        ''' </summary>
        Public Overrides Sub Delete()
            AcaFormDb.Execute("DELETE FROM IrsFormData1095B WHERE Id = @p0", _formId)
            _formId = 0
        End Sub

        Public Property l17Dob As String

        Public Property l17FirstName As String

        Public Property l17LastName As String

        Public Property l17Midname As String

        Public Property l17Suffix As String

        Public Property l17Tin As String

        Public Property l18Dob As String

        Public Property l18FirstName As String

        Public Property l18LastName As String

        Public Property l18Midname As String

        Public Property l18Suffix As String

        Public Property l18Tin As String

        Public Property l19Dob As String

        Public Property l19FirstName As String

        Public Property l19LastName As String

        Public Property l19Midname As String

        Public Property l19Suffix As String

        Public Property l19Tin As String

        Public Property l20Dob As String

        Public Property l20FirstName As String

        Public Property l20LastName As String

        Public Property l20Midname As String

        Public Property l20Suffix As String

        Public Property l20Tin As String

        Public Property l21Dob As String

        Public Property l21FirstName As String

        Public Property l21LastName As String

        Public Property l21Midname As String

        Public Property l21Suffix As String

        Public Property l21Tin As String

        Public Property l22Dob As String

        Public Property l22FirstName As String

        Public Property l22LastName As String

        Public Property l22Midname As String

        Public Property l22Suffix As String

        Public Property l22Tin As String

        Public Property l23Dob As String

        Public Property l23FirstName As String

        Public Property l23LastName As String

        Public Property l23Midname As String

        Public Property l23Suffix As String

        Public Property l23Tin As String

        Public Property l24Dob As String

        Public Property l24FirstName As String

        Public Property l24LastName As String

        Public Property l24Midname As String

        Public Property l24Suffix As String

        Public Property l24Tin As String

        Public Property l25Dob As String

        Public Property l25FirstName As String

        Public Property l25LastName As String

        Public Property l25Midname As String

        Public Property l25Suffix As String

        Public Property l25Tin As String

        Public Property l26Dob As String

        Public Property l26FirstName As String

        Public Property l26LastName As String

        Public Property l26Midname As String

        Public Property l26Suffix As String

        Public Property l26Tin As String

        Public Property l27Dob As String

        Public Property l27FirstName As String

        Public Property l27LastName As String

        Public Property l27Midname As String

        Public Property l27Suffix As String

        Public Property l27Tin As String

        Public Property l28Dob As String

        Public Property l28FirstName As String

        Public Property l28LastName As String

        Public Property l28Midname As String

        Public Property l28Suffix As String

        Public Property l28Tin As String

        Public Property l29Dob As String

        Public Property l29FirstName As String

        Public Property l29LastName As String

        Public Property l29Midname As String

        Public Property l29Suffix As String

        Public Property l29Tin As String

        Public Property l30Dob As String

        Public Property l30FirstName As String

        Public Property l30LastName As String

        Public Property l30Midname As String

        Public Property l30Suffix As String

        Public Property l30Tin As String

        Public Property l31Dob As String

        Public Property l31FirstName As String

        Public Property l31LastName As String

        Public Property l31Midname As String

        Public Property l31Suffix As String

        Public Property l31Tin As String

        Public Property l32Dob As String

        Public Property l32FirstName As String

        Public Property l32LastName As String

        Public Property l32Midname As String

        Public Property l32Suffix As String

        Public Property l32Tin As String

        Public Property l33Dob As String

        Public Property l33FirstName As String

        Public Property l33LastName As String

        Public Property l33Midname As String

        Public Property l33Suffix As String

        Public Property l33Tin As String

        Public Property l34Dob As String

        Public Property l34FirstName As String

        Public Property l34LastName As String

        Public Property l34Midname As String

        Public Property l34Suffix As String

        Public Property l34Tin As String

        Public Property LNameList As List(Of String)

        Public Property MNameList As List(Of String)

        Public Property OriginCoverage As String

        Public Property Postal As String

        ''' <summary>
        ''' Passes through AcaFormDb.Blank before saving, whereas the covered people's dates go
        ''' through AcaFormDb.Dob.
        ''' </summary>
        Public Property RecipientDob As String

        Public Property SsnList As List(Of String)
    End Class
End Namespace
