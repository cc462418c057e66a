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
    Public Sub HelpHelpStartsTheHelpViewer()
        ' The README's test command, like its start command, puts stubs/ (hh.exe) on PATH.
        Assert.Null(Record.Exception(Sub() Converter.HelpToolStripMenuItem1.PerformClick()))
    End Sub

    <Fact>
    Public Sub BuyNowOpensTheShop()
        Converter.Button1.PerformClick()
        ' Under Mono the WebBrowser loads no page, so only the shop's window is looked for.
        Assert.Single(Application.OpenForms.OfType(Of WindowsApplication1.Browser)())
    End Sub
End Class
