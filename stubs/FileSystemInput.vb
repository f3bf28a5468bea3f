' Stand-in for Microsoft.VisualBasic.FileSystem.Input as the program calls it: Mono's run-time
' raises error 5 at the end of a file where Visual Basic raises 62 ("Input past end of file"),
' and OpenFile tells the old file layout by that 62. Everything else goes to the run-time.
Module FileSystemInput
    Public Sub Input(ByVal FileNumber As Integer, ByRef Value As String)
        Try
            FileSystem.Input(FileNumber, Value)
        Catch ex As System.IO.EndOfStreamException
            Err.Raise(62)
        End Try
    End Sub
End Module
