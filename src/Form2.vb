' A Windows Forms window that converts an amount between weight units and measures the span
' between two dates. It also holds value fields for length, volume, speed, temperature and area.
' For weight, the combo records the source unit in ChoiceWeight. A key that does not edit the
' amount box parses the amount, derives all six weight fields from the chosen unit and writes them
' to their boxes. The date button reads both pickers, turns their difference into days, and
' divides that into weeks, months and years. Results live in private fields shared by the
' handlers, so the boxes show whatever the last conversion left there.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to these controls' events; each Txt box shows
    ''' the value for the unit in its name.
    ''' </summary>
    Friend WithEvents Label96 As Label
    Friend WithEvents TxtSquareYardSurvey As TextBox
    Friend WithEvents Label95 As Label
    Friend WithEvents TxtSquareYard As TextBox
    Friend WithEvents Label91 As Label
    Friend WithEvents TxtSquareMillimeter As TextBox
    Friend WithEvents Label90 As Label
    Friend WithEvents TxtSquareMileSurvey As TextBox
    Friend WithEvents Label89 As Label
    Friend WithEvents TxtSquareMileNautical As TextBox
    Friend WithEvents Label88 As Label
    Friend WithEvents TxtSquareMile As TextBox
    Friend WithEvents Label87 As Label
    Friend WithEvents TxtSquareMeter As TextBox
    Friend WithEvents Label86 As Label
    Friend WithEvents TxtSquareMegameter As TextBox
    Friend WithEvents Label85 As Label
    Friend WithEvents TxtSquareKilometer As TextBox
    Friend WithEvents Label93 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label36 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Label106 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents DateTimePickerEndDate As DateTimePicker
    Friend WithEvents DateTimePickerStartDate As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents Label107 As Label
    Friend WithEvents TxtTotalDays As TextBox
    Friend WithEvents LblDays As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents TxtTotalYears As TextBox
    Friend WithEvents TxtTotalMonths As TextBox
    Friend WithEvents TxtTotalWeeks As TextBox
    Friend WithEvents Lab3 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label113 As Label

    ''' <summary>
    ''' The amount last parsed from each category's input box, before it is converted.
    ''' </summary>
    Private UnitNumberWeight As Decimal
    Private UnitNumberLength As Decimal
    Private UnitNumberVolume As Decimal
    Private UnitNumberSpeed As Decimal
    Private UnitNumberTemperature As Decimal
    Private UnitNumberArea As Decimal

    ''' <summary>
    ''' The source unit for each category, matched against combo text such as "Ounces". It starts as
    ''' Nothing, which Visual Basic treats as equal to "", so the first key press sees no choice.
    ''' </summary>
    Private ChoiceWeight As String
    Private ChoiceLength As String
    Private ChoiceVolume As String
    Private ChoiceSpeed As String
    Private ChoiceTemperature As String
    Private ChoiceArea As String

    ''' <summary>
    ''' Weight results from the latest conversion. Only the Select Case branch that matches
    ''' ChoiceWeight updates them.
    ''' </summary>
    Private Ounce As Decimal
    Private Pound As Decimal
    Private Ton As Decimal
    Private Gram As Decimal
    Private Milligram As Decimal
    Private Kilogram As Decimal

    Private Inch As Decimal
    Private Foot As Decimal
    Private Yard As Decimal
    Private Mile As Decimal
    Private Millimeter As Decimal
    Private Centimeter As Decimal
    Private Decimeter As Decimal
    Private Meter As Decimal
    Private Kilometer As Decimal

    Private Barrell As Decimal
    Private Cup As Decimal
    Private Drum As Decimal
    Private Fifth As Decimal
    Private Gallon As Decimal
    Private Kiloliter As Decimal
    Private Liter As Decimal
    Private Megaliter As Decimal
    Private Microliter As Decimal
    Private Milliliter As Decimal
    Private FluidOunce As Decimal
    Private Pint As Decimal
    Private Quart As Decimal
    Private Shot As Decimal
    Private Tablespoon As Decimal
    Private Teaspoon As Decimal

    Private CMSec As Decimal
    Private FeetSec As Decimal
    Private InchSec As Decimal
    Private KMHr As Decimal
    Private KMSec As Decimal
    Private Knots As Decimal
    Private Mach As Decimal
    Private MetersSec As Decimal
    Private MPH As Decimal
    Private MilesSec As Decimal
    Private MMSec As Decimal
    Private SpeedLight As Decimal

    Private Celsius As Decimal
    Private Fahrenheit As Decimal
    Private Rankine As Decimal
    Private Reaumur As Decimal
    Private Kelvin As Decimal

    Private Acre As Decimal
    Private AcreSurvey As Decimal
    Private SquareCentimeter As Decimal
    Private SquareCityBlockEast As Decimal
    Private SquareCityBlockMidwest As Decimal
    Private SquareCityBlockSouth As Decimal
    Private SquareCubit As Decimal
    Private SquareDecimeter As Decimal
    Private SquareDekameter As Decimal
    Private SquareFoot As Decimal
    Private SquareFootSurvey As Decimal
    Private SquareFurlong As Decimal
    Private SquareHectometer As Decimal
    Private SquareInch As Decimal
    Private SquareInchSurvey As Decimal
    Private SquareKilometer As Decimal
    Private SquareMegameter As Decimal
    Private SquareMeter As Decimal
    Private SquareMile As Decimal
    Private SquareMileNautical As Decimal
    Private SquareMileSurvey As Decimal
    Private SquareMillimeter As Decimal
    Private SquareYard As Decimal
    ''' <summary>
    ''' Unlike its neighbours this is Double, so arithmetic on it runs in binary floating point
    ''' rather than Decimal.
    ''' </summary>
    Private SquareYardSurvey As Double


    ''' <summary>
    ''' Date span results set by Button2_Click; TotalMonths and TotalYears share one declaration and
    ''' are both Decimal.
    ''' </summary>
    Private TotalDays As Decimal
    Private TotalWeeks As Decimal
    Private TotalMonths, TotalYears As Decimal

    Private Days As Decimal
    Private Weeks As Decimal
    Private Months As Decimal
    Private Years As Decimal

    Private Counter As Decimal

    Private Sub TxtUnitNumberWeight_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUnitNumberWeight.KeyPress
        ' As on the other tabs, the first key press with no unit chosen sets the combo to Ounces.
        If ChoiceWeight = "" Then
            CmbChoiceWeight.Text = "Ounces"
            ChoiceWeight = "Ounces"
        End If
        ' Digits, Backspace and the point edit the box; any other key, such as Enter, converts.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            ' Leaving Handled False lets the TextBox insert the character, so nothing converts
            ' while the user types. The point is accepted repeatedly, which is why the TryParse
            ' check below exists.
            e.Handled = False
        Else
            ' Handled True keeps letters, Enter and other keys out of the box; they only trigger
            ' the conversion.
            e.Handled = True
            ' A blank box becomes 1, so pressing Enter alone shows one unit's worth of each other
            ' unit; for Ounces that is 28.349523125 grams.
            If String.IsNullOrWhiteSpace(TxtUnitNumberWeight.Text) Then
                TxtUnitNumberWeight.Text = "1"
            End If
            ' Text that is no number, such as "." or "1..2", converts nothing.
            If Not Decimal.TryParse(TxtUnitNumberWeight.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, Nothing) Then Exit Sub
            ' The combo text is reread here so a unit typed into the combo also counts. Text that
            ' matches no case leaves every weight field unchanged, and the old results are written
            ' back out.
            ChoiceWeight = CmbChoiceWeight.Text
            ' 1 ounce = 28.349523125 g, 1 pound = 16 ounces = 453.59237 g and 1 (short) ton =
            ' 2000 pounds = 907184.74 g.
            Select Case ChoiceWeight
                Case "Grams"
                    ' InvariantCulture makes "." the decimal point on any system, matching the key
                    ' filter. This overload uses the same Number style as the TryParse above, so
                    ' the parse cannot fail here.
                    UnitNumberWeight = Decimal.Parse(TxtUnitNumberWeight.Text, Globalization.CultureInfo.InvariantCulture)
                    Gram = UnitNumberWeight
                    Kilogram = Gram / 1000
                    Milligram = Gram * 1000
                    ' The non-integer literals are Double, so each such division runs in Double
                    ' and the result is converted back to Decimal, about 15 significant digits.
                    ' Example: 100 grams gives 100 / 28.349523125 ≈ 3.5274 ounces and 100 /
                    ' 453.59237 ≈ 0.2205 pounds.
                    Ounce = Gram / 28.349523125
                    Pound = Gram / 453.59237
                    Ton = Gram / 907184.74
                Case "Kilograms"
                    UnitNumberWeight = Decimal.Parse(TxtUnitNumberWeight.Text, Globalization.CultureInfo.InvariantCulture)
                    Kilogram = UnitNumberWeight
                    Gram = Kilogram * 1000
                    ' An integer factor keeps the arithmetic in Decimal, so 2.5 kg gives exactly
                    ' 2,500,000 mg.
                    Milligram = Kilogram * 1000000
                    Ounce = Kilogram / 0.028349523125
                    Pound = Kilogram / 0.45359237
                    Ton = Kilogram / 907.18474
                Case "Milligrams"
                    UnitNumberWeight = Decimal.Parse(TxtUnitNumberWeight.Text, Globalization.CultureInfo.InvariantCulture)
                    Milligram = UnitNumberWeight
                    Gram = Milligram / 1000
                    Kilogram = Milligram / 1000000
                    Ounce = Milligram / 28349.523125
                    Pound = Milligram / 453592.37
                    ' One short ton is 907,184,740 mg, so 1,000,000 mg gives about 0.0011 tons.
                    Ton = Milligram / 907184740
                Case "Ounces"
                    UnitNumberWeight = Decimal.Parse(TxtUnitNumberWeight.Text, Globalization.CultureInfo.InvariantCulture)
                    Ounce = UnitNumberWeight
                    Gram = Ounce * 28.349523125
                    Kilogram = Ounce * 0.028349523125
                    Milligram = Ounce * 28349.523125
                    ' The divisors 16 and 32000 are Integer, so the result stays Decimal and
                    ' exact: 8 ounces gives 0.5 pounds and 0.00025 tons.
                    Pound = Ounce / 16
                    Ton = Ounce / 32000
                Case "Pounds"
                    UnitNumberWeight = Decimal.Parse(TxtUnitNumberWeight.Text, Globalization.CultureInfo.InvariantCulture)
                    Pound = UnitNumberWeight
                    Gram = Pound * 453.59237
                    Kilogram = Pound * 0.45359237
                    Milligram = Pound * 453592.37
                    Ounce = Pound * 16
                    ' 2000 pounds make one ton, so 500 pounds gives 0.25 tons and 8000 ounces.
                    Ton = Pound / 2000
                Case "Tons"
                    UnitNumberWeight = Decimal.Parse(TxtUnitNumberWeight.Text, Globalization.CultureInfo.InvariantCulture)
                    Ton = UnitNumberWeight
                    Gram = Ton * 907184.74
                    Kilogram = Ton * 907.18474
                    Milligram = Ton * 907184740
                    Ounce = Ton * 32000
                    ' Tons to pounds and ounces use integer factors; 0.5 tons gives 1000 pounds
                    ' and 16000 ounces.
                    Pound = Ton * 2000
            End Select
            ' The format adds group separators and shows as many fractional digits as the value
            ' needs, up to the pattern's length, with no trailing zeros. For example 1234.5 shows
            ' as "1,234.5". The separators and point follow the current culture, not the invariant
            ' one used for input.
            TxtGrams.Text = Gram.ToString("#,##0.##############################")
            TxtKilograms.Text = Kilogram.ToString("#,##0.##############################")
            TxtMilligrams.Text = Milligram.ToString("#,##0.##############################")
            TxtOunces.Text = Ounce.ToString("#,##0.##############################")
            TxtPound.Text = Pound.ToString("#,##0.##############################")
            TxtTon.Text = Ton.ToString("#,##0.##############################")
        End If
    End Sub

    ''' <summary>
    ''' As on the Volume tab, picking a unit only records the choice; the next key that is not a
    ''' digit, Backspace or the point converts.
    ''' </summary>
    Private Sub CmbChoiceWeight_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbChoiceWeight.SelectedIndexChanged
        ChoiceWeight = CmbChoiceWeight.Text
    End Sub

    Private Sub CmbChoiceLength_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbChoiceLength.SelectedIndexChanged
        ' Like the weight combo, this only records the Length choice and converts nothing.
        ChoiceLength = CmbChoiceLength.Text
    End Sub

    ''' <summary>
    ''' Counts the span between the two pickers' values, part days included, in the whole
    ''' seconds that the pickers show. A month is the average 30.4375 days (365.25 / 12) and a
    ''' year 365.25 days.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Integer division (\) drops each picker's fraction of a second before subtracting. The
        ' Long difference divided by 86400 seconds per day gives fractional days as a Double,
        ' which is stored as Decimal. Example: a 36-hour span is 129600 / 86400 = 1.5 days. An end
        ' before the start gives negative totals.
        TotalDays = (DateTimePickerEndDate.Value.Ticks \ TimeSpan.TicksPerSecond - DateTimePickerStartDate.Value.Ticks \ TimeSpan.TicksPerSecond) / 86400
        TotalWeeks = TotalDays / 7
        ' Example: 365.25 days gives exactly 12 months and 1 year, while 30 days gives about
        ' 0.9856 months.
        TotalMonths = TotalDays / 30.4375
        TotalYears = TotalDays / 365.25
        ' The same format as the weight boxes, so 1.5 days shows as "1.5" and 10957 days as
        ' "10,957".
        TxtTotalDays.Text = TotalDays.ToString("#,##0.##############################")
        TxtTotalWeeks.Text = TotalWeeks.ToString("#,##0.##############################")
        TxtTotalMonths.Text = TotalMonths.ToString("#,##0.##############################")
        TxtTotalYears.Text = TotalYears.ToString("#,##0.##############################")
    End Sub

End Class
