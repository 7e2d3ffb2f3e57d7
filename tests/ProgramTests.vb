''' <summary>
''' Checks the main form and the program: two clicks on the multiply button must leave exactly the
''' nine products of one to three, not eighteen, and the built assembly started under mono must
''' still be running after five seconds.
''' </summary>
Public Class ProgramTests
    <Fact>
    Public Sub MultiplyFillsTheTableOnceEachClick()
        Using form As New frmMain()
            form.Show()
            Dim button = CType(form.Controls("btnMultiply"), Button)
            button.PerformClick()
            button.PerformClick()
            Dim lines = CType(form.Controls("lstTable"), ListBox).Items.Cast(Of String)().ToArray()
            Assert.Equal({"1 x 1 = 1", "1 x 2 = 2", "1 x 3 = 3", "2 x 1 = 2", "2 x 2 = 4", "2 x 3 = 6", "3 x 1 = 3", "3 x 2 = 6", "3 x 3 = 9"}, lines)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Using program = Process.Start("mono", """" & GetType(frmMain).Assembly.Location & """")
            Dim ended = program.WaitForExit(5000)
            ' The process is killed before the assert, so a passing run leaves nothing running.
            If Not ended Then program.Kill()
            Assert.False(ended, "the program ended at start")
        End Using
    End Sub
End Class
