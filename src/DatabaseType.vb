''' <summary>
''' Members take implicit Integer values 0 through 3 in declaration order, so reordering them
''' changes their numbers.
''' </summary>
Public Enum DatabaseType
    Access
    SQLServer
    Sybase
    ODBC
End Enum
