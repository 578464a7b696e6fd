''' <summary>
''' Exposes the program's version label as one public string constant.
''' </summary>
Module mdlVersion
    Public Const VERSION_STRING As String = "Ver1.00"
End Module
