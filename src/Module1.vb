''' <summary>
''' Module-wide public state shared across forms: a counter flag and seconds left, archer, shooting
''' and end counters starting at 1, display colours, and buzzer settings.
''' </summary>
Module Module1

    Public CounterOnOff As Boolean = False
    Public SecondsLeft As Byte = 0
    Public Interval As Byte
    ''' <summary>
    ''' These colour fields have no As clause, so they are typed Object.
    ''' </summary>
    Public Green = Color.LimeGreen
    Public Blue = Color.Blue
    Public Red = Color.Red
    Public Yellow = Color.Yellow
    Public Black = Color.Black
    Public Archers As Byte = 1
    Public Archer_Shooting As Byte = 1
    Public Ends As Byte = 1
    Public BeepCounter As Integer = 0
    Public WarningBeepsNumber As Byte = 4

    Public BuzzerVolume As Byte

    Public BuzzerVolumeObject
    Public BuzzerOnOff As String = "ON"

    Public BeepDurationSetting As Integer

End Module
