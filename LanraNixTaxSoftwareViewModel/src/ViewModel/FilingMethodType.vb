' FilingMethodType: the filing methods TaxPrint lists in cboMethod (PrintTaxForms.PaperMethod, CalvitroMethod).
Namespace ViewModel
    Public Enum FilingMethodType
        Paper
        Calvitro
    End Enum
End Namespace
