''' <summary>
''' Folder read by the licence check, which appends a backslash and the file name.
''' </summary>
Module Module1
    Public cheminapply As String
End Module
