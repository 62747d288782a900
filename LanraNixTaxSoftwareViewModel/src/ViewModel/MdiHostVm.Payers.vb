' MdiHostVm: the payer list, the state/province list and the plain SQL helpers the forms call.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    Partial Public Class MdiHostVm
        ''' <summary>
        ''' _filers is replaced by a new list on each GetFilers, so a caller holding the old Filers
        ''' reference keeps the old rows; read Filers again after reloading.
        ''' </summary>
        Private _filers As New List(Of Object)
        Private _statesOrProvinces As New List(Of Object)

        Public Function DropDownWidth(payer As ComboBox) As Integer
            Dim width = payer.Width
            For Each item In payer.Items
                ' The result is the widest item text plus room for a vertical scroll bar, and
                ' never less than the combo box width. For example, width 120 and a longest item
                ' of 150 px with a 17 px scroll bar give 167.
                width = Math.Max(width, TextRenderer.MeasureText(payer.GetItemText(item), payer.Font).Width + SystemInformation.VerticalScrollBarWidth)
            Next
            Return width
        End Function

        Public ReadOnly Property Filers As List(Of Object)
            Get
                Return _filers
            End Get
        End Property

        Public Sub GetData()
            ' States and provinces are grouped by country, then by code; CStr throws on a NULL
            ' column.
            _statesOrProvinces = GetDetails("SELECT StateOrProvinceCode, Name, CountryCode FROM lkupStateOrProvince ORDER BY CountryCode, StateOrProvinceCode;").Rows.
                Cast(Of DataRow)().Select(Function(r) CObj(New StateOrProvince With {.StateOrProvinceCode = CStr(r(0)), .Name = CStr(r(1)), .CountryCode = CStr(r(2))})).ToList()
            ' Payers are reloaded after the lookup list, so GetData refreshes both lists.
            GetFilers()
        End Sub

        ''' <summary>Loads the payers, ordered by the column TopColIndex names (Id, location, name), else by name.</summary>
        Public Function GetFilers() As Integer
            ' 0 sorts by Id, 1 sorts by office code then name, and any other value (the default -1
            ' too) sorts by name alone.
            Dim order = If(TopColIndex = 0, "Filer.Id", If(TopColIndex = 1, "BusinessEntity.CompOfficeCode, BusinessEntity.EntityName1", "BusinessEntity.EntityName1"))
            _filers = GetDetails(FilerVm.SelectFilers & " ORDER BY " & order & ";").Rows.Cast(Of DataRow)().Select(Function(r) CObj(New FilerVm(r))).ToList()
            ' The count lets callers test for an empty payer list without reading Filers.
            Return _filers.Count
        End Function

        Public ReadOnly Property ListOfStatesOrProvinces As IEnumerable(Of Object)
            Get
                Return _statesOrProvinces
            End Get
        End Property

        ''' <summary>
        ''' -1 keeps name order until a grid column is chosen.
        ''' </summary>
        Public Property TopColIndex As Integer = -1

        ''' <summary>
        ''' The statement runs as given, without parameters, so any value inside qy must already be
        ''' escaped by the caller.
        ''' </summary>
        Public Sub UpdateDetails(qy As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, qy, Nothing)
        End Sub

        ''' <summary>An entry of ListOfStatesOrProvinces.</summary>
        Public Class StateOrProvince
            Public Property StateOrProvinceCode As String
            Public Property Name As String
            Public Property CountryCode As String
        End Class

        Public ReadOnly Property PayerHelpTopic As Object
            Get
                Return "Payers.htm"
            End Get
        End Property

        Public ReadOnly Property RecipientHelpTopic As Object
            Get
                Return "Recipients.htm"
            End Get
        End Property
    End Class
End Namespace
