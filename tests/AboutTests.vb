''' <summary>
''' Job 9: About's links open their address in the default browser, here through xdg-open. With no
''' desktop's handler for https registered, xdg-open hands it to the program named in BROWSER: a
''' script of the test that writes it down.
''' </summary>
Public Class AboutTests
    <Fact>
    Public Sub ContatoLink_OpensItsAddressInTheBrowser()
        Dim written = IO.Path.Combine(IO.Path.GetTempPath(), "endereco" & Guid.NewGuid().ToString("N"))
        Dim browser = written & ".sh"
        IO.File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > " & written & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Environment.SetEnvironmentVariable("XDG_DATA_DIRS", written & ".nenhum")
        Dim user As New Gui With {.Answer = Function(f)
                                               Dim about = TryCast(f, About)
                                               If about Is Nothing Then Return False
                                               Gui.Click(about.LinkLabelContatto)
                                               about.Close()
                                               Return True
                                           End Function}
        user.Run(
            Sub()
                Gui.StartMain().MenuP_About.PerformClick()
                Gui.WaitFor(Function() IO.File.Exists(written) AndAlso IO.File.ReadAllText(written).Length > 0)
            End Sub)
        Assert.Equal("https://www.telmetec.com/lfh/Contato.aspx", IO.File.ReadAllText(written).Trim())
    End Sub
End Class
