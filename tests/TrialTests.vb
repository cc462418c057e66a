<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The start: Warning's trial check, the trial notice it opens, and the converter behind it.
''' Settings are set in memory only.
''' </summary>
Public Class TrialTests
    Inherits FormsTest

    Private ReadOnly Settings As WindowsApplication1.My.MySettings = WindowsApplication1.My.MySettings.Default

    Private Function StartWarning() As WindowsApplication1.Warning
        Dim check As New WindowsApplication1.Warning()
        check.Show()
        Return check
    End Function

    Private Function Notice() As WindowsApplication1.TrialNotice
        Return Application.OpenForms.OfType(Of WindowsApplication1.TrialNotice)().SingleOrDefault()
    End Function

    <Fact>
    Public Sub FirstUseStartsSevenDaysAndOkOpensTheConverter()
        Settings.FirstUse = True
        Dim check = StartWarning()

        Assert.True(check.IsDisposed)
        Assert.Equal("You have ", Notice().Label2.Text)
        Assert.Equal("7", Notice().LblNumberOfDays.Text)
        Assert.Equal(Today.AddDays(7), Settings.ExpDate)
        Assert.False(Settings.FirstUse)

        Notice().OK_Button.PerformClick()
        Assert.Null(Notice())
        Dim converter = Application.OpenForms.OfType(Of WindowsApplication1.Form2)().Single()
        Assert.Equal(7, converter.ConverterTabs.TabPages.Count)
    End Sub

    <Fact>
    Public Sub LaterStartInTrialShowsTheExpiryDateAndCancelClosesAll()
        Settings.FirstUse = False
        Settings.ExpDate = Today.AddDays(3)
        Dim check = StartWarning()

        Assert.True(check.IsDisposed)
        Assert.Equal("This trial will expire " & Today.AddDays(3), Notice().Label2.Text)
        Assert.Equal("", Notice().LblNumberOfDays.Text)

        Notice().Cancel_Button.PerformClick()
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub ExpiredTrialKeepsTheWarningAndOpensNothingElse()
        Settings.FirstUse = False
        Settings.ExpDate = Today.AddDays(-1)
        Dim check = StartWarning()

        Assert.True(check.Visible)
        Assert.Equal("Your 7-day trial has expired.", check.LblExpired.Text)
        Assert.Equal({check}, Application.OpenForms.Cast(Of Form)().ToArray())
    End Sub
End Class
