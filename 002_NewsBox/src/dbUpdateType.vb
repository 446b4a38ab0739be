''' <summary>
''' How File > Open gets a feed's local copy: the choices of dlgOpenXML's combo box, in its order.
''' </summary>
Public Enum dbUpdateType
    LocalCopy = 0
    DownloadIfMissing = 1
    DownloadAndOverwrite = 2
End Enum
