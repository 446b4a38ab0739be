''' <summary>
''' Tells each DocWord its status when they are found to be an incorrect spelling.
''' </summary>
Public Enum dbActionType
    ''' <summary>
    ''' Zero is the default, so an unassigned action reads as None.
    ''' </summary>
    None = 0
    IgnoreOnce = 1
    IgnoreAll = 2
    ChangeOnce = 3
    ChangeAll = 4
    AddToDictionary = 5
End Enum
