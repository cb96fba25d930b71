''' <summary>
''' The built program, started as a child process under the same display.
''' </summary>
Public Class ProgramTests

    Private Function StartProgram(ByVal sArgs As String) As System.Diagnostics.Process
        ' The executable path is wrapped in quotes so a base directory with spaces stays one
        ' argument, but sArgs is appended as it is, so a caller must quote any path it passes, as
        ' the second start below does.
        Return System.Diagnostics.Process.Start("mono", """" & System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "QFDataViewer.exe") & """ " & sArgs)
    End Function

    <Fact>
    Public Sub CommandLine_OpensTheFileNamed()
        Dim oProgram As System.Diagnostics.Process

        oProgram = StartProgram("/no/such/file.txt")
        Try
            ' Closer exits with 0 only after it has found the "File Error" box and pressed Return
            ' in it, so 0 here shows that the missing file was reported; after 30 s Finish returns
            ' -1 instead.
            Assert.Equal(0, Finish(Closer("File Error"), 30000))
        Finally
            oProgram.Kill()
        End Try

        oProgram = StartProgram("""" & DataFile("icesa.txt") & """")
        Try
            Assert.Equal(0, Finish(XdoUntilDone("search --sync --onlyvisible --name '" & TITLE & "'"), 30000))
            System.Threading.Thread.Sleep(2000)
            ' xdotool search exits nonzero when no window matches, so a nonzero code shows that no
            ' "File Error" box appeared within two seconds after the main window showed.
            Assert.NotEqual(0, Finish(Xdo("search --onlyvisible --name ""File Error"""), 10000))
        Finally
            oProgram.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub CloseProgram_EndsTheProgramFromTheKeyboard()
        Dim oProgram As System.Diagnostics.Process = StartProgram("")

        Try
            ' Choose File holds the focus at the start; two Tabs reach Close Program.
            Assert.Equal(0, Finish(XdoUntilDone("search --sync --onlyvisible --name '" & TITLE & "' windowactivate --sync %1", "key Tab Tab space"), 30000))
            ' The space pressed on Close Program must end the whole process within 10 s.
            Assert.True(oProgram.WaitForExit(10000))
        Finally
            If Not oProgram.HasExited Then oProgram.Kill()
        End Try
    End Sub

End Class
