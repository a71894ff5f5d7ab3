''' <summary>
''' The program's start in a child process, for the test of File > Exit (End would end the test
''' run too): Exit is clicked as soon as Form1 shows, and only Exit ends this process.
''' </summary>
Module ExitChild
    Sub Main()
        Dim form = WindowsApplication1.My.MyProject.Forms.Form1
        AddHandler form.Shown, Sub() form.ExitToolStripMenuItem.PerformClick()
        Application.Run(form)
        Environment.Exit(1)
    End Sub
End Module
