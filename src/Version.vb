Module Version
    ''' <summary>
    ''' Declared without a type; the quoted literal makes it a String.
    ''' </summary>
    Public Const Versionsnummer = "45"
End Module
