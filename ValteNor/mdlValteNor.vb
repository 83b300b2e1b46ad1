''' <summary>
''' Program-wide constants; the version number below is sent with every update query.
''' </summary>
Module mdlValteNor

    Public Const Lizenzschlüssel = "LICENSE_KEY_PLACEHOLDER"

    'Programminterne Versionsnummer V 1.000 > zweistellige Ganzzahl, d.h. 1.00 = 1000
    Public Const InterneProgrammVersionNummerKurz As Integer = 1002

    Public Const CSProgrammName As String = "LORVINEX"

End Module
