Public Class StartTests

    <Fact>
    Sub ProgramOpensForm1()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cpuinfo.exe")
        Using program = Process.Start("mono", $"""{exe}""")
            Try
                Using search = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ^Form1$") With {.UseShellExecute = False})
                    Dim ended = search.WaitForExit(30000)
                    If Not ended Then search.Kill()
                    Assert.True(ended AndAlso search.ExitCode = 0, "no window named Form1 opened")
                End Using
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Sub Form1ShowsThisComputersFacts()
        Using form = ShowForm1()
            Assert.Equal($"{Environment.UserDomainName}\{Environment.UserName}", Field(form, "DoomTextBox1").Text)
            Assert.Equal(Environment.MachineName, Field(form, "DoomTextBox2").Text)
            Assert.Equal(Environment.CurrentDirectory, Field(form, "DoomTextBox12").Text)
            Assert.Equal("virus", Field(form, "DoomTextBox18").Text)
            Assert.Equal("DoomTextBox19", Field(form, "DoomTextBox19").Text)
        End Using
    End Sub

End Class
