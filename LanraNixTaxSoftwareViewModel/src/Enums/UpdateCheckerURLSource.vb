Namespace Enums

    ''' <summary>Index into UpdateCheckerSettings' address table (4 slots); the registry value AutoUpdateSource holds it.</summary>
    Public Enum UpdateCheckerURLSource
        MainURL = 0
        QaURL = 1
    End Enum

End Namespace
