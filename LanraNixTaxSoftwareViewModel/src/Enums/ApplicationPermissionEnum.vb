Namespace Enums

    ''' <summary>The product edition. Its spellings are aliases of three editions: LaserLink, TaxRight and ACA.</summary>
    Public Enum ApplicationPermissionEnum
        ''' <summary>
        ''' Aliases share a value, so None and NotSet are equal and each edition number has several
        ''' names; converting a value back to its name may return any one of its aliases.
        ''' </summary>
        None = 0
        NotSet = 0
        LaserLink = 1
        Lsl = 1
        Laserlink2021 = 1
        PermissionLLorRIA = 1
        Efp = 1
        FedSt = 1
        Web1095 = 1
        Pro1099 = 1
        TaxFormPrinting = 2
        PR = 2
        Tr = 2
        Tr2021 = 2
        Tra = 2
        TR1096 = 2
        TaxReport1099 = 2
        PermissionTaxRpt = 2
        Aca = 3
        Aca2020 = 3
        AcaView = 3
        Aff = 3
        WinPlus = 3
        Lsc = 3
        PermissionAca = 3
        PrintAndCalvitroAca = 3
        W2C = 3
        Federal = 3
        Payroll = 3
        Tax2290 = 3
    End Enum

End Namespace
