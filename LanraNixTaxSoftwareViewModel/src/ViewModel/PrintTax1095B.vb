' PrintTax1095B: prints Form 1095-B through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Forms

Namespace ViewModel
    ''' <summary>
    ''' Prints Form 1095-B recipient by recipient through PrintTaxFormBase. The constructor supplies
    ''' the recipient table, print view and box spec, and BoxesOf extends the base boxes with Part
    ''' IV. The public methods are thin wrappers over the base's Populate, Prepare, Print,
    ''' PrintInstructions, MaskLast4 and SetPrinted.
    ''' </summary>
    Public Class PrintTax1095B
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Box spec entries are "label=columns" joined by '|'; box 12-15 draws the employer
            ' address from four columns.
            MyBase.New(currentMdiHostVm, "1095-B", "IrsFormData1095B", "viewForm1095BPerRecipientPerFiler", "3 Date of birth=RecipientDob|8 Origin of the health coverage=OriginCoverage|10 Employer name=EmployerName|11 Employer identification number=EmployerEin|12-15 Employer address=EmployerStreet,EmployerCity,EmployerState,EmployerPostal", 1)
        End Sub

        Public Shared Property BPrintError As Boolean

        ''' <summary>Part IV: one line per covered individual, with "All 12 months" or the months covered.</summary>
        Protected Overrides Function BoxesOf(row As DataRow) As List(Of KeyValuePair(Of String, String))
            ' The values 23 and 40 go to WithCoveredIndividuals unchanged, where PrintTax1095C
            ' passes 18 and 30 for its Part III.
            Return WithCoveredIndividuals(MyBase.BoxesOf(row), row, 23, 40)
        End Function

        Public Sub PopulateRecipientsForContinuation(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Continuation and printing fill the lists with the same Populate call, so both show
            ' the same recipients.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1095B(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1095B(output As String, port As String, printType As String, backPrint As String, cont As String, twipUpDown As String, twipLeftRight As String)
            ' An empty backPrint becomes copy "A". Landscape is on only when port is exactly
            ' "Landscape", so "landscape" or "" prints portrait.
            Print(output, If(backPrint = "", "A", backPrint), twipUpDown, twipLeftRight, printType, port = "Landscape")
        End Sub

        Public Sub Print1095BInstructions(orientation As String)
            ' The instructions always open with output "View", whatever the orientation is.
            PrintInstructions("View", "i109495b.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub SetNotPrinted1095B(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1095B(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
