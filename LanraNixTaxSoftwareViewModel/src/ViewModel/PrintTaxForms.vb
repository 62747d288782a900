' PrintTaxForms: the Print Forms screen's texts, alignment offsets per form, the list questions and the
' temporary PDFs the PrintTax* classes write, open and print.
Imports System
Imports System.Collections.Generic
Imports System.Data.SQLite
Imports System.Diagnostics
Imports System.IO
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Supplies the fixed prompts, captions and copy labels of the print screen, a few shared print
    ''' settings, and the screen's database and file work. Each form's alignment is stored in the
    ''' FormAlignment table as one semicolon-joined string that starts with the form id.
    ''' FormAlignmentList adds rows when they are missing, DisplayAlignment reads a row by that
    ''' leading id, and UpdateAlignment rewrites it. PDFs get paths from NewTempPdf in one temp
    ''' subfolder, are opened or printed by Output, and are deleted by RemoveTempPdf.
    ''' </summary>
    Public Class PrintTaxForms
        Public ReadOnly Property ACAPrintOrientation As String
            Get
                Return "Please select Portrait or Landscape to print the 1095 copies."
            End Get
        End Property

        ''' <summary>
        ''' Shared, like ContinuousForm and PrintIndex, so one value is seen through every instance
        ''' and stays until something assigns it again; the instance flags below belong to each
        ''' object.
        ''' </summary>
        Public Shared Property AdditionPrinting As Object

        Public Property bCalvitroHere As Boolean

        Public Property bTestPrint As Boolean

        Public ReadOnly Property CalendarYearFormatSelectToPrint As String
            Get
                Return "Please select the 2-digit or 4-digit calendar year format to print."
            End Get
        End Property

        Public ReadOnly Property CalvitroMethod As String
            Get
                Return EnumUtil.GetEnumDescription(FilingMethodType.Calvitro)
            End Get
        End Property

        Public Shared Property ContinuousForm As Boolean

        Public ReadOnly Property Copy1 As String
            Get
                Return "Copy 1"
            End Get
        End Property

        Public ReadOnly Property Copy2 As String
            Get
                Return "Copy 2"
            End Get
        End Property

        Public ReadOnly Property CopyA As String
            Get
                Return "Copy A"
            End Get
        End Property

        Public ReadOnly Property CopyB As String
            Get
                Return "Copy B"
            End Get
        End Property

        Public ReadOnly Property CopyC As String
            Get
                Return "Copy C"
            End Get
        End Property

        Public ReadOnly Property CopyEmployee As String
            Get
                Return "Copy B (Employee)"
            End Get
        End Property

        Public ReadOnly Property CopyEmployer As String
            Get
                Return "Copy C (Employer)"
            End Get
        End Property

        Public ReadOnly Property CopyIrs As String
            Get
                Return "Copy A (IRS)"
            End Get
        End Property

        Public ReadOnly Property DefaultColumn As String
            Get
                Return "0.00 Column"
            End Get
        End Property

        Public ReadOnly Property DefaultLine As String
            Get
                Return "0.00 Line"
            End Get
        End Property

        Public ReadOnly Property DefaultThresholdValue As String
            Get
                Return "0.00"
            End Get
        End Property

        Public ReadOnly Property DeselectAllRecipients As String
            Get
                Return "Deselect All"
            End Get
        End Property

        ''' <summary>
        ''' Matches rows whose string starts with the form id and a semicolon, so "W-2" finds
        ''' "W-2;..." but not "W-2c;..." or "W-2G;...". SQLite's LIKE ignores ASCII case, and a "%"
        ''' or "_" inside formType acts as a wildcard.
        ''' </summary>
        Public Function DisplayAlignment(formType As String) As String
            Dim t = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT AlignmentMeasure FROM FormAlignment WHERE AlignmentMeasure LIKE @Form || ';%'",
                {New SQLiteParameter("@Form", formType)}).Tables(0)
            ' Returns the whole stored string with the id still in front, or an empty string when
            ' no row matches; if several rows match, only the first returned is used.
            Return If(t.Rows.Count = 0, String.Empty, t.Rows(0)(0).ToString())
        End Function

        ''' <summary>
        ''' An empty table gets QueryBuilder's full alignment list. A non-empty table gets only the
        ''' 1099-NEC statement, and only when DisplayAlignment finds no 1099-NEC row. When rows
        ''' exist and that row is found, nothing runs.
        ''' </summary>
        Public Sub FormAlignmentList()
            Dim t = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT AlignmentMeasure FROM FormAlignment").Tables(0)
            If t.Rows.Count = 0 Then
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.CreateAlignmentList(), Nothing)
            ElseIf DisplayAlignment("1099-NEC") = String.Empty Then
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.Create1099NecAlignment(), Nothing)
            End If
        End Sub

        Public ReadOnly Property HasToSelectAcaEmployeesToPrint As String
            Get
                Return "Please select employee(s) to print."
            End Get
        End Property

        Public ReadOnly Property HasToSelectAcaEmployeesToView As String
            Get
                Return "Please select employee(s) to preview."
            End Get
        End Property

        Public ReadOnly Property HasToSelectRecipientsToPrint As String
            Get
                Return "Please select recipient(s)/payee(s) to print."
            End Get
        End Property

        Public ReadOnly Property HasToSelectRecipientsToView As String
            Get
                Return "Please select recipient(s)/payee(s) to preview."
            End Get
        End Property

        ''' <summary>
        ''' If today's year is Y, printedYear is the text of Y-1. A matching SoftwareTaxYear returns
        ''' True with no dialog. Otherwise a Yes in the dialog returns True and a No returns False.
        ''' </summary>
        Public Shared Function IsSameCalendarYear() As Boolean
            Dim printedYear = CStr(Date.Today.Year - 1)
            If BaseVm.SoftwareTaxYear = printedYear Then Return True
            Return MessageBox.Show("The forms will print calendar year " & BaseVm.SoftwareTaxYear & ", not " & printedYear & ". Print them anyway?",
                                   "Tax Form Printing", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
        End Function

        ''' <summary>
        ''' With items 3 and action "print" this gives "You have selected 3 policy holder(s) to
        ''' print." and then, on a new line, "Click Yes to print only the selected, No for all.";
        ''' the three functions below differ only in the noun.
        ''' </summary>
        Public Shared Function List1095BToView(items As Integer, action As String) As String
            Return "You have selected " & items & " policy holder(s) to " & action & "." & vbNewLine & "Click Yes to " & action & " only the selected, No for all." 
        End Function

        Public Shared Function List1095CToView(items As Integer, action As String) As String
            Return "You have selected " & items & " employee(s) to " & action & "." & vbNewLine & "Click Yes to " & action & " only the selected, No for all." 
        End Function

        Public Shared Function ListEmployeesToView(items As Integer, action As String) As String
            Return "You have selected " & items & " employee(s) to " & action & "." & vbNewLine & "Click Yes to " & action & " only the selected, No for all." 
        End Function

        Public Shared Function ListRecipientsToView(items As Integer, action As String) As String
            Return "You have selected " & items & " recipient(s) to " & action & "." & vbNewLine & "Click Yes to " & action & " only the selected, No for all." 
        End Function

        Public Shared ReadOnly Property NoAdditionalPrinting As String
            Get
                Return "None"
            End Get
        End Property

        Public Shared ReadOnly Property OneUpPrinting As String
            Get
                Return "1UP"
            End Get
        End Property

        Public ReadOnly Property PaperMethod As String
            Get
                Return EnumUtil.GetEnumDescription(FilingMethodType.Paper)
            End Get
        End Property

        Public Shared Sub PrintAvailable(taxForm As String)
            MessageBox.Show("Printing of form " & taxForm & " is not available in this edition.", "Tax Forms Printing")
        End Sub

        Public Shared Property PrintIndex As Integer

        Public ReadOnly Property PrintingOption As String
            Get
                Return "Please select Pre-printed or Laser Generated (Blank) paper to print."
            End Get
        End Property

        ''' <summary>
        ''' Deletes every PDF in the shared temp folder, including files written by earlier runs. A
        ''' file whose delete raises IOException, as one still open in a viewer can, is left for a
        ''' later call. Other exceptions still propagate.
        ''' </summary>
        Public Sub RemoveTempPdf()
            If Not Directory.Exists(TempFolder) Then Return
            For Each f In Directory.GetFiles(TempFolder, "*.pdf")
                Try
                    File.Delete(f)
                Catch ex As IOException
                End Try
            Next
        End Sub

        Public ReadOnly Property SearchRecipient As String
            Get
                Return "Search for Recipient"
            End Get
        End Property

        Public ReadOnly Property SelectAllPayeesToPrint As String
            Get
                ' Starts with a space and holds no number, so it only reads as a sentence once a
                ' count is put in front: 5 gives "5 payee(s) selected to print".
                Return " payee(s) selected to print"
            End Get
        End Property

        Public ReadOnly Property SelectAllPrintedRecipients As String
            Get
                Return " printed payee(s) selected to print again"
            End Get
        End Property

        Public ReadOnly Property SelectAllRecipients As String
            Get
                Return "Select All"
            End Get
        End Property

        Public ReadOnly Property SelectPayeesToPrint As String
            Get
                Return " payee(s) selected to print"
            End Get
        End Property

        Public ReadOnly Property SelectPayer As String
            Get
                Return "Select Company"
            End Get
        End Property

        Public ReadOnly Property SelectSortOption As String
            Get
                Return "Select Sort Option"
            End Get
        End Property

        Public ReadOnly Property SelectTaxForm As String
            Get
                Return "Select Tax Form"
            End Get
        End Property

        Public ReadOnly Property TestPrintTitle As String
            Get
                Return "Test Print"
            End Get
        End Property

        Public Shared ReadOnly Property ThreeUpPrinting As String
            Get
                Return "3UP"
            End Get
        End Property

        Public ReadOnly Property Title1096 As String
            Get
                Return "1096 Information"
            End Get
        End Property

        Public ReadOnly Property TitleW3 As String
            Get
                Return "W-3 Information"
            End Get
        End Property

        Public Shared ReadOnly Property TwoUpPrinting As String
            Get
                Return "2UP"
            End Get
        End Property

        ''' <summary>
        ''' Finds the row the same way as DisplayAlignment and stores the four values joined by
        ''' semicolons, id first: ("W-2", "0.10", "-0.05", "0") gives "W-2;0.10;-0.05;0". When no
        ''' row matches, nothing is inserted, so the form's row must already exist. A value that
        ''' contains ";" shifts the fields after it.
        ''' </summary>
        Public Sub UpdateAlignment(taxFormId As String, lineUpDown As String, leftRight As String, form2Alignment As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE FormAlignment SET AlignmentMeasure = @Measure WHERE AlignmentMeasure LIKE @Form || ';%'",
                {New SQLiteParameter("@Measure", String.Join(";", taxFormId, lineUpDown, leftRight, form2Alignment)), New SQLiteParameter("@Form", taxFormId)})
        End Sub

        Public Sub UpdateNullValueW2C()
            ' Replaces NULL in the three flags with 0 on every W-2c row, so comparisons with 0 or
            ' 1 find those rows; non-null values are left as they are.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE IrsFormDataW2C SET IsPrinted = IFNULL(IsPrinted, 0), IsVoid = IFNULL(IsVoid, 0), IsCalviTro = IFNULL(IsCalviTro, 0)", Nothing)
        End Sub

        Public ReadOnly Property ValueOfTransIdForTotals As String
            Get
                Return "99"
            End Get
        End Property

        Public ReadOnly Property ValueOfTransIdForVoid As String
            Get
                Return "98"
            End Get
        End Property

        ''' <summary>
        ''' One fixed subfolder of the user's temp path, shared by all instances and set once when
        ''' the type is first used.
        ''' </summary>
        Private Shared ReadOnly TempFolder As String = Path.Combine(Path.GetTempPath(), "LanraNixPrint")

        ''' <summary>
        ''' Only builds the path; the caller writes the file. CreateDirectory does nothing when the
        ''' folder already exists. The tick suffix turns "W-2" into W-2_&lt;ticks&gt;.pdf, so each
        ''' call gets a new file and an earlier PDF that is still open is not overwritten.
        ''' </summary>
        Friend Shared Function NewTempPdf(name As String) As String
            Directory.CreateDirectory(TempFolder)
            Return Path.Combine(TempFolder, name & "_" & DateTime.Now.Ticks & ".pdf")
        End Function

        ''' <summary>"View" opens the PDF with the desktop's viewer (xdg-open on Linux); any other output prints it on the default printer (lp).</summary>
        Friend Shared Sub Output(outputKind As String, pdfPath As String)
            ' The exact text "View" opens the file; any other outputKind value prints it.
            If outputKind = "View" Then
                ' The path is wrapped in quotes so that xdg-open receives it as one argument even
                ' when it contains spaces.
                Process.Start(If(Environment.OSVersion.Platform = PlatformID.Unix, New ProcessStartInfo("xdg-open", ControlChars.Quote & pdfPath & ControlChars.Quote) With {.UseShellExecute = False}, New ProcessStartInfo(pdfPath)))
            ElseIf Environment.OSVersion.Platform = PlatformID.Unix Then
                ' lp's error stream is read to the end before WaitForExit, so a full pipe cannot
                ' block both processes. A non-zero exit code throws with lp's message, and the
                ' caller must handle that exception.
                Dim lp = Process.Start(New ProcessStartInfo("lp", ControlChars.Quote & pdfPath & ControlChars.Quote) With {.UseShellExecute = False, .RedirectStandardError = True})
                Dim err = lp.StandardError.ReadToEnd()
                lp.WaitForExit()
                If lp.ExitCode <> 0 Then Throw New InvalidOperationException(err.Trim())
            Else
                ' Uses the shell's print verb for the file type. The process is not waited on and
                ' its exit code is not checked, so a print failure is not reported here.
                Process.Start(New ProcessStartInfo(pdfPath) With {.Verb = "print", .CreateNoWindow = True})
            End If
        End Sub
    End Class
End Namespace
