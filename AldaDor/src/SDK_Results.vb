''' <summary>
''' Reader results the forms test besides Symbol.Results. E_SYN_UNKNOWNMESSAGE is the failed read
''' that makes frmReceive2 close, the result its sibling forms test as
''' Symbol.Results.E_SCN_READINCOMPATIBLE.
''' </summary>
Public Enum SDK_Results
    E_SYN_UNKNOWNMESSAGE = Symbol.Results.E_SCN_READINCOMPATIBLE
End Enum
