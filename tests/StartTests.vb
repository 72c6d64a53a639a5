Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        Dim exe = GetType(Form1).Assembly.Location
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' Without a main form My.Application's Run throws and the process ends at once.
                Assert.False(program.WaitForExit(5000), "the program ended by itself")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
