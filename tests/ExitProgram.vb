' File > Exit ends the process, so ExitSavesTheCommPortAndEnds runs it in a process of its own:
' this program, the test assembly started on its own.
Module ExitProgram
    Sub Main()
        My.Forms.Form1.Show()
        SelectedCommPort = 4
        My.Forms.Form1.mnuExit_Click(Nothing, EventArgs.Empty)
        System.Threading.Thread.Sleep(10000)
        Environment.Exit(3)
    End Sub
End Module
