''' <summary>
''' The beep codes of clsScanner.myBeep, clsScanner.myINTBeep and Scanning.myBeep, by name.
''' </summary>
Public Enum BeepType
    GoodRead = 0
    ''' <summary>An empty scan.</summary>
    Null = 1
    BadRead = 2
    Failure = 3
End Enum
