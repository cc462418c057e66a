' Converts a typed speed or temperature into every other unit of its kind once the user presses a
' key that cannot be part of a number. Each text box's KeyPress handler lets digits, backspace and
' the point through (and, for temperature, the minus sign). Any other key starts a conversion. The
' handler reads the chosen unit from its combo box and stores the typed value in that unit's
' form-level field. It then derives the remaining fields by fixed factors or offsets and writes
' them all back to their text boxes. The Choice fields are shared with the combo box handlers, and
' an empty one falls back to a default unit.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub TxtUnitNumberSpeed_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUnitNumberSpeed.KeyPress
        ' Before any unit has been chosen, miles per hour is put into both the combo box and the
        ' field, so a conversion has a unit even when the user types first.
        If ChoiceSpeed = "" Then
            CmbChoiceSpeed.Text = "Miles Per Hour"
            ChoiceSpeed = "Miles Per Hour"
        End If

        ' Characters above "/" and below ":" are the digits 0 to 9; with backspace and the point
        ' they are left for the text box to insert. Any other key, such as Enter or a letter, is
        ' swallowed and starts the conversion instead.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            ' An empty or blank box converts as 1, so pressing the trigger key on an empty box
            ' shows one of the chosen unit in every other unit.
            If String.IsNullOrWhiteSpace(TxtUnitNumberSpeed.Text) Then
                TxtUnitNumberSpeed.Text = "1"
            End If
            ' Text that is no number, such as "." or "1..2", converts nothing.
            If Not Decimal.TryParse(TxtUnitNumberSpeed.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, Nothing) Then Exit Sub
            ' The unit is taken from the combo box text at the moment of conversion, not only from
            ' the choice stored earlier.
            ChoiceSpeed = CmbChoiceSpeed.Text

            ' Each case names one unit: it stores the input in that unit's field unchanged and
            ' multiplies it by one factor for each other unit. A combo text that matches no case
            ' changes no field, so the boxes below are refilled with the previous results.
            Select Case ChoiceSpeed

                ' For 100 cm/s, 100 × 0.01 gives 1 m/s, 100 × 0.036 gives 3.6 km/h and 100 × 10
                ' gives 1000 mm/s.
                Case "Centimeters/Second"
                    ' The text is read as a Decimal with "." as its point, whatever the culture;
                    ' text that is no number has already ended the conversion above.
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    CMSec = UnitNumberSpeed
                    FeetSec = UnitNumberSpeed * 0.03280839895
                    InchSec = UnitNumberSpeed * 0.3937007874
                    KMHr = UnitNumberSpeed * 0.036
                    KMSec = UnitNumberSpeed * 0.00001
                    Knots = UnitNumberSpeed * 0.019438444925
                    Mach = UnitNumberSpeed * 0.00002938669958
                    MetersSec = UnitNumberSpeed * 0.01
                    MPH = UnitNumberSpeed * 0.022369362921
                    MilesSec = UnitNumberSpeed * 0.0000062137119224
                    MMSec = UnitNumberSpeed * 10
                    SpeedLight = UnitNumberSpeed * 0.00000000003335640952

                ' The factors follow from 1 ft = 0.3048 m: 10 ft/s gives 120 in/s, 304.8 cm/s and
                ' 3.048 m/s.
                Case "Feet/Second"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    FeetSec = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 30.48
                    InchSec = UnitNumberSpeed * 12
                    KMHr = UnitNumberSpeed * 1.09728
                    KMSec = UnitNumberSpeed * 0.0003048
                    Knots = UnitNumberSpeed * 0.5924838013
                    Mach = UnitNumberSpeed * 0.00089570660319
                    MetersSec = UnitNumberSpeed * 0.3048
                    MPH = UnitNumberSpeed * 0.68181818182
                    MilesSec = UnitNumberSpeed * 0.00018939393939
                    MMSec = UnitNumberSpeed * 304.8
                    SpeedLight = UnitNumberSpeed * 0.0000000010167033622

                Case "Inches/Second"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    InchSec = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 2.54
                    FeetSec = UnitNumberSpeed * 0.083333333333
                    KMHr = UnitNumberSpeed * 0.091439999999
                    KMSec = UnitNumberSpeed * 0.0000254
                    Knots = UnitNumberSpeed * 0.049373650108
                    Mach = UnitNumberSpeed * 0.000074642216933
                    MetersSec = UnitNumberSpeed * 0.0254
                    MPH = UnitNumberSpeed * 0.056818181818
                    MilesSec = UnitNumberSpeed * 0.000015782828283
                    MMSec = UnitNumberSpeed * 25.4
                    SpeedLight = UnitNumberSpeed * 0.00000000008472528018

                ' The factors come from 1 km/h = 1000/3600 m/s, so 36 × 0.27777777778 gives about
                ' 10 m/s and 36 × 27.777777778 about 1000 cm/s.
                Case "Kilometer/Hour"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    KMHr = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 27.777777778
                    FeetSec = UnitNumberSpeed * 0.91134441529
                    InchSec = UnitNumberSpeed * 10.936132983
                    KMSec = UnitNumberSpeed * 0.00027777777778
                    Knots = UnitNumberSpeed * 0.53995680346
                    Mach = UnitNumberSpeed * 0.00081629721056
                    MetersSec = UnitNumberSpeed * 0.27777777778
                    MPH = UnitNumberSpeed * 0.62137119224
                    MilesSec = UnitNumberSpeed * 0.00017260310896
                    MMSec = UnitNumberSpeed * 277.77777778
                    SpeedLight = UnitNumberSpeed * 0.00000000092656693111

                Case "Kilometers/Second"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    KMSec = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 100000
                    FeetSec = UnitNumberSpeed * 3280.839895
                    InchSec = UnitNumberSpeed * 39370.07874
                    KMHr = UnitNumberSpeed * 3600
                    Knots = UnitNumberSpeed * 1943.8444925
                    Mach = UnitNumberSpeed * 2.938669958
                    MetersSec = UnitNumberSpeed * 1000
                    MPH = UnitNumberSpeed * 2236.9362921
                    MilesSec = UnitNumberSpeed * 0.62137119224
                    MMSec = UnitNumberSpeed * 1000000
                    SpeedLight = UnitNumberSpeed * 0.000003335640952

                Case "Knots"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    Knots = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 51.444444444
                    FeetSec = UnitNumberSpeed * 1.6878098571
                    InchSec = UnitNumberSpeed * 20.253718285
                    KMHr = UnitNumberSpeed * 1.852
                    KMSec = UnitNumberSpeed * 0.00051444444444
                    Mach = UnitNumberSpeed * 0.0015117824339
                    MetersSec = UnitNumberSpeed * 0.51444444444
                    MPH = UnitNumberSpeed * 1.150779448
                    MilesSec = UnitNumberSpeed * 0.00031966095778
                    MMSec = UnitNumberSpeed * 514.44444444
                    SpeedLight = UnitNumberSpeed * 0.0000000017160019564

                Case "Mach", "Speed of Sound (Air)"
                    ' Mach 1 is the speed of sound in air, 340.29 m/s, so both choices convert alike.
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    Mach = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 34029
                    FeetSec = UnitNumberSpeed * 1116.4370079
                    InchSec = UnitNumberSpeed * 13397.244094
                    KMHr = UnitNumberSpeed * 1225.044
                    KMSec = UnitNumberSpeed * 0.34029
                    Knots = UnitNumberSpeed * 661.47084234
                    MetersSec = UnitNumberSpeed * 340.29
                    MPH = UnitNumberSpeed * 761.20705082
                    MilesSec = UnitNumberSpeed * 0.21144640301
                    MMSec = UnitNumberSpeed * 340290
                    SpeedLight = UnitNumberSpeed * 0.0000011350852595

                ' Metric units here differ by powers of ten: 1 m/s is 100 cm/s, 1000 mm/s and
                ' 0.001 km/s, and 1 × 3.6 gives 3.6 km/h.
                Case "Meters/Second"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    MetersSec = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 100
                    FeetSec = UnitNumberSpeed * 3.280839895
                    InchSec = UnitNumberSpeed * 39.37007874
                    KMHr = UnitNumberSpeed * 3.6
                    KMSec = UnitNumberSpeed * 0.001
                    Knots = UnitNumberSpeed * 1.9438444925
                    Mach = UnitNumberSpeed * 0.002938669958
                    MPH = UnitNumberSpeed * 2.2369362921
                    MilesSec = UnitNumberSpeed * 0.00062137119224
                    MMSec = UnitNumberSpeed * 1000
                    SpeedLight = UnitNumberSpeed * 0.000000003335640952

                ' For 60 mph, 60 × 1.609344 gives 96.56064 km/h, 60 × 0.44704 gives 26.8224 m/s
                ' and 60 × 17.6 gives 1056 in/s.
                Case "Miles Per Hour"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    MPH = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 44.704
                    FeetSec = UnitNumberSpeed * 1.4666666667
                    InchSec = UnitNumberSpeed * 17.6
                    KMHr = UnitNumberSpeed * 1.609344
                    KMSec = UnitNumberSpeed * 0.00044704
                    Knots = UnitNumberSpeed * 0.86897624191
                    Mach = UnitNumberSpeed * 0.001313703018
                    MetersSec = UnitNumberSpeed * 0.44704
                    MilesSec = UnitNumberSpeed * 0.00027777777778
                    MMSec = UnitNumberSpeed * 447.04
                    SpeedLight = UnitNumberSpeed * 0.0000000014911649312

                ' One mile is 5280 ft or 1609.344 m, and an hour is 3600 s; these give the exact
                ' factors in this case.
                Case "Miles/Second"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    MilesSec = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 160934.4
                    FeetSec = UnitNumberSpeed * 5280
                    InchSec = UnitNumberSpeed * 63360
                    KMHr = UnitNumberSpeed * 5793.6384
                    KMSec = UnitNumberSpeed * 1.609344
                    Knots = UnitNumberSpeed * 3128.3144709
                    Mach = UnitNumberSpeed * 4.7293308649
                    MetersSec = UnitNumberSpeed * 1609.344
                    MPH = UnitNumberSpeed * 3600
                    MMSec = UnitNumberSpeed * 1609344
                    SpeedLight = UnitNumberSpeed * 0.0000053681937522

                Case "Millimeters/Second"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    MMSec = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 0.1
                    FeetSec = UnitNumberSpeed * 0.003280839895
                    InchSec = UnitNumberSpeed * 0.03937007874
                    KMHr = UnitNumberSpeed * 0.0036
                    KMSec = UnitNumberSpeed * 0.000001
                    Knots = UnitNumberSpeed * 0.0019438444925
                    Mach = UnitNumberSpeed * 0.000002938669958
                    MetersSec = UnitNumberSpeed * 0.001
                    MPH = UnitNumberSpeed * 0.0022369362921
                    MilesSec = UnitNumberSpeed * 0.00000062137119224
                    SpeedLight = UnitNumberSpeed * 0.000000000003335640952

                ' The factors are multiples of 299,792,458 m/s, so 0.001 of light speed gives
                ' 299,792.458 m/s and 299.792458 km/s.
                Case "Speed of Light (Vacuum)"
                    UnitNumberSpeed = Decimal.Parse(TxtUnitNumberSpeed.Text, Globalization.CultureInfo.InvariantCulture)
                    SpeedLight = UnitNumberSpeed
                    CMSec = UnitNumberSpeed * 29979245800
                    FeetSec = UnitNumberSpeed * 983571056.43
                    InchSec = UnitNumberSpeed * 11802852677
                    KMHr = UnitNumberSpeed * 1079252848.8
                    KMSec = UnitNumberSpeed * 299792.458
                    Knots = UnitNumberSpeed * 582749918.36
                    Mach = UnitNumberSpeed * 880991.08995
                    MetersSec = UnitNumberSpeed * 299792458
                    MPH = UnitNumberSpeed * 670616629.38
                    MilesSec = UnitNumberSpeed * 186282.39705
                    MMSec = UnitNumberSpeed * 299792458000
            End Select

            ' The custom format groups thousands and shows up to 30 decimals with trailing zeros
            ' dropped. It uses the current culture's separators, although input is read with the
            ' invariant point. In an English culture, 1056 shows as "1,056" and 26.8224 keeps all
            ' four decimals.
            TxtCMSec.Text = CMSec.ToString("#,##0.##############################")
            TxtFeetSec.Text = FeetSec.ToString("#,##0.##############################")
            TxtInchSec.Text = InchSec.ToString("#,##0.##############################")
            TxtKmHr.Text = KMHr.ToString("#,##0.##############################")
            TxtKmSec.Text = KMSec.ToString("#,##0.##############################")
            TxtKnots.Text = Knots.ToString("#,##0.##############################")
            TxtMach.Text = Mach.ToString("#,##0.##############################")
            TxtMetersSec.Text = MetersSec.ToString("#,##0.##############################")
            TxtMPH.Text = MPH.ToString("#,##0.##############################")
            TxtMilesSec.Text = MilesSec.ToString("#,##0.##############################")
            TxtMMSec.Text = MMSec.ToString("#,##0.##############################")
            TxtSpeedLight.Text = SpeedLight.ToString("#,##0.##############################")
        End If

    End Sub



    ''' <summary>
    ''' Keeps ChoiceTemperature in step with the selected unit. The key handler tests it for empty
    ''' before it reads the combo box text itself.
    ''' </summary>
    Private Sub CmbChoiceTemperature_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbChoiceTemperature.SelectedIndexChanged
        ChoiceTemperature = CmbChoiceTemperature.Text
    End Sub


    Private Sub TxtUnitNumberTemperature_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUnitNumberTemperature.KeyPress
        ' Celsius is the default unit when none has been chosen yet.
        If ChoiceTemperature = "" Then
            CmbChoiceTemperature.Text = "Celsius"
            ChoiceTemperature = "Celsius"
        End If

        ' Uses the same key rule as for speed, with the minus sign also let through so that
        ' temperatures below zero can be typed.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Or e.KeyChar = "-"c Then
            e.Handled = False
        Else
            e.Handled = True
            ' Blank input converts as one degree of the chosen unit.
            If String.IsNullOrWhiteSpace(TxtUnitNumberTemperature.Text) Then
                TxtUnitNumberTemperature.Text = "1"
            End If
            ' Text that is no number, such as "." or "1..2", converts nothing.
            If Not Decimal.TryParse(TxtUnitNumberTemperature.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, Nothing) Then Exit Sub

            ' NumberStyles.Number also accepts a trailing sign, so "5-" passes the check above and
            ' converts as -5.
            ChoiceTemperature = CmbChoiceTemperature.Text

            Select Case ChoiceTemperature
                ' For 100 °C, F = 100 × 1.8 + 32 = 212, Rankine = 212 + 459.67 = 671.67, Reaumur =
                ' 100 × 0.8 = 80 and kelvin = 373.15.
                Case "Celsius"
                    UnitNumberTemperature = Decimal.Parse(TxtUnitNumberTemperature.Text, Globalization.CultureInfo.InvariantCulture)
                    Celsius = UnitNumberTemperature
                    Fahrenheit = UnitNumberTemperature * 1.8 + 32
                    Rankine = UnitNumberTemperature * 1.8 + 32 + 459.67
                    Reaumur = UnitNumberTemperature * 0.8
                    Kelvin = UnitNumberTemperature + 273.15

                ' Celsius and Reaumur first remove the 32 offset: 212 °F gives 180 / 1.8 = 100 °C,
                ' 180 / 2.25 = 80 Reaumur, 671.67 Rankine and 373.15 K.
                Case "Fahrenheit"
                    UnitNumberTemperature = Decimal.Parse(TxtUnitNumberTemperature.Text, Globalization.CultureInfo.InvariantCulture)
                    Fahrenheit = UnitNumberTemperature
                    Celsius = (UnitNumberTemperature - 32) / 1.8
                    Rankine = UnitNumberTemperature + 459.67
                    Reaumur = (UnitNumberTemperature - 32) / 2.25
                    Kelvin = (UnitNumberTemperature - 32) / 1.8 + 273.15

                ' Rankine is Fahrenheit shifted by 459.67, and kelvin is Rankine divided by 1.8
                ' with the same zero. So 671.67 Rankine gives 212 °F, 100 °C, 80 Reaumur and
                ' 373.15 K.
                Case "Rankine"
                    UnitNumberTemperature = Decimal.Parse(TxtUnitNumberTemperature.Text, Globalization.CultureInfo.InvariantCulture)
                    Rankine = UnitNumberTemperature
                    Fahrenheit = UnitNumberTemperature - 459.67
                    Celsius = (UnitNumberTemperature - 32 - 459.67) / 1.8
                    Reaumur = (UnitNumberTemperature - 32 - 459.67) / 2.25
                    Kelvin = UnitNumberTemperature / 1.8

                ' One Reaumur degree is 1.25 Celsius degrees with the same zero. So 80 Reaumur
                ' gives 100 °C, 80 × 2.25 + 32 = 212 °F and 373.15 K.
                Case "Reaumur"
                    UnitNumberTemperature = Decimal.Parse(TxtUnitNumberTemperature.Text, Globalization.CultureInfo.InvariantCulture)
                    Reaumur = UnitNumberTemperature
                    Celsius = UnitNumberTemperature * 1.25
                    Fahrenheit = UnitNumberTemperature * 2.25 + 32
                    Rankine = UnitNumberTemperature * 2.25 + 32 + 459.67
                    Kelvin = UnitNumberTemperature * 1.25 + 273.15

                ' From 0 K, Celsius is -273.15, Fahrenheit -459.67, Rankine 0 and Reaumur -273.15
                ' × 0.8 = -218.52.
                Case "kelvin"
                    UnitNumberTemperature = Decimal.Parse(TxtUnitNumberTemperature.Text, Globalization.CultureInfo.InvariantCulture)
                    Kelvin = UnitNumberTemperature
                    Celsius = UnitNumberTemperature - 273.15
                    Fahrenheit = UnitNumberTemperature * 1.8 - 459.67
                    Rankine = UnitNumberTemperature * 1.8
                    Reaumur = (UnitNumberTemperature - 273.15) * 0.8

            End Select

            ' Results use the same format as the speed boxes, and negative values show with a
            ' leading minus.
            TxtCelsius.Text = Celsius.ToString("#,##0.##############################")
            TxtFahrenheit.Text = Fahrenheit.ToString("#,##0.##############################")
            TxtRankine.Text = Rankine.ToString("#,##0.##############################")
            TxtReaumur.Text = Reaumur.ToString("#,##0.##############################")
            TxtKelvin.Text = Kelvin.ToString("#,##0.##############################")
        End If

    End Sub


    ''' <summary>
    ''' Stores the area combo box text in ChoiceArea whenever the selection changes; no conversion
    ''' runs here.
    ''' </summary>
    Private Sub CmbChoiceArea_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbChoiceArea.SelectedIndexChanged

        ChoiceArea = CmbChoiceArea.Text

    End Sub
End Class
