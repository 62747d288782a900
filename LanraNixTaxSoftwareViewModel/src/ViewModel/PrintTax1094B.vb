' PrintTax1094B: the 1094-B transmittal of a filer's 1095-B forms, from the 1094-B print view, printed
' through PrintTaxFormBase; its lists are the filer's 1095-B forms.
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1094B
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            MyBase.New(currentMdiHostVm, "1094-B", "IrsFormData1095B", Nothing, "3 Total number of Forms 1095-B submitted=TotalFormCount|6 Name of person to contact=CompContactName,ContactTitle|7 Contact telephone number=Phone|Filing=FILING", 1)
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        ''' <summary>The filer's 1094-B with the number of 1095-B forms chosen to go with it.</summary>
        Public Sub Prepare1094B(compID As String, items As Integer)
            For Each r As DataRow In AddSummary("SELECT * FROM viewForm1094BPerRecipientPerFiler WHERE COMPFEDID = @CompId", New SQLiteParameter("@CompId", compID)).Rows
                r("TotalFormCount") = items
            Next
        End Sub

        Public Sub Print1094B(output As String, copy As String, twipUpDown As String, twipLeftRight As String, prtOption As String)
            Print(output, copy, twipUpDown, twipLeftRight, prtOption)
        End Sub

        Public Sub SetNotPrinted1094B(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1094B(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
