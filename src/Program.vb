Namespace My.Checklist
Module Program
    ' Prints the file named by the first command-line argument.
    Sub Main(ByVal args() As String)
        Dim strFileToPrint As String = Nothing
        If args.Length > 0 Then strFileToPrint = args(0)
        Call New PrintDocumentClass().PrintFile(strFileToPrint)
    End Sub
End Module
End Namespace
