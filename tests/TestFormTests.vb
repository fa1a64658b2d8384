''' <summary>
''' Checks that the built program keeps running under mono for four seconds, then drives TestForm
''' in-process by clicking Button1 and comparing TextBox1 to a fixed Base64 string.
''' </summary>
Public Class TestFormTests

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        Dim exe As String = GetType(QrClass_DotNet).Assembly.Location
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Assert.False(program.WaitForExit(4000), "the program exited at start")
            Finally
                ' Ends the program if it is still running, so the test leaves no process behind.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Button1ShowsEncodedQrText()
        Using form As New TestForm
            form.Show()
            form.Button1.PerformClick()
            Assert.Equal("bH9iZ3x6cGxhfWBib3t1aWh/YnFte3RtaX1lYG16dmlrfQ==", form.TextBox1.Text)
        End Using
    End Sub

End Class
