''' <summary>
''' Folder of biblio.txt and of the licence file; the code appends a backslash and the file name.
''' </summary>
Module Module1
    Public cheminapply As String
End Module
