''' <summary>
''' Exposes the string constant Versionsnummer, usable project-wide without qualifying the module
''' name.
''' </summary>
Module Version
    Public Const Versionsnummer = "45"
End Module
