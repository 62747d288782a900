' Declares the fields of a Windows Forms form (MdiHost) that hold its menu entries and a mutex
' reference. The menu entries are named after individual information-return and wage-statement
' forms, with separators between groups of related entries. Because the class is Partial and
' marked DesignerGenerated, these declarations join the form's other partial definitions into one
' class. The VmTxns alias shortens references to the Transmissions namespace in those partial
' files.
Imports System.Threading
Imports LanraNix.TaxSoftware.ViewModel
Imports VmTxns = LanraNix.TaxSoftware.ViewModel.Transmissions
Imports LanraNix.TaxSoftware.ViewModel.i1099Forms
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class MdiHost
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the fields WithEvents lets methods in any part of this partial class attach to an
    ''' item's events with a Handles clause. Replacing a field with a new instance moves those
    ''' handlers onto the new instance.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents popup1099A As ToolStripMenuItem
    Friend WithEvents popup1099B As ToolStripMenuItem
    Friend WithEvents popup1099C As ToolStripMenuItem
    Friend WithEvents popup1099Cap As ToolStripMenuItem
    Friend WithEvents popup1099Div As ToolStripMenuItem
    Friend WithEvents popup1099G As ToolStripMenuItem
    Friend WithEvents popup1099Int As ToolStripMenuItem
    Friend WithEvents popupW2 As ToolStripMenuItem
    Friend WithEvents popupW3 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents popupW2c As ToolStripMenuItem
    Friend WithEvents popupW3c As ToolStripMenuItem
    Friend WithEvents popup1095B As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents popup1095C As ToolStripMenuItem
    Friend WithEvents popup1099Ltc As ToolStripMenuItem
    Friend WithEvents popup1099Misc As ToolStripMenuItem
    Friend WithEvents popup1099Nec As ToolStripMenuItem
    Friend WithEvents popup1099Oid As ToolStripMenuItem
    Friend WithEvents popup1099Patr As ToolStripMenuItem
    Friend WithEvents popup1099Q As ToolStripMenuItem
    Friend WithEvents popup1099R As ToolStripMenuItem
    Friend WithEvents popup1099S As ToolStripMenuItem
    Friend WithEvents popup1099Sa As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents popupW2g As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents popup3921 As ToolStripMenuItem
    Friend WithEvents popup3922 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents popup5498 As ToolStripMenuItem
    Friend WithEvents popup5498Esa As ToolStripMenuItem
    Friend WithEvents popup5498Sa As ToolStripMenuItem
    Friend WithEvents popup1096 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents popup1094B As ToolStripMenuItem
    Friend WithEvents popup1094C As ToolStripMenuItem
    Friend WithEvents mnuOnlineHelp As ToolStripMenuItem
    Friend WithEvents ToolStripSeparatorACA As ToolStripSeparator
    Friend WithEvents mnuRecipients As ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes this field Private, so only MdiHost's own code can reach it. It
    ''' stays Nothing until code assigns a Mutex to it.
    ''' </summary>
    Dim _objMutex As System.Threading.Mutex
End Class
