' Declares an empty public class with no members, fields or behavior.
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Public Class rpt_infow3

End Class
