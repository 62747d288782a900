' BaseBusinessEntityVm: the BusinessEntity row a payer (FilerVm) or recipient (RecipientVm) stands on.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Subclasses load with ReadEntity and save with SaveEntity, and both record a Snapshot of the
    ''' fields in _loaded. IsDirty compares the current Snapshot with it, so it is True only after a
    ''' field differs from the last load or save.
    ''' </summary>
    Public MustInherit Class BaseBusinessEntityVm
        ''' <summary>
        ''' Snapshot always contains the "|" separators, so it never equals this empty start value:
        ''' an entity never loaded or saved counts as dirty.
        ''' </summary>
        Private _loaded As String = String.Empty

        Public Property AddressLine1 As String = String.Empty

        Public Property AddressLine2 As String = String.Empty

        Public Property CheckSave As String

        Public Property City As String = String.Empty

        Public Property ContactEmail As String = String.Empty

        Public Property ContactPerson As String = String.Empty

        Public Property CountryCode As String = String.Empty

        Public MustOverride Sub Delete()

        Public Property Email As String = String.Empty

        Public Property EntityName1 As String = String.Empty

        Public Property EntityName2 As String = String.Empty

        Public Property Id As Integer

        ''' <summary>
        ''' Description is not in the Snapshot, so changing only it leaves IsDirty False. A field
        ''' set back to its loaded value makes IsDirty False again.
        ''' </summary>
        Public ReadOnly Property IsDirty As Boolean
            Get
                Return Snapshot() <> _loaded
            End Get
        End Property

        Public Property IsFormLink As Boolean

        Public Property IsTaxIdSsn As Boolean

        Public Property OfficeLocationCode As String = String.Empty

        Public Property Phone As PhoneNumberVm = New PhoneNumberVm()

        Public Property PostalCode As String = String.Empty

        Public Property Reload As Integer

        Public Property StateOrProvince As String = String.Empty

        Public Property TaxId As String = String.Empty

        ''' <summary>
        ''' Formatted on each read from the current TaxId and IsTaxIdSsn.
        ''' </summary>
        Public ReadOnly Property TaxIdFormatted As String
            Get
                Return StringUtil.GetFormattedTaxId(TaxId, IsTaxIdSsn)
            End Get
        End Property

        Public MustOverride Function Update() As Object

        Public Property BusinessEntityId As Integer

        Public Property Fax As String = String.Empty

        Public Property KindOfEmployer As String = String.Empty

        Public Property KindOfPayer As String = String.Empty

        Public Property PersonNameFirst As String = String.Empty

        Public Property PersonNameMiddle As String = String.Empty

        Public Property PersonNameLast As String = String.Empty

        Public Property PersonNameSuffix As String = String.Empty

        Public Property ControlId As String = String.Empty

        Public Property Description As String = String.Empty

        ''' <summary>Fills the properties from a BusinessEntity row (TaxId decrypted).</summary>
        Protected Sub ReadEntity(row As DataRow)
            ' The row must carry the BusinessEntity Id as BeId and the stored tax id as TaxIdText,
            ' so a subclass's query has to alias those two columns.
            BusinessEntityId = CInt(row("BeId"))
            EntityName1 = Text(row, "EntityName1") : EntityName2 = Text(row, "EntityName2")
            PersonNameFirst = Text(row, "PersNameFirst") : PersonNameMiddle = Text(row, "PersNameMiddle")
            PersonNameLast = Text(row, "PersNameLast") : PersonNameSuffix = Text(row, "PersNameSuffix")
            ' The tax id is stored encrypted; it is decrypted here and encrypted again in
            ' SaveEntity.
            TaxId = DataEncryption.Decrypt(row("TaxIdText"))
            ' A NULL flag reads as False.
            IsTaxIdSsn = Not IsDBNull(row("IsTaxIdSsn")) AndAlso Convert.ToBoolean(row("IsTaxIdSsn"))
            AddressLine1 = Text(row, "AddressStreetLine1") : AddressLine2 = Text(row, "AddressStreetLine2")
            City = Text(row, "AddressCity") : StateOrProvince = Text(row, "AddressStateOrProvince")
            PostalCode = Text(row, "AddressPostalCode") : CountryCode = Text(row, "AddressCountryCode")
            ' A new PhoneNumberVm replaces the old object, so references to the previous one no
            ' longer track this entity.
            Phone = New PhoneNumberVm() With {.Number = Text(row, "Phone")}
            Fax = Text(row, "Fax") : Email = Text(row, "EMail")
            ContactPerson = Text(row, "CompContactName") : ContactEmail = Text(row, "CompContactEmail")
            KindOfPayer = Text(row, "CompKindOfPayer") : KindOfEmployer = Text(row, "CompKindOfEmployer")
            OfficeLocationCode = Text(row, "CompOfficeCode")
            ControlId = Text(row, "ControlId") : Description = Text(row, "Description")
            ' Taken after every field is filled, so IsDirty is False right after a load.
            _loaded = Snapshot()
        End Sub

        ''' <summary>Inserts or updates the BusinessEntity row; returns its id.</summary>
        Protected Function SaveEntity() As Integer
            ' @Id is bound for both statements, but only the UPDATE refers to it. Every other
            ' parameter name matches a column in cols.
            Dim p = {
                New SQLiteParameter("@Id", BusinessEntityId), New SQLiteParameter("@EntityName1", EntityName1),
                New SQLiteParameter("@EntityName2", EntityName2), New SQLiteParameter("@PersNameFirst", PersonNameFirst),
                New SQLiteParameter("@PersNameMiddle", PersonNameMiddle), New SQLiteParameter("@PersNameLast", PersonNameLast),
                New SQLiteParameter("@PersNameSuffix", PersonNameSuffix), New SQLiteParameter("@TaxId", DataEncryption.Encrypt(TaxId)),
                New SQLiteParameter("@IsTaxIdSsn", IsTaxIdSsn), New SQLiteParameter("@AddressStreetLine1", AddressLine1),
                New SQLiteParameter("@AddressStreetLine2", AddressLine2), New SQLiteParameter("@AddressCity", City),
                New SQLiteParameter("@AddressStateOrProvince", StateOrProvince), New SQLiteParameter("@AddressPostalCode", PostalCode),
                New SQLiteParameter("@AddressCountryCode", CountryCode), New SQLiteParameter("@Phone", Phone.Number),
                New SQLiteParameter("@Fax", Fax), New SQLiteParameter("@EMail", Email),
                New SQLiteParameter("@CompContactName", ContactPerson), New SQLiteParameter("@CompContactEmail", ContactEmail),
                New SQLiteParameter("@CompKindOfPayer", KindOfPayer), New SQLiteParameter("@CompKindOfEmployer", KindOfEmployer),
                New SQLiteParameter("@CompOfficeCode", OfficeLocationCode), New SQLiteParameter("@ControlId", ControlId),
                New SQLiteParameter("@Description", Description)}
            ' The parameter names are built from this list, so a column added here needs an
            ' @-parameter of the same name in p.
            Const cols As String = "EntityName1, EntityName2, PersNameFirst, PersNameMiddle, PersNameLast, PersNameSuffix, TaxId, IsTaxIdSsn, AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Phone, Fax, EMail, CompContactName, CompContactEmail, CompKindOfPayer, CompKindOfEmployer, CompOfficeCode, ControlId, Description"
            Dim names = cols.Split(","c)
            If BusinessEntityId = 0 Then
                ' Example: the split gives " EntityName2", which is trimmed to "@EntityName2". The
                ' INSERT and SELECT last_insert_rowid() run as one command, and the new id kept in
                ' BusinessEntityId turns the next save into an UPDATE.
                Dim sql = $"INSERT INTO BusinessEntity ({cols}) VALUES ({String.Join(", ", Array.ConvertAll(names, Function(c) "@" & c.Trim()))}); SELECT last_insert_rowid();"
                BusinessEntityId = CInt(DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, p).Tables(0).Rows(0)(0))
            Else
                ' Every column is written, so empty properties overwrite stored values.
                Dim sql = $"UPDATE BusinessEntity SET {String.Join(", ", Array.ConvertAll(names, Function(c) c.Trim() & " = @" & c.Trim()))} WHERE Id = @Id;"
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, p)
            End If
            ' After saving, the stored row matches the fields, so IsDirty becomes False.
            _loaded = Snapshot()
            Return BusinessEntityId
        End Function

        ''' <summary>A deleted entity no longer matches the database, so IsDirty stays True.</summary>
        Protected Sub MarkDeleted()
            ' Nothing compares like an empty string, which Snapshot never equals.
            _loaded = Nothing
        End Sub

        Protected Shared Function Query(sql As String, ParamArray p As SQLiteParameter()) As DataTable
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, p).Tables(0)
        End Function

        Protected Shared Sub Execute(sql As String, ParamArray p As SQLiteParameter())
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, p)
        End Sub

        ''' <summary>
        ''' A NULL becomes empty text; any other value is converted by CStr.
        ''' </summary>
        Private Shared Function Text(row As DataRow, column As String) As String
            Return If(IsDBNull(row(column)), String.Empty, CStr(row(column)))
        End Function

        ''' <summary>
        ''' Joins the saved fields with "|", writing IsTaxIdSsn as True or False and a missing Phone
        ''' as empty text.
        ''' </summary>
        Private Function Snapshot() As String
            Return String.Join("|", EntityName1, EntityName2, PersonNameFirst, PersonNameMiddle, PersonNameLast, PersonNameSuffix,
                               TaxId, IsTaxIdSsn, AddressLine1, AddressLine2, City, StateOrProvince, PostalCode, CountryCode,
                               Phone?.Number, Fax, Email, ContactPerson, ContactEmail, KindOfPayer, KindOfEmployer,
                               OfficeLocationCode, ControlId)
        End Function
    End Class
End Namespace
