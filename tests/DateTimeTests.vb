''' <summary>The Date &amp; Time tab: Calculate counts the span between the two pickers.</summary>
Public Class DateTimeTests
    Inherits FormsTest

    Private ReadOnly Converter As New WindowsApplication1.Form2()

    Private Sub Calculate(start As Date, finish As Date)
        Converter.Show()
        Converter.ConverterTabs.SelectedTab = Converter.TabPage6
        Converter.DateTimePickerStartDate.Value = start
        Converter.DateTimePickerEndDate.Value = finish
        Converter.Button2.PerformClick()
    End Sub

    <Fact>
    Public Sub CalculateCountsPartDaysWeeksMonthsAndYears()
        ' The pickers show whole seconds; the start's unseen milliseconds are not counted.
        Calculate(#01/01/2026 00:00:00#.AddMilliseconds(999), #01/15/2026 12:00:00#)
        Assert.Equal("14.5", Converter.TxtTotalDays.Text)
        Assert.StartsWith("2.0714285714", Converter.TxtTotalWeeks.Text)
        Assert.StartsWith("0.4763860369", Converter.TxtTotalMonths.Text)
        Assert.StartsWith("0.0396988364", Converter.TxtTotalYears.Text)
    End Sub

    <Fact>
    Public Sub EndBeforeStartGivesNegativeTotals()
        Calculate(#01/15/2026 12:00:00#, #01/01/2026 00:00:00#)
        Assert.Equal("-14.5", Converter.TxtTotalDays.Text)
    End Sub
End Class
