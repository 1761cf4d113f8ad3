''' <summary>
''' Keeps program-wide state as shared fields: unit and temperature selections, mode flags,
''' molecular weights, the last saved file's name, path and method, save settings, and shell values,
''' with one copy that all code reads and writes.
''' </summary>
Module GlobalModule

    Public RatingMode As Boolean

    Public SIUnit As Boolean = False
    Public USUnit As Boolean = False
    Public TemperatureUnit1Selected As Boolean = False
    Public TemperatureUnit2Selected As Boolean = False
    Public CasesOn As Boolean = False
    Public EnteringQ As Boolean = False

    Public S_MolWt, T_MolWt As Double

    Public savedfilename As String = Nothing
    Public savedpath As String = Nothing
    Public savedmethod As Integer = 0

    Public MyFileTypeIsDesign As Boolean

    'Save Settings
    Public Uwithinvaluesettings As String = Nothing
    Public overdesignsettingsvalue As String = Nothing
    Public IsLoadingAfile As Boolean = False

    ''' <summary>
    ''' Shell_Jh holds 0 until set, so this flag tells a real value apart from that default.
    ''' </summary>
    Public Shell_Jh_isDefined As Boolean = False
    Public Shell_Jh As Double = 0
    Public Rating_sGs As Double = 0

End Module
