''' <summary>
''' Two enumerations: outcomes of a database connection test, and reasons for start configuration.
''' </summary>
Public Enum ConnectionTestResult
    OK
    DatabaseTooNew
    DatabaeTooOld
    Failed
End Enum

Public Enum StartConfigReason
    ConnectionStringBlank
    ConnectionFailed
    DatabaseTooOld
    DatabaseTooNew
    DatabaseCorrupt
End Enum
