Namespace Data
''' <summary>
''' Each engine has an explicit integer value, so a stored or cast number always maps to the same
''' engine.
''' </summary>
Public Enum DatabaseEngine
    MSSQL = 0
    Oracle = 1
End Enum
End Namespace
