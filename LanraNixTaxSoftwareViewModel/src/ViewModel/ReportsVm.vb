' ReportsVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Public Class ReportsVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Private ReadOnly _softwareVersion As ApplicationPermissionEnum

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Sub New(softwareVersion As ApplicationPermissionEnum)
            _softwareVersion = softwareVersion
        End Sub

        Public ReadOnly Property AllEmployers As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AllPayers As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AllRecipients As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CompanyEmployeeReport As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub GetData()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property MasterReport As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property NoneRecipient As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub PayerList(payer As ComboBox, Optional taxForms As String = Nothing)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property PayerRecipientInfo As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub RecipientList(payer As String, recipient As ComboBox, tf As String)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property RecipientsReport As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectPayer As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectRecipient As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectSortOption As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectTaxForm As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SummaryReport As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property TotalsReport As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
