Imports System.Reflection

''' <summary>
''' The six converter tabs, used as a person does: pick a unit, type into the tab's box, press
''' Enter. Keys go through the box's own KeyPress event; a key the handler leaves unhandled goes
''' into the box, as the text box itself would put it there.
''' </summary>
Public Class ConverterTests
    Implements IDisposable

    Private ReadOnly Converter As New WindowsApplication1.Form2()

    Private Shared Sub Press(box As TextBox, keys As String)
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each key In keys
            Dim e As New KeyPressEventArgs(key)
            onKeyPress.Invoke(box, {e})
            If e.Handled Then Continue For
            If key = ControlChars.Back Then
                box.Text = box.Text.Substring(0, box.Text.Length - 1)
            Else
                box.Text &= key
            End If
        Next
    End Sub

    Private Shared Sub Convert(combo As ComboBox, unit As String, box As TextBox, amount As String)
        combo.SelectedItem = unit
        box.Text = ""
        Press(box, amount & ControlChars.Cr)
    End Sub

    ''' <summary>The number a result box shows, without its group commas.</summary>
    Private Shared Function Shown(box As TextBox) As String
        Return box.Text.Replace(",", "")
    End Function

    ''' <summary>Each tab's combo box, input box, one result box and the unit its first key picks.</summary>
    Private Function Tabs() As IEnumerable(Of Tuple(Of ComboBox, TextBox, TextBox, String))
        With Converter
            Return {Tuple.Create(.CmbChoiceWeight, .TxtUnitNumberWeight, .TxtGrams, "Ounces"),
                    Tuple.Create(.CmbChoiceLength, .TxtUnitNumberLength, .TxtInch, "Inch"),
                    Tuple.Create(.CmbChoiceVolume, .TxtUnitNumberVolume, .TxtLiter, "Ounce"),
                    Tuple.Create(.CmbChoiceSpeed, .TxtUnitNumberSpeed, .TxtKmHr, "Miles Per Hour"),
                    Tuple.Create(.CmbChoiceTemperature, .TxtUnitNumberTemperature, .TxtKelvin, "Celsius"),
                    Tuple.Create(.CmbChoiceArea, .TxtUnitNumberArea, .TxtSquareFoot, "Acre")}
        End With
    End Function

    <Fact>
    Public Sub WeightPoundsToOuncesAndGrams()
        Convert(Converter.CmbChoiceWeight, "Pounds", Converter.TxtUnitNumberWeight, "2")
        Assert.Equal("32", Shown(Converter.TxtOunces))
        Assert.Equal("907.18474", Shown(Converter.TxtGrams))
    End Sub

    <Fact>
    Public Sub LengthKeepsTheUnitChosenBeforeTyping()
        Convert(Converter.CmbChoiceLength, "Foot", Converter.TxtUnitNumberLength, "3")
        Assert.Equal("36", Shown(Converter.TxtInch))
    End Sub

    <Fact>
    Public Sub VolumeGallonToFluidOuncesAndLiters()
        Convert(Converter.CmbChoiceVolume, "Gallon", Converter.TxtUnitNumberVolume, "1")
        Assert.Equal("128", Shown(Converter.TxtFluidOunce))
        Assert.Equal("3.785411784", Shown(Converter.TxtLiter))
    End Sub

    <Fact>
    Public Sub SpeedKnotsAndSpeedOfSound()
        Convert(Converter.CmbChoiceSpeed, "Knots", Converter.TxtUnitNumberSpeed, "1")
        Assert.Equal("1.852", Shown(Converter.TxtKmHr))
        Convert(Converter.CmbChoiceSpeed, "Speed of Sound (Air)", Converter.TxtUnitNumberSpeed, "1")
        Assert.Equal("340.29", Shown(Converter.TxtMetersSec))
    End Sub

    <Fact>
    Public Sub TemperatureCelsiusIncludingBelowZero()
        Convert(Converter.CmbChoiceTemperature, "Celsius", Converter.TxtUnitNumberTemperature, "100")
        Assert.Equal("212", Shown(Converter.TxtFahrenheit))
        Assert.Equal("373.15", Shown(Converter.TxtKelvin))
        Convert(Converter.CmbChoiceTemperature, "Celsius", Converter.TxtUnitNumberTemperature, "-40")
        Assert.Equal("-40", Shown(Converter.TxtFahrenheit))
    End Sub

    <Fact>
    Public Sub AreaAcreToSquareFeet()
        Convert(Converter.CmbChoiceArea, "Acre", Converter.TxtUnitNumberArea, "1")
        Assert.Equal("43560", Shown(Converter.TxtSquareFoot))
    End Sub

    <Fact>
    Public Sub PointIsTheDecimalPointInEveryCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Convert(Converter.CmbChoiceLength, "Foot", Converter.TxtUnitNumberLength, "1.5")
            Assert.Equal("18", Converter.TxtInch.Text)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub TextThatIsNoNumberConvertsNothing()
        For Each page In Tabs()
            For Each typed In {".", "1..2"}
                page.Item2.Text = ""
                Press(page.Item2, typed & ControlChars.Cr)
                Assert.Equal("", page.Item3.Text)
            Next
        Next
        For Each box In {Converter.TxtUnitNumberTemperature, Converter.TxtUnitNumberArea}
            box.Text = ""
            Press(box, "-" & ControlChars.Cr)
        Next
        Assert.Equal("", Converter.TxtKelvin.Text & Converter.TxtSquareFoot.Text)
    End Sub

    <Fact>
    Public Sub DigitsBackspaceAndPointOnlyEditTheBox()
        For Each page In Tabs()
            Press(page.Item2, "12" & ControlChars.Back & ".5")
            Assert.Equal("1.5", page.Item2.Text.Trim())
            Assert.Equal("", page.Item3.Text)
        Next
    End Sub

    <Fact>
    Public Sub BlankBoxConvertsOne()
        For Each page In Tabs()
            page.Item1.SelectedIndex = 0
            page.Item2.Text = " "
            Press(page.Item2, ControlChars.Cr)
            Assert.Equal("1", page.Item2.Text)
            Assert.NotEqual("", page.Item3.Text)
        Next
    End Sub

    <Fact>
    Public Sub FirstKeyWithNoUnitPicksTheTabsDefault()
        For Each page In Tabs()
            Press(page.Item2, "5")
            Assert.Equal(page.Item4, page.Item1.Text)
        Next
    End Sub

    <Fact>
    Public Sub MinusIsRefusedOnLengthAndSpeedAndTakenOnTemperatureAndArea()
        With Converter
            For Each box In {.TxtUnitNumberLength, .TxtUnitNumberSpeed}
                box.Text = "5"
                Press(box, "-")
                Assert.Equal("5", box.Text)
            Next
            For Each box In {.TxtUnitNumberTemperature, .TxtUnitNumberArea}
                box.Text = ""
                Press(box, "-")
                Assert.Equal("-", box.Text)
            Next
        End With
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Converter.Dispose()
    End Sub
End Class
