' Holds the declarations of a Windows Forms form for printing tax forms: state-ID controls, one
' Boolean flag per supported information return, read-only print objects for each form family, and
' a shared helper that changes the system default printer. Because most print objects are
' ReadOnly, they can be set only in a constructor or at declaration. The printer helper picks its
' route by platform: it calls the Windows spooler API directly, or runs the lpoptions command
' elsewhere.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Shared
Imports LanraNix.TaxSoftware.ViewModel
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents cmdAlign As Button
    ''' <summary>
    ''' Declared WithEvents so event handlers elsewhere in the class can bind to these controls
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents txtStateId As TextBox
    Friend WithEvents lblStateCorrect As Label
    Friend WithEvents lblStateIdCorrect As Label
    Friend WithEvents lblStateReported As Label
    Friend WithEvents lblStateIdReported As Label

#Region "Module-Level Declarations"

    Private _bList1 As Boolean 'track what's active lstSSN or lstPayees
    Private _bList2 As Boolean
    Private _intTotal As Integer
    Private _intCount As Integer

    ''' <summary>
    ''' There are sixteen flags, one for each information return from W-2G through 5498, and each
    ''' has a matching print object below. The 1096, W-2, W-3, W-2C, W-3C, 1095 and 1094 objects
    ''' have no flag.
    ''' </summary>
    Private _bW2G As Boolean                                                    'w2g
    Private _b1098 As Boolean                                                   '1098
    Private _b1098E As Boolean                                                  '1098E
    Private _b1098T As Boolean                                                  '1098T
    Private _b1099A As Boolean                                                  '1099A
    Private _b1099B As Boolean                                                  '1099B
    Private _b1099C As Boolean                                                  '1099C
    Private _b1099Div As Boolean                                                '1099DIV
    Private _b1099G As Boolean                                                  '1099G
    Private _b1099Int As Boolean                                                '1099INT
    Private _b1099Misc As Boolean                                               '1099MISC 
    Private _b1099Nec As Boolean                                                '1099NEC
    Private _b1099Patr As Boolean                                               '1099PATR
    Private _b1099R As Boolean                                                  '1099R
    Private _b1099S As Boolean                                                  '1099S
    Private _b5498 As Boolean                                                   '5498
    Private Const SortingText As String = "TIN"
    Private Const DefaultState As String = "X"
    Private Const Corrected1096Frame As String = "1096 Corrected Info"

    Private ReadOnly _currMdiHostVm As MdiHostVm
    Private ReadOnly _formType As String
    ''' <summary>
    ''' Unlike the print objects, the table name and current filer are not ReadOnly and can be
    ''' replaced after construction.
    ''' </summary>
    Private _taxFormTable As String
    Private _currFilerVm As FilerVm
    Private ReadOnly _vm1098 As PrintTax1098
    Private ReadOnly _vm1098E As PrintTax1098E
    Private ReadOnly _vm1098T As PrintTax1098T
    Private ReadOnly _vm1099A As PrintTax1099A
    Private ReadOnly _vm1099B As PrintTax1099B
    Private ReadOnly _vm1099C As PrintTax1099C
    Private ReadOnly _vm1099Div As PrintTax1099Div
    Private ReadOnly _vm1099G As PrintTax1099G
    Private ReadOnly _vm1099Int As PrintTax1099Int
    Private ReadOnly _vm1099Misc As PrintTax1099Misc
    Private ReadOnly _vm1099Nec As PrintTax1099Nec
    Private ReadOnly _vm1099Patr As PrintTax1099Patr
    Private ReadOnly _vm1099R As PrintTax1099R
    Private ReadOnly _vm1099S As PrintTax1099S
    Private ReadOnly _vmW2G As PrintTaxW2G
    Private ReadOnly _vm5498 As PrintTax5498
    Private ReadOnly _vm1096 As PrintTax1096
    Private ReadOnly _vmw2 As PrintTaxW2
    Private ReadOnly _vmw3 As PrintTaxW3
    Private ReadOnly _vmw2C As PrintTaxW2C
    Private ReadOnly _vmw3C As PrintTaxW3C
    Private ReadOnly _vm1095B As PrintTax1095B
    Private ReadOnly _vm1095C As PrintTax1095C
    Private ReadOnly _vm1094B As PrintTax1094B
    Private ReadOnly _vm1094C As PrintTax1094C
    Private ReadOnly _vm As PrintTaxForms ' delares a true view model
    Private ReadOnly _testPrint As PopupMessageVm
    Private ReadOnly _vmMiscCalvitro As CalvitroTax1099Misc
    Private _changeflag As Boolean

    ''' <summary>
    ''' Auto lets the runtime pick the ANSI or Unicode entry point, and the alias frees the name
    ''' SetDefaultPrinter for the public wrapper below.
    ''' </summary>
    Private Declare Auto Function SetDefaultPrinterWin Lib "winspool.drv" Alias "SetDefaultPrinter" (ByVal pszPrinter As String) As Boolean
    ''' <summary>
    ''' Shared, so it can run without a form instance. Off Unix, the result is the spooler call's
    ''' success. On Unix, it is True only if lpoptions exits within 10 seconds, whatever its exit
    ''' code. For a printer named Office Laser the command becomes lpoptions -d "Office Laser", and
    ''' the quotes keep the space inside one argument.
    ''' </summary>
    Public Shared Function SetDefaultPrinter(ByVal pszPrinter As String) As Boolean
        If Environment.OSVersion.Platform <> PlatformID.Unix Then Return SetDefaultPrinterWin(pszPrinter)
        Return Process.Start("lpoptions", "-d """ & pszPrinter & """").WaitForExit(10000)
    End Function

#End Region

End Class
