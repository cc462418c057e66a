''' <summary>The converter's menus and its Buy Now button.</summary>
Public Class MenuTests
    Inherits FormsTest

    Private ReadOnly Converter As New WindowsApplication1.Form2()

    Public Sub New()
        Converter.Show()
    End Sub

    <Fact>
    Public Sub FileExitClosesTheConverter()
        Converter.ExitToolStripMenuItem.PerformClick()
        Assert.True(Converter.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheProduct()
        Converter.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of WindowsApplication1.AboutBox1)().Single()
        Assert.Equal("Ultimate Measurement Converter", about.LabelProductName.Text)
    End Sub

    <Fact>
    Public Sub HelpHelpOpensTheHelpFileInTheProgramsFolder()
        ' An hh.exe that writes down the file it is asked to open goes first on PATH.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim opened = IO.Path.Combine(folder, "opened")
        Dim viewer = IO.Path.Combine(folder, "hh.exe")
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$*"" > """ & opened & """" & vbLf)
        Process.Start("chmod", "+x """ & viewer & """").WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            Converter.HelpToolStripMenuItem1.PerformClick()
            For wait = 1 To 100
                If IO.File.Exists(opened) AndAlso IO.File.ReadAllText(opened).EndsWith(vbLf) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal(IO.Path.Combine(Application.StartupPath, "UMC Help Project.chm") & vbLf, IO.File.ReadAllText(opened))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub BuyNowOpensTheShop()
        Converter.Button1.PerformClick()
        ' Under Mono the WebBrowser loads no page, so only the shop's window is looked for.
        Assert.Single(Application.OpenForms.OfType(Of WindowsApplication1.Browser)())
    End Sub
End Class
