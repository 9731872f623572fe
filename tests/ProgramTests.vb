''' <summary>
''' Two xUnit checks: one starts the built executable under mono as a separate process and passes
''' only if it survives six seconds with no exception text on standard error. The other builds Form1
''' in-process and inspects its image list and icon.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        ' Quoting the path keeps a directory containing spaces as one mono argument.
        Dim info As New ProcessStartInfo("mono", """" & exe & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Using program As Process = Process.Start(info)
            Dim exited As Boolean = program.WaitForExit(6000)
            If Not exited Then program.Kill()
            ' Waits again after a kill so the process has ended before standard error is read to
            ' the end.
            program.WaitForExit()
            Dim errors As String = program.StandardError.ReadToEnd()
            Assert.False(exited, "The program ended at start: " & errors)
            Assert.DoesNotContain("Exception", errors)
        End Using
    End Sub

    <Fact>
    Public Sub Form1HasItsImagesAndIcon()
        Using form As New Form1()
            ' Keys are compared as an ordered array, so the image order matters too.
            Assert.Equal(New String() {"check-mark.ico", "cross.ico"}, form.ImageList1.Images.Keys.Cast(Of String)().ToArray())
            Assert.Equal(New Size(16, 16), form.ImageList1.ImageSize)
            Assert.NotNull(form.Icon)
            Assert.Equal(New Size(16, 16), form.Icon.Size)
        End Using
    End Sub
End Class
