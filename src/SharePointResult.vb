''' <summary>
''' Represent the result of the operations on the SharePoint site.
''' </summary>
Public Enum SharePointResult
    ''' <summary>
    ''' Success is 0 and UnspecifiedError is 1. Every hexadecimal member has its high bit set, so
    ''' its Integer value is negative.
    ''' </summary>
    UnspecifiedError = 1
    Success = 0
    FolderAlreadyExists = &H8107090D
    InvalidLookup = &H80020005
    InvalidNumber = &H8102001A
    InvalidCurrency = &H8102001B
    InvalidDateTime = &H8102001C
    InvalidFieldValue = &H8102001D
    InvalidBoolean = &H8102001F
    InvalidValueForField = &H81020014
    ChangeConflict = &H81020015
    ItemDoesNotExist = &H81020016
    InvalidHyperlink = &H81020020
End Enum
