Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Filters key presses in the value box. When a key outside the numeric set arrives, it
    ''' converts the typed amount from the unit named in CmbChoiceArea into all 24 area units and
    ''' writes each result to its own text box. The results are held in class-level members such as
    ''' Acre and SquareMeter. They persist between key presses, and the display step at the end
    ''' reads them back.
    ''' </summary>
    Private Sub TxtUnitNumberArea_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUnitNumberArea.KeyPress
        ' This runs on every key press, digits included, so the first keystroke already sets the
        ' unit to "Acre" when none was chosen. In Visual Basic a Nothing string also compares
        ' equal to "", so an unset ChoiceArea takes this path too.
        If ChoiceArea = "" Then
            ' The combo text has to be set along with the field. The conversion step further down
            ' copies CmbChoiceArea.Text back into ChoiceArea, so setting only ChoiceArea would be
            ' undone there, and an empty combo would then match no Case.
            CmbChoiceArea.Text = "Acre"
            ' ChoiceArea keeps "Acre" until the conversion step copies the combo text into it. If
            ' the combo is emptied later, that copy makes ChoiceArea empty again, and this block
            ' restores "Acre" on the next key press.
            ChoiceArea = "Acre"
        End If

        ' Digits (the range strictly between "/" and ":" is exactly "0" to "9"), backspace,
        ' the decimal point and the minus sign go into the box unchanged, and nothing
        ' is recalculated. Conversion runs only when the key falls outside this set, for example
        ' Enter or a letter. Typing a number therefore never updates the results until such a key
        ' is pressed.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Or e.KeyChar = "-"c Then
            ' The filter checks which characters are typed, not where they go, so "1.2.3", "--4"
            ' or "5-" can all be entered. TryParse later rejects the first two. "5-" passes
            ' because the Number style allows a trailing sign, so it converts as minus five.
            ' Negative values go through every factor and give negative results.
            e.Handled = False
        Else
            ' The key that starts the conversion is swallowed, so a letter or Enter used to
            ' convert never appears in the input box.
            e.Handled = True
            ' A blank or whitespace-only box is replaced by "1" before the value is read. Pressing
            ' the trigger key on an empty box therefore converts one unit of the chosen type, and
            ' the 1 stays visible in the box.
            If String.IsNullOrWhiteSpace(TxtUnitNumberArea.Text) Then
                ' The trigger key is already marked handled, so the box ends up holding only this
                ' "1". Typing cannot produce a whitespace-only box, because space is itself a
                ' trigger key. This case therefore comes from an empty box or from text placed
                ' there without typing.
                TxtUnitNumberArea.Text = "1"
            End If
            ' Text that is no number, such as "." or "1..2", converts nothing.
            If Not Decimal.TryParse(TxtUnitNumberArea.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, Nothing) Then Exit Sub

            ' The combo text is read again on every conversion. The "Acre" default set at the top
            ' only matters while the combo box is still empty. Each Case label below must match
            ' the combo box item text, including the different capitalisation of "Square mile
            ' (survey, U.S. statute)".
            ChoiceArea = CmbChoiceArea.Text
            ' If the text matches no Case, none of the fields is recomputed. The boxes below are
            ' then refilled with whatever the fields still hold from the previous conversion.
            Select Case ChoiceArea
                ' Every Case follows one pattern. The source field takes the entered value
                ' unchanged, and each of the other 23 fields is that value times one factor that
                ' converts from the source unit. Every Case assigns all 24 fields. A unit added to
                ' the form needs a line in every existing Case plus a full Case of its own;
                ' otherwise its box keeps showing an earlier result. The factor for X under Case Y
                ' is the reciprocal of the factor for Y under Case X. For example, an acre gives
                ' 43560 square feet here, and "Square Foot" gives 0.000022956841139 (1/43560)
                ' acres.
                Case "Acre"
                    ' Decimal.Parse with only a format provider uses NumberStyles.Number, the same
                    ' style the TryParse check used, so any text that passed the check parses here
                    ' without an exception. Example: typing 2.5 and pressing Enter with Acre
                    ' chosen gives SquareFoot = 108900 and SquareMeter = 10117.141056.
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    ' The source box shows the parsed value after formatting, so input such as
                    ' 0.50 comes back as 0.5 because the format drops trailing zeros.
                    Acre = UnitNumberArea
                    ' Survey units are built on the US survey foot of 1200/3937 m rather than
                    ' 0.3048 m, so each survey area is about 4 parts per million larger. One acre
                    ' is 0.99999599585 survey acres, and the reverse factor under "Acre (Survey)"
                    ' is 1.0000040042. The same pair of ratios links square foot, inch and yard to
                    ' their survey variants.
                    AcreSurvey = UnitNumberArea * 0.99999599585
                    ' 40468564.224 is the square-metre factor 4046.8564224 times 10000, since 1 m²
                    ' is 10000 cm². The decimeter, dekameter, hectometer, kilometer, megameter and
                    ' millimeter factors in this Case shift the same digit string by powers of
                    ' 100.
                    SquareCentimeter = UnitNumberArea * 40468564.224
                    ' Acres per city block are 1.6 (East), 2.5 (Midwest) and 6.4 (South, West).
                    ' The factors here are the reciprocals: 0.625, 0.4 and 0.15625 blocks per
                    ' acre. The three blocks are 1/400, 1/256 and 1/100 of a square mile.
                    SquareCityBlockEast = UnitNumberArea * 0.625
                    SquareCityBlockMidwest = UnitNumberArea * 0.4
                    SquareCityBlockSouth = UnitNumberArea * 0.15625
                    ' 19360 = 43560 / 2.25, because a square cubit is 2.25 ft² under the 1.5 ft
                    ' cubit used throughout this table.
                    SquareCubit = UnitNumberArea * 19360
                    SquareDecimeter = UnitNumberArea * 404685.64224
                    SquareDekameter = UnitNumberArea * 40.468564224
                    ' An acre is 43560 ft², 4840 yd² or 6272640 in² (43560 × 144). Multiplying
                    ' 43560 by 0.09290304 m² per square foot gives the exact 4046.8564224 m²
                    ' below.
                    SquareFoot = UnitNumberArea * 43560
                    ' 43559.825579 = 43560 × 0.99999599585. This is the same survey ratio as the
                    ' acre line above, applied to square feet.
                    SquareFootSurvey = UnitNumberArea * 43559.825579
                    ' The furlong factors track the survey units. One square furlong is
                    ' 9.999999934 survey acres but 10.000039976 acres, so 1 acre gives 0.0999996
                    ' square furlongs and not 0.1.
                    SquareFurlong = UnitNumberArea * 0.099999600244
                    ' 0.40468564224 is the square-metre factor divided by 10000, so one acre is
                    ' about 0.4047 square hectometres.
                    SquareHectometer = UnitNumberArea * 0.40468564224
                    SquareInch = UnitNumberArea * 6272640
                    ' 6272614.8834 = 6272640 × 0.99999599585. The amount taken off, 6272640 ×
                    ' 0.00000400415, is about 25.1166.
                    SquareInchSurvey = UnitNumberArea * 6272614.8834
                    SquareKilometer = UnitNumberArea * 0.0040468564224
                    ' The E-09 exponent comes from 4046.8564224 / 1e12, since one square megameter
                    ' is 1e12 m².
                    SquareMegameter = UnitNumberArea * 4.0468564224E-09
                    SquareMeter = UnitNumberArea * 4046.8564224
                    ' 0.0015625 = 1/640, as a square mile holds 640 acres.
                    SquareMile = UnitNumberArea * 0.0015625
                    ' The square nautical mile is 1852 m squared, 3429904 m², as the "Square Mile
                    ' (Nautical)" Case shows. 4046.8564224 / 3429904 gives this factor.
                    SquareMileNautical = UnitNumberArea * 0.0011798745453
                    ' 0.0015624937321 is 0.99999599585 / 640, since the survey square mile holds
                    ' 640 survey acres rather than 640 acres.
                    SquareMileSurvey = UnitNumberArea * 0.0015624937321
                    SquareMillimeter = UnitNumberArea * 4046856422.4
                    SquareYard = UnitNumberArea * 4840
                    ' 4839.9806199 = 4840 × 0.99999599585. It is the square-yard counterpart of
                    ' the square-foot and square-inch survey lines.
                    SquareYardSurvey = UnitNumberArea * 4839.9806199

                ' Here the survey acre is the source. The international units are each about 4
                ' parts per million larger than under "Acre", for example 40468726.267 cm² against
                ' 40468564.224.
                Case "Acre (Survey)"
                    ' The Parse line opens every Case instead of sitting before the Select, so a
                    ' new Case must start with it too. Without it, UnitNumberArea would still hold
                    ' the value from an earlier conversion.
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    AcreSurvey = UnitNumberArea
                    ' 1.0000040042 is the reciprocal of 0.99999599585. Their product equals 1 to
                    ' about ten decimal places.
                    Acre = UnitNumberArea * 1.0000040042
                    ' 40468726.267 is 40468564.224 × 1.0000040042. The other metric factors in
                    ' this Case shift the same digits, for example 4046.8726267 m² per survey
                    ' acre.
                    SquareCentimeter = UnitNumberArea * 40468726.267
                    ' Each city-block factor here is the Acre Case factor times 1.0000040042. For
                    ' example, 0.625 × 1.0000040042 ≈ 0.6250025026.
                    SquareCityBlockEast = UnitNumberArea * 0.62500250261
                    SquareCityBlockMidwest = UnitNumberArea * 0.40000160167
                    SquareCityBlockSouth = UnitNumberArea * 0.15625062565
                    ' 19360.077521 = 19360 × 1.0000040042, the square cubits in 1.0000040042
                    ' acres.
                    SquareCubit = UnitNumberArea * 19360.077521
                    SquareDecimeter = UnitNumberArea * 404687.26267
                    SquareDekameter = UnitNumberArea * 40.468726267
                    SquareFoot = UnitNumberArea * 43560.174422
                    ' The survey acre is 43560 survey square feet, 4840 survey square yards and
                    ' 6272640 survey square inches. These are the same whole numbers as the acre
                    ' in international feet.
                    SquareFootSurvey = UnitNumberArea * 43560
                    ' This is the reciprocal of 9.999999934, the survey acres in one square
                    ' furlong. The result therefore differs from 0.1 only in the tenth decimal.
                    SquareFurlong = UnitNumberArea * 0.10000000066
                    SquareHectometer = UnitNumberArea * 0.40468726267
                    SquareInch = UnitNumberArea * 6272665.1167
                    SquareInchSurvey = UnitNumberArea * 6272640
                    SquareKilometer = UnitNumberArea * 0.0040468726267
                    SquareMegameter = UnitNumberArea * 4.0468726267E-09
                    SquareMeter = UnitNumberArea * 4046.8726267
                    SquareMile = UnitNumberArea * 0.0015625062565
                    SquareMileNautical = UnitNumberArea * 0.0011798792697
                    ' This is close to 1/640 = 0.0015625 but not equal to it. The offset in the
                    ' eleventh digit is rounding in the factor, so 640 survey acres converts to
                    ' 0.9999999927 survey square miles rather than exactly 1.
                    SquareMileSurvey = UnitNumberArea * 0.0015624999886
                    SquareMillimeter = UnitNumberArea * 4046872626.7
                    SquareYard = UnitNumberArea * 4840.0193802
                    SquareYardSurvey = UnitNumberArea * 4840

                ' Metric prefixes step by a factor of 100 in area: 1 cm² = 0.01 dm² = 0.0001 m² =
                ' 1e-10 km² = 1e-16 Mm².
                Case "Square Centimeter"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareCentimeter = UnitNumberArea
                    ' 0.000000024710538147 is the Square Meter Case acre factor 0.00024710538147
                    ' divided by 10000. Every non-metric factor in this Case follows the same
                    ' rule, such as 0.00047839601852 square cubits against 4.7839601852.
                    Acre = UnitNumberArea * 0.000000024710538147
                    AcreSurvey = UnitNumberArea * 0.000000024710439202
                    SquareCityBlockEast = UnitNumberArea * 0.000000015444086342
                    SquareCityBlockMidwest = UnitNumberArea * 0.0000000098842152587
                    SquareCityBlockSouth = UnitNumberArea * 0.0000000038610215855
                    SquareCubit = UnitNumberArea * 0.00047839601852
                    SquareDecimeter = UnitNumberArea * 0.01
                    SquareDekameter = UnitNumberArea * 0.000001
                    SquareFoot = UnitNumberArea * 0.0010763910417
                    SquareFootSurvey = UnitNumberArea * 0.0010763867316
                    SquareFurlong = UnitNumberArea * 0.0000000024710439365
                    SquareHectometer = UnitNumberArea * 0.00000001
                    ' 0.15500031 = 1/6.4516, the reciprocal of the square centimetres in a square
                    ' inch.
                    SquareInch = UnitNumberArea * 0.15500031
                    SquareInchSurvey = UnitNumberArea * 0.15499968936
                    SquareKilometer = UnitNumberArea * 0.0000000001
                    SquareMegameter = UnitNumberArea * 0.0000000000000001
                    SquareMeter = UnitNumberArea * 0.0001
                    SquareMile = UnitNumberArea * 0.000000000038610215855
                    SquareMileNautical = UnitNumberArea * 0.00000000002915533496
                    SquareMileSurvey = UnitNumberArea * 0.000000000038610060971
                    SquareMillimeter = UnitNumberArea * 100
                    SquareYard = UnitNumberArea * 0.00011959900463
                    SquareYardSurvey = UnitNumberArea * 0.00011959852574

                ' 69696 = 264², a square 264 ft (1/20 mile) on a side. That gives 400 per square
                ' mile and 1.6 acres.
                Case "Square City Block (East US)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareCityBlockEast = UnitNumberArea
                    Acre = UnitNumberArea * 1.6
                    AcreSurvey = UnitNumberArea * 1.5999935933
                    ' 64749702.758 = 1.6 × 40468564.224. It is the acre metric factor scaled by
                    ' the block's 1.6 acres.
                    SquareCentimeter = UnitNumberArea * 64749702.758
                    ' 0.64 = 256/400 and 0.25 = 100/400. Each is the other block's count per
                    ' square mile divided by this block's 400.
                    SquareCityBlockMidwest = UnitNumberArea * 0.64
                    SquareCityBlockSouth = UnitNumberArea * 0.25
                    ' 30976 = 69696 / 2.25 square feet per square cubit, and the 7744 square yards
                    ' below are 69696 / 9.
                    SquareCubit = UnitNumberArea * 30976
                    SquareDecimeter = UnitNumberArea * 647497.02758
                    SquareDekameter = UnitNumberArea * 64.749702758
                    SquareFoot = UnitNumberArea * 69696
                    SquareFootSurvey = UnitNumberArea * 69695.720926
                    SquareFurlong = UnitNumberArea * 0.15999936039
                    SquareHectometer = UnitNumberArea * 0.64749702758
                    ' 10036224 = 69696 × 144, the square inches in 69696 square feet.
                    SquareInch = UnitNumberArea * 10036224
                    SquareInchSurvey = UnitNumberArea * 10036183.813
                    SquareKilometer = UnitNumberArea * 0.0064749702758
                    SquareMegameter = UnitNumberArea * 0.0000000064749702758
                    SquareMeter = UnitNumberArea * 6474.9702758
                    SquareMile = UnitNumberArea * 0.0025
                    ' 0.0018877992725 is 0.0025 square miles divided by 1.324293338 square miles
                    ' per square nautical mile.
                    SquareMileNautical = UnitNumberArea * 0.0018877992725
                    SquareMileSurvey = UnitNumberArea * 0.0024999899713
                    SquareMillimeter = UnitNumberArea * 6474970275.8
                    SquareYard = UnitNumberArea * 7744
                    SquareYardSurvey = UnitNumberArea * 7743.9689917

                ' 108900 = 330², a square 1/16 mile on a side. That gives 256 per square mile and
                ' 2.5 acres.
                Case "Square City Block (Midwest US)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareCityBlockMidwest = UnitNumberArea
                    Acre = UnitNumberArea * 2.5
                    AcreSurvey = UnitNumberArea * 2.4999899896
                    ' 101171410.56 = 2.5 × 40468564.224, the acre metric factor scaled by this
                    ' block's 2.5 acres.
                    SquareCentimeter = UnitNumberArea * 101171410.56
                    ' 1.5625 = 400/256, the number of East blocks per Midwest block.
                    SquareCityBlockEast = UnitNumberArea * 1.5625
                    ' This factor stands for 100/256 = 0.390625 and carries rounding in its last
                    ' digit, as do 6.3999999999 and 639.99999999 elsewhere. Results are only as
                    ' exact as these factors, about 11 significant digits, so an exact ratio can
                    ' show a long tail of 9s.
                    SquareCityBlockSouth = UnitNumberArea * 0.39062500001
                    ' 48400 = 108900 / 2.25. Further down, 15681600 = 108900 × 144 square inches
                    ' and 12100 = 108900 / 9 square yards, which is 110².
                    SquareCubit = UnitNumberArea * 48400
                    SquareDecimeter = UnitNumberArea * 1011714.1056
                    SquareDekameter = UnitNumberArea * 101.17141056
                    SquareFoot = UnitNumberArea * 108900
                    SquareFootSurvey = UnitNumberArea * 108899.56395
                    SquareFurlong = UnitNumberArea * 0.24999900061
                    SquareHectometer = UnitNumberArea * 1.0117141056
                    SquareInch = UnitNumberArea * 15681600
                    SquareInchSurvey = UnitNumberArea * 15681537.208
                    SquareKilometer = UnitNumberArea * 0.010117141056
                    SquareMegameter = UnitNumberArea * 0.000000010117141056
                    SquareMeter = UnitNumberArea * 10117.141056
                    SquareMile = UnitNumberArea * 0.0039062500001
                    SquareMileNautical = UnitNumberArea * 0.0029496863632
                    SquareMileSurvey = UnitNumberArea * 0.0039062343303
                    SquareMillimeter = UnitNumberArea * 10117141056
                    SquareYard = UnitNumberArea * 12100
                    SquareYardSurvey = UnitNumberArea * 12099.95155

                ' 278784 = 528², a square 1/10 mile on a side. That gives 100 per square mile and
                ' 6.4 acres.
                Case "Square City Block (South, West US)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareCityBlockSouth = UnitNumberArea
                    Acre = UnitNumberArea * 6.3999999999
                    AcreSurvey = UnitNumberArea * 6.3999743733
                    SquareCentimeter = UnitNumberArea * 258998811.03
                    ' 4 and 2.56 are 400/100 and 256/100, the East and Midwest block counts per
                    ' square mile over this block's 100.
                    SquareCityBlockEast = UnitNumberArea * 4
                    SquareCityBlockMidwest = UnitNumberArea * 2.56
                    ' 123904 = 278784 / 2.25. The 30976 square yards below are 278784 / 9, the
                    ' same figure as East's square cubits, because both equal 69696 × 4 / 9.
                    SquareCubit = UnitNumberArea * 123904
                    SquareDecimeter = UnitNumberArea * 2589988.1103
                    SquareDekameter = UnitNumberArea * 258.99881103
                    SquareFoot = UnitNumberArea * 278784
                    SquareFootSurvey = UnitNumberArea * 278782.8837
                    SquareFurlong = UnitNumberArea * 0.63999744156
                    SquareHectometer = UnitNumberArea * 2.5899881103
                    ' This stands for 278784 × 144 = 40144896 with rounding in the last place, so
                    ' one block shows 40,144,895.999 square inches.
                    SquareInch = UnitNumberArea * 40144895.999
                    SquareInchSurvey = UnitNumberArea * 40144735.253
                    SquareKilometer = UnitNumberArea * 0.025899881103
                    SquareMegameter = UnitNumberArea * 0.000000025899881103
                    SquareMeter = UnitNumberArea * 25899.881103
                    SquareMile = UnitNumberArea * 0.01
                    SquareMileNautical = UnitNumberArea * 0.0075511970898
                    SquareMileSurvey = UnitNumberArea * 0.0099999598853
                    SquareMillimeter = UnitNumberArea * 25899881103
                    SquareYard = UnitNumberArea * 30976
                    SquareYardSurvey = UnitNumberArea * 30975.875967

                ' The cubit in this table is 1.5 ft (18 in). A square cubit is therefore 2.25 ft²,
                ' 324 in² and 0.25 yd², and 0.20903184 m² = 2.25 × 0.09290304.
                Case "Square Cubit"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareCubit = UnitNumberArea
                    ' 0.000051652892562 = 1/19360, the reciprocal of square cubits per acre. The
                    ' three block factors below are likewise 1/30976, 1/48400 and 1/123904.
                    Acre = UnitNumberArea * 0.000051652892562
                    AcreSurvey = UnitNumberArea * 0.000051652685736
                    SquareCentimeter = UnitNumberArea * 2090.3184
                    SquareCityBlockEast = UnitNumberArea * 0.000032283057851
                    SquareCityBlockMidwest = UnitNumberArea * 0.000020661157025
                    SquareCityBlockSouth = UnitNumberArea * 0.0000080707644629
                    SquareDecimeter = UnitNumberArea * 20.903184
                    SquareDekameter = UnitNumberArea * 0.0020903184
                    SquareFoot = UnitNumberArea * 2.25
                    SquareFootSurvey = UnitNumberArea * 2.2499909906
                    SquareFurlong = UnitNumberArea * 0.0000051652686077
                    SquareHectometer = UnitNumberArea * 0.000020903184
                    SquareInch = UnitNumberArea * 324
                    SquareInchSurvey = UnitNumberArea * 323.99870265
                    SquareKilometer = UnitNumberArea * 0.00000020903184
                    SquareMegameter = UnitNumberArea * 0.00000000000020903184
                    SquareMeter = UnitNumberArea * 0.20903184
                    SquareMile = UnitNumberArea * 0.000000080707644629
                    SquareMileNautical = UnitNumberArea * 0.000000060943933125
                    SquareMileSurvey = UnitNumberArea * 0.000000080707320873
                    SquareMillimeter = UnitNumberArea * 209031.84
                    SquareYard = UnitNumberArea * 0.25
                    SquareYardSurvey = UnitNumberArea * 0.24999899896

                ' Each factor here is the Square Centimeter factor times 100, for example
                ' 0.0000024710538147 acres against 0.000000024710538147 per cm². The metric
                ' factors are all powers of 100.
                Case "Square Decimeter"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareDecimeter = UnitNumberArea
                    Acre = UnitNumberArea * 0.0000024710538147
                    AcreSurvey = UnitNumberArea * 0.0000024710439202
                    SquareCentimeter = UnitNumberArea * 100
                    SquareCityBlockEast = UnitNumberArea * 0.0000015444086342
                    SquareCityBlockMidwest = UnitNumberArea * 0.00000098842152587
                    SquareCityBlockSouth = UnitNumberArea * 0.00000038610215855
                    SquareCubit = UnitNumberArea * 0.047839601852
                    SquareDekameter = UnitNumberArea * 0.0001
                    SquareFoot = UnitNumberArea * 0.10763910417
                    SquareFootSurvey = UnitNumberArea * 0.10763867316
                    SquareFurlong = UnitNumberArea * 0.00000024710439365
                    SquareHectometer = UnitNumberArea * 0.000001
                    SquareInch = UnitNumberArea * 15.500031
                    SquareInchSurvey = UnitNumberArea * 15.499968936
                    SquareKilometer = UnitNumberArea * 0.00000001
                    SquareMegameter = UnitNumberArea * 0.00000000000001
                    SquareMeter = UnitNumberArea * 0.01
                    SquareMile = UnitNumberArea * 0.0000000038610215855
                    SquareMileNautical = UnitNumberArea * 0.000000002915533496
                    SquareMileSurvey = UnitNumberArea * 0.0000000038610060971
                    SquareMillimeter = UnitNumberArea * 10000
                    SquareYard = UnitNumberArea * 0.011959900463
                    SquareYardSurvey = UnitNumberArea * 0.011959852574

                ' One dam² is 100 m², so every factor is the Square Meter factor times 100, for
                ' example 0.024710538147 acres and 1076.3910417 ft². A square dekameter is also
                ' 0.01 hm².
                Case "Square Dekameter"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareDekameter = UnitNumberArea
                    Acre = UnitNumberArea * 0.024710538147
                    AcreSurvey = UnitNumberArea * 0.024710439202
                    SquareCentimeter = UnitNumberArea * 1000000
                    SquareCityBlockEast = UnitNumberArea * 0.015444086342
                    SquareCityBlockMidwest = UnitNumberArea * 0.0098842152587
                    SquareCityBlockSouth = UnitNumberArea * 0.0038610215855
                    SquareCubit = UnitNumberArea * 478.39601852
                    SquareDecimeter = UnitNumberArea * 10000
                    SquareFoot = UnitNumberArea * 1076.3910417
                    SquareFootSurvey = UnitNumberArea * 1076.3867316
                    SquareFurlong = UnitNumberArea * 0.0024710439365
                    SquareHectometer = UnitNumberArea * 0.01
                    SquareInch = UnitNumberArea * 155000.31
                    SquareInchSurvey = UnitNumberArea * 154999.68936
                    SquareKilometer = UnitNumberArea * 0.0001
                    SquareMegameter = UnitNumberArea * 0.0000000001
                    SquareMeter = UnitNumberArea * 100
                    SquareMile = UnitNumberArea * 0.000038610215855
                    SquareMileNautical = UnitNumberArea * 0.00002915533496
                    SquareMileSurvey = UnitNumberArea * 0.000038610060971
                    SquareMillimeter = UnitNumberArea * 100000000
                    SquareYard = UnitNumberArea * 119.59900463
                    SquareYardSurvey = UnitNumberArea * 119.59852574

                ' The factors here are the reciprocals of the square feet in each unit. For
                ' example, 1/43560 acres and 1/27878400 = 0.00000003587006428 square miles.
                Case "Square Foot"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareFoot = UnitNumberArea
                    Acre = UnitNumberArea * 0.000022956841139
                    AcreSurvey = UnitNumberArea * 0.000022956749216
                    ' 929.0304 cm² is 30.48 cm squared. Every non-survey imperial factor in this
                    ' table derives from 0.3048 m per foot.
                    SquareCentimeter = UnitNumberArea * 929.0304
                    SquareCityBlockEast = UnitNumberArea * 0.000014348025712
                    SquareCityBlockMidwest = UnitNumberArea * 0.0000091827364555
                    SquareCityBlockSouth = UnitNumberArea * 0.000003587006428
                    ' 0.44444444444 is 1/2.25 cut at eleven digits, and 0.11111111111 below is
                    ' 1/9. As a result, 9 ft² converts to 0.99999999999 yd² rather than 1.
                    SquareCubit = UnitNumberArea * 0.44444444444
                    SquareDecimeter = UnitNumberArea * 9.290304
                    SquareDekameter = UnitNumberArea * 0.0009290304
                    ' This survey factor ends in 584, while the Acre and Square Inch Cases use
                    ' 0.99999599585 for the same ratio. Results from different source units can
                    ' therefore differ in the eleventh digit.
                    SquareFootSurvey = UnitNumberArea * 0.99999599584
                    SquareFurlong = UnitNumberArea * 0.0000022956749367
                    SquareHectometer = UnitNumberArea * 0.000009290304
                    SquareInch = UnitNumberArea * 144
                    SquareInchSurvey = UnitNumberArea * 143.9994234
                    SquareKilometer = UnitNumberArea * 0.000000092903040000
                    SquareMegameter = UnitNumberArea * 0.000000000000092903040000
                    SquareMeter = UnitNumberArea * 0.09290304
                    SquareMile = UnitNumberArea * 0.000000035870064280
                    ' 0.0000000270861925 = 0.09290304 / 3429904, the square metres in a square
                    ' foot over those in a square nautical mile.
                    SquareMileNautical = UnitNumberArea * 0.0000000270861925
                    SquareMileSurvey = UnitNumberArea * 0.000000035869920388
                    SquareMillimeter = UnitNumberArea * 92903.04
                    SquareYard = UnitNumberArea * 0.11111111111
                    SquareYardSurvey = UnitNumberArea * 0.1111106662

                ' Each international factor in this Case is the Square Foot factor times
                ' 1.0000040042. The survey-to-survey factors keep the exact ratios 1/43560 survey
                ' acres, 144 survey in² and 1/9 survey yd².
                Case "Square Foot (Survey)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareFootSurvey = UnitNumberArea
                    Acre = UnitNumberArea * 0.000022956933062
                    AcreSurvey = UnitNumberArea * 0.000022956841139
                    ' 929.03412 is one survey foot, 1200/3937 m, squared and given in square
                    ' centimetres (30.48006096² ≈ 929.0341). All factors in this Case scale from
                    ' it.
                    SquareCentimeter = UnitNumberArea * 929.03412
                    SquareCityBlockEast = UnitNumberArea * 0.000014348083164
                    SquareCityBlockMidwest = UnitNumberArea * 0.0000091827732247
                    SquareCityBlockSouth = UnitNumberArea * 0.000003587020791
                    SquareCubit = UnitNumberArea * 0.44444622408
                    SquareDecimeter = UnitNumberArea * 9.2903412
                    SquareDekameter = UnitNumberArea * 0.00092903412
                    SquareFoot = UnitNumberArea * 1.0000040042
                    SquareFurlong = UnitNumberArea * 0.000002295684129
                    SquareHectometer = UnitNumberArea * 0.0000092903412
                    ' 144.0005766 = 144 × 1.0000040042.
                    SquareInch = UnitNumberArea * 144.0005766
                    SquareInchSurvey = UnitNumberArea * 144
                    SquareKilometer = UnitNumberArea * 0.000000092903412
                    SquareMegameter = UnitNumberArea * 0.000000000000092903412
                    SquareMeter = UnitNumberArea * 0.092903412
                    SquareMile = UnitNumberArea * 0.000000035870207910
                    SquareMileNautical = UnitNumberArea * 0.000000027086300958
                    SquareMileSurvey = UnitNumberArea * 0.000000035870064017
                    SquareMillimeter = UnitNumberArea * 92903.412
                    SquareYard = UnitNumberArea * 0.11111155602
                    SquareYardSurvey = UnitNumberArea * 0.11111111111

                ' The square furlong is taken as 40468.726 m², which is ten survey acres within
                ' rounding (4046.8726267 × 9.999999934 ≈ 40468.726000). The metric factors in this
                ' Case are that figure moved by powers of 100, and they carry only eight
                ' significant digits.
                Case "Square Furlong"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareFurlong = UnitNumberArea
                    Acre = UnitNumberArea * 10.000039976
                    AcreSurvey = UnitNumberArea * 9.999999934
                    SquareCentimeter = UnitNumberArea * 404687260
                    SquareCityBlockEast = UnitNumberArea * 6.2500249849
                    SquareCityBlockMidwest = UnitNumberArea * 4.0000159903
                    SquareCityBlockSouth = UnitNumberArea * 1.5625062462
                    SquareCubit = UnitNumberArea * 193600.77393
                    SquareDecimeter = UnitNumberArea * 4046872.6
                    SquareDekameter = UnitNumberArea * 404.68726
                    ' 435601.74134 = 43560 × 10.000039976, the square feet in the acres of one
                    ' square furlong. The 435599.99712 survey square feet below are 43560 ×
                    ' 9.999999934.
                    SquareFoot = UnitNumberArea * 435601.74134
                    SquareFootSurvey = UnitNumberArea * 435599.99712
                    SquareHectometer = UnitNumberArea * 4.0468726
                    SquareInch = UnitNumberArea * 62726650.753
                    SquareInchSurvey = UnitNumberArea * 62726399.586
                    SquareKilometer = UnitNumberArea * 0.040468726
                    SquareMegameter = UnitNumberArea * 0.000000040468726
                    SquareMeter = UnitNumberArea * 40468.726
                    SquareMile = UnitNumberArea * 0.015625062462
                    SquareMileNautical = UnitNumberArea * 0.011798792619
                    ' 0.015624999783 is close to 10/640 survey square miles, since ten survey
                    ' acres are 1/64 of a survey square mile.
                    SquareMileSurvey = UnitNumberArea * 0.015624999783
                    SquareMillimeter = UnitNumberArea * 40468726000
                    SquareYard = UnitNumberArea * 48400.193482
                    SquareYardSurvey = UnitNumberArea * 48399.99968

                ' Each factor here is the "Square Meter" factor times 10000. A square hectometre
                ' is 2.4710538147 acres.
                Case "Square Hectometer"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareHectometer = UnitNumberArea
                    Acre = UnitNumberArea * 2.4710538147
                    AcreSurvey = UnitNumberArea * 2.4710439202
                    SquareCentimeter = UnitNumberArea * 100000000
                    SquareCityBlockEast = UnitNumberArea * 1.5444086342
                    SquareCityBlockMidwest = UnitNumberArea * 0.98842152587
                    SquareCityBlockSouth = UnitNumberArea * 0.38610215855
                    SquareCubit = UnitNumberArea * 47839.601852
                    SquareDecimeter = UnitNumberArea * 1000000
                    SquareDekameter = UnitNumberArea * 100
                    SquareFoot = UnitNumberArea * 107639.10417
                    SquareFootSurvey = UnitNumberArea * 107638.67316
                    SquareFurlong = UnitNumberArea * 0.24710439365
                    SquareInch = UnitNumberArea * 15500031
                    SquareInchSurvey = UnitNumberArea * 15499968.936
                    SquareKilometer = UnitNumberArea * 0.01
                    SquareMegameter = UnitNumberArea * 0.00000001
                    ' 10000 m² is one hectare. The 100 square dekameters and 0.01 km² on nearby
                    ' lines follow from the same factor of 100 per prefix step.
                    SquareMeter = UnitNumberArea * 10000
                    SquareMile = UnitNumberArea * 0.0038610215855
                    SquareMileNautical = UnitNumberArea * 0.002915533496
                    SquareMileSurvey = UnitNumberArea * 0.0038610060971
                    SquareMillimeter = UnitNumberArea * 10000000000
                    SquareYard = UnitNumberArea * 11959.900463
                    SquareYardSurvey = UnitNumberArea * 11959.852574

                ' 6.4516 cm² is 2.54 cm squared. The survey factor 0.99999599585 matches the acre
                ' pair because both scale with the square of the same length ratio.
                Case "Square Inch"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareInch = UnitNumberArea
                    ' 0.00000015942250791 = 1/6272640. Likewise 0.0030864197531 = 1/324,
                    ' 0.0069444444444 = 1/144 and 0.00077160493827 = 1/1296, each the reciprocal
                    ' of the square inches in the target unit.
                    Acre = UnitNumberArea * 0.00000015942250791
                    AcreSurvey = UnitNumberArea * 0.00000015942186956
                    SquareCentimeter = UnitNumberArea * 6.4516
                    SquareCityBlockEast = UnitNumberArea * 0.000000099639067443
                    SquareCityBlockMidwest = UnitNumberArea * 0.000000063769003163
                    SquareCityBlockSouth = UnitNumberArea * 0.000000024909766861
                    SquareCubit = UnitNumberArea * 0.0030864197531
                    SquareDecimeter = UnitNumberArea * 0.064516
                    SquareDekameter = UnitNumberArea * 0.0000064516
                    SquareFoot = UnitNumberArea * 0.0069444444444
                    SquareFootSurvey = UnitNumberArea * 0.0069444166378
                    SquareFurlong = UnitNumberArea * 0.000000015942187061
                    SquareHectometer = UnitNumberArea * 0.000000064516
                    SquareInchSurvey = UnitNumberArea * 0.99999599585
                    SquareKilometer = UnitNumberArea * 0.00000000064516
                    SquareMegameter = UnitNumberArea * 0.00000000000000064516
                    SquareMeter = UnitNumberArea * 0.00064516
                    SquareMile = UnitNumberArea * 0.00000000024909766861
                    SquareMileNautical = UnitNumberArea * 0.00000000018809855903
                    SquareMileSurvey = UnitNumberArea * 0.00000000024909666936
                    SquareMillimeter = UnitNumberArea * 645.16
                    SquareYard = UnitNumberArea * 0.00077160493827
                    SquareYardSurvey = UnitNumberArea * 0.00077160184864

                ' Each international factor here is the Square Inch factor times 1.0000040042, for
                ' example 6.4516 × 1.0000040042 ≈ 6.4516258333 cm². The survey-to-survey factors
                ' stay exact: 1/144 survey ft² and 1/1296 survey yd².
                Case "Square Inch (Survey)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareInchSurvey = UnitNumberArea
                    Acre = UnitNumberArea * 0.00000015942314626
                    AcreSurvey = UnitNumberArea * 0.00000015942250791
                    SquareCentimeter = UnitNumberArea * 6.4516258333
                    SquareCityBlockEast = UnitNumberArea * 0.000000099639466414
                    SquareCityBlockMidwest = UnitNumberArea * 0.000000063769258505
                    SquareCityBlockSouth = UnitNumberArea * 0.000000024909866604
                    SquareCubit = UnitNumberArea * 0.0030864321116
                    SquareDecimeter = UnitNumberArea * 0.064516258333
                    SquareDekameter = UnitNumberArea * 0.0000064516258333
                    SquareFoot = UnitNumberArea * 0.0069444722512
                    SquareFootSurvey = UnitNumberArea * 0.0069444444444
                    SquareFurlong = UnitNumberArea * 0.000000015942250896
                    SquareHectometer = UnitNumberArea * 0.000000064516258333
                    SquareInch = UnitNumberArea * 1.0000040042
                    SquareKilometer = UnitNumberArea * 0.00000000064516258333
                    SquareMegameter = UnitNumberArea * 0.00000000000000064516258333
                    SquareMeter = UnitNumberArea * 0.00064516258333
                    SquareMile = UnitNumberArea * 0.00000000024909866604
                    SquareMileNautical = UnitNumberArea * 0.00000000018809931221
                    SquareMileSurvey = UnitNumberArea * 0.00000000024909766679
                    SquareMillimeter = UnitNumberArea * 645.16258333
                    SquareYard = UnitNumberArea * 0.00077160802791
                    SquareYardSurvey = UnitNumberArea * 0.00077160493827

                ' Each factor here is the "Square Meter" factor times 1e6. For example,
                ' 247.10538147 acres per square kilometre.
                Case "Square Kilometer"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareKilometer = UnitNumberArea
                    ' Entering 1 here gives Acre = 247.10538147 and SquareMile = 0.38610215855.
                    Acre = UnitNumberArea * 247.10538147
                    AcreSurvey = UnitNumberArea * 247.10439202
                    ' 1e10 cm² and the 1e12 mm² below follow from one square kilometre being (1000
                    ' m)² = 1e6 m². Each further prefix step down adds a factor of 100.
                    SquareCentimeter = UnitNumberArea * 10000000000
                    SquareCityBlockEast = UnitNumberArea * 154.44086342
                    SquareCityBlockMidwest = UnitNumberArea * 98.842152587
                    SquareCityBlockSouth = UnitNumberArea * 38.610215855
                    SquareCubit = UnitNumberArea * 4783960.1852
                    SquareDecimeter = UnitNumberArea * 100000000
                    SquareDekameter = UnitNumberArea * 10000
                    SquareFoot = UnitNumberArea * 10763910.417
                    SquareFootSurvey = UnitNumberArea * 10763867.316
                    SquareFurlong = UnitNumberArea * 24.710439365
                    SquareHectometer = UnitNumberArea * 100
                    SquareInch = UnitNumberArea * 1550003100
                    SquareInchSurvey = UnitNumberArea * 1549996893.6
                    SquareMegameter = UnitNumberArea * 0.000001
                    SquareMeter = UnitNumberArea * 1000000
                    SquareMile = UnitNumberArea * 0.38610215855
                    SquareMileNautical = UnitNumberArea * 0.2915533496
                    SquareMileSurvey = UnitNumberArea * 0.38610060971
                    SquareMillimeter = UnitNumberArea * 1000000000000
                    SquareYard = UnitNumberArea * 1195990.0463
                    SquareYardSurvey = UnitNumberArea * 1195985.2574

                ' Each factor here is the "Square Meter" factor times 1e12. For example,
                ' 247105381.47 acres = 1e12 × 0.00024710538147, and square millimetres reach 1e18.
                Case "Square Megameter"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareMegameter = UnitNumberArea
                    Acre = UnitNumberArea * 247105381.47
                    AcreSurvey = UnitNumberArea * 247104392.02
                    SquareCentimeter = UnitNumberArea * 10000000000000000
                    SquareCityBlockEast = UnitNumberArea * 154440863.42
                    SquareCityBlockMidwest = UnitNumberArea * 98842152.587
                    SquareCityBlockSouth = UnitNumberArea * 38610215.855
                    ' Factors such as 4783960185200 are the Square Meter factors times 1e12 with
                    ' their eleven significant digits kept. That is why they end in runs of zeros
                    ' rather than carrying extra precision.
                    SquareCubit = UnitNumberArea * 4783960185200
                    SquareDecimeter = UnitNumberArea * 100000000000000
                    SquareDekameter = UnitNumberArea * 10000000000
                    SquareFoot = UnitNumberArea * 10763910417000
                    SquareFootSurvey = UnitNumberArea * 10763867316000
                    SquareFurlong = UnitNumberArea * 24710439.365
                    SquareHectometer = UnitNumberArea * 100000000
                    SquareInch = UnitNumberArea * 1550003100000000
                    SquareInchSurvey = UnitNumberArea * 1549996893600000
                    SquareKilometer = UnitNumberArea * 1000000
                    SquareMeter = UnitNumberArea * 1000000000000
                    SquareMile = UnitNumberArea * 386102.15855
                    SquareMileNautical = UnitNumberArea * 291553.3496
                    SquareMileSurvey = UnitNumberArea * 386100.60971
                    SquareMillimeter = UnitNumberArea * 1000000000000000000
                    SquareYard = UnitNumberArea * 1195990046300
                    SquareYardSurvey = UnitNumberArea * 1195985257400

                ' These factors are the base for every metric Case. Multiply by 100 per prefix
                ' step to get the decimeter, dekameter and other Cases.
                Case "Square Meter"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareMeter = UnitNumberArea
                    ' 0.00024710538147 is 1/4046.8564224. Each imperial factor in this Case is
                    ' likewise the reciprocal of the square metres in that unit, for example
                    ' 10.763910417 = 1/0.09290304 and 1550.0031 = 1/0.00064516.
                    Acre = UnitNumberArea * 0.00024710538147
                    AcreSurvey = UnitNumberArea * 0.00024710439202
                    SquareCentimeter = UnitNumberArea * 10000
                    SquareCityBlockEast = UnitNumberArea * 0.00015444086342
                    SquareCityBlockMidwest = UnitNumberArea * 0.000098842152587
                    SquareCityBlockSouth = UnitNumberArea * 0.000038610215855
                    SquareCubit = UnitNumberArea * 4.7839601852
                    SquareDecimeter = UnitNumberArea * 100
                    SquareDekameter = UnitNumberArea * 0.01
                    SquareFoot = UnitNumberArea * 10.763910417
                    SquareFootSurvey = UnitNumberArea * 10.763867316
                    SquareFurlong = UnitNumberArea * 0.000024710439365
                    SquareHectometer = UnitNumberArea * 0.0001
                    SquareInch = UnitNumberArea * 1550.0031
                    SquareInchSurvey = UnitNumberArea * 1549.9968936
                    SquareKilometer = UnitNumberArea * 0.000001
                    SquareMegameter = UnitNumberArea * 0.000000000001
                    SquareMile = UnitNumberArea * 0.00000038610215855
                    SquareMileNautical = UnitNumberArea * 0.0000002915533496
                    SquareMileSurvey = UnitNumberArea * 0.00000038610060971
                    SquareMillimeter = UnitNumberArea * 1000000
                    ' 1.1959900463 = 1/0.83612736, and the 4.7839601852 above = 1/0.20903184.
                    SquareYard = UnitNumberArea * 1.1959900463
                    SquareYardSurvey = UnitNumberArea * 1.1959852574

                ' 27878400 = 5280² square feet per square mile. The 640 acres appear as
                ' 639.99999999 because the factor is rounded.
                Case "Square Mile"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareMile = UnitNumberArea
                    Acre = UnitNumberArea * 639.99999999
                    AcreSurvey = UnitNumberArea * 639.99743733
                    SquareCentimeter = UnitNumberArea * 25899881103
                    ' 400, 256 and 100 are the East, Midwest and South-West blocks per square
                    ' mile. Every block factor elsewhere in the table derives from these counts.
                    SquareCityBlockEast = UnitNumberArea * 400
                    SquareCityBlockMidwest = UnitNumberArea * 256
                    SquareCityBlockSouth = UnitNumberArea * 100
                    ' 12390400 = 27878400 / 2.25, and the 3097600 square yards below = 27878400 /
                    ' 9. The 4014489599.9 square inches stand for 27878400 × 144 = 4014489600 with
                    ' a rounded last place.
                    SquareCubit = UnitNumberArea * 12390400
                    SquareDecimeter = UnitNumberArea * 258998811.03
                    SquareDekameter = UnitNumberArea * 25899.881103
                    SquareFoot = UnitNumberArea * 27878400
                    SquareFootSurvey = UnitNumberArea * 27878288.37
                    SquareFurlong = UnitNumberArea * 63.999744156
                    SquareHectometer = UnitNumberArea * 258.99881103
                    SquareInch = UnitNumberArea * 4014489599.9
                    SquareInchSurvey = UnitNumberArea * 4014473525.3
                    SquareKilometer = UnitNumberArea * 2.5899881103
                    SquareMegameter = UnitNumberArea * 0.0000025899881103
                    ' 2589988.1103 = 27878400 × 0.09290304, cut to eleven significant digits. The
                    ' other metric factors in this Case are this value moved by powers of 100.
                    SquareMeter = UnitNumberArea * 2589988.1103
                    ' 0.75511970898 = 1 / 1.324293338.
                    SquareMileNautical = UnitNumberArea * 0.75511970898
                    SquareMileSurvey = UnitNumberArea * 0.99999598853
                    SquareMillimeter = UnitNumberArea * 2589988110300
                    SquareYard = UnitNumberArea * 3097600
                    SquareYardSurvey = UnitNumberArea * 3097587.5967

                ' 3429904 = 1852², the nautical mile in metres squared. One square nautical mile
                ' is 1.324293338 square statute miles, and this ratio scales the other non-metric
                ' factors in this Case.
                Case "Square Mile (Nautical)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareMileNautical = UnitNumberArea
                    ' 847.54773632 = 3429904 / 4046.8564224. The other non-metric factors divide
                    ' 3429904 by the square metres in each unit, for example 36919179.394 =
                    ' 3429904 / 0.09290304.
                    Acre = UnitNumberArea * 847.54773632
                    AcreSurvey = UnitNumberArea * 847.5443426
                    SquareCentimeter = UnitNumberArea * 34299040000
                    SquareCityBlockEast = UnitNumberArea * 529.7173352
                    SquareCityBlockMidwest = UnitNumberArea * 339.01909453
                    SquareCityBlockSouth = UnitNumberArea * 132.4293338
                    SquareCubit = UnitNumberArea * 16408524.175
                    SquareDecimeter = UnitNumberArea * 342990400
                    SquareDekameter = UnitNumberArea * 34299.04
                    SquareFoot = UnitNumberArea * 36919179.394
                    SquareFootSurvey = UnitNumberArea * 36919031.564
                    SquareFurlong = UnitNumberArea * 84.754434820
                    SquareHectometer = UnitNumberArea * 342.9904
                    SquareInch = UnitNumberArea * 5316361832.7
                    SquareInchSurvey = UnitNumberArea * 5316340545.2
                    SquareKilometer = UnitNumberArea * 3.429904
                    SquareMegameter = UnitNumberArea * 0.000003429904
                    ' The metric factors here have no rounding tail because 3429904 is an integer.
                    ' One square nautical mile therefore shows 3,429,904 m² and 3.429904 km².
                    SquareMeter = UnitNumberArea * 3429904
                    SquareMile = UnitNumberArea * 1.324293338
                    SquareMileSurvey = UnitNumberArea * 1.3242880256
                    SquareMillimeter = UnitNumberArea * 3429904000000
                    SquareYard = UnitNumberArea * 4102131.0438
                    SquareYardSurvey = UnitNumberArea * 4102114.6182

                ' This Case is the reverse of the "Square Mile" survey pair. One survey square
                ' mile is 1.0000040115 square miles and about 640 survey acres.
                Case "Square mile (survey, U.S. statute)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareMileSurvey = UnitNumberArea
                    Acre = UnitNumberArea * 640.00256734
                    AcreSurvey = UnitNumberArea * 640.00000467
                    ' The metric factors take the survey square mile as 2589998.5 m², rounded to
                    ' eight significant digits, and the survey units share that rounding. One
                    ' survey square mile shows 640.00000467 survey acres and 27878400.203 survey
                    ' square feet rather than 640 and 27878400.
                    SquareCentimeter = UnitNumberArea * 25899985000
                    SquareCityBlockEast = UnitNumberArea * 400.00160459
                    SquareCityBlockMidwest = UnitNumberArea * 256.00102694
                    SquareCityBlockSouth = UnitNumberArea * 100.00040115
                    SquareCubit = UnitNumberArea * 12390449.704
                    SquareDecimeter = UnitNumberArea * 258999850
                    SquareDekameter = UnitNumberArea * 25899.985
                    SquareFoot = UnitNumberArea * 27878511.833
                    SquareFootSurvey = UnitNumberArea * 27878400.203
                    SquareFurlong = UnitNumberArea * 64.00000089
                    SquareHectometer = UnitNumberArea * 258.99985
                    SquareInch = UnitNumberArea * 4014505704
                    SquareInchSurvey = UnitNumberArea * 4014489629.3
                    SquareKilometer = UnitNumberArea * 2.5899985
                    SquareMegameter = UnitNumberArea * 0.0000025899985
                    SquareMeter = UnitNumberArea * 2589998.5
                    SquareMile = UnitNumberArea * 1.0000040115
                    SquareMileNautical = UnitNumberArea * 0.75512273813
                    SquareMillimeter = UnitNumberArea * 2589998500000
                    SquareYard = UnitNumberArea * 3097612.4259
                    SquareYardSurvey = UnitNumberArea * 3097600.0226

                ' These are the "Square Centimeter" factors times 0.01. For example, 1 mm² =
                ' 0.0001 dm² = 0.000001 m².
                Case "Square Millimeter"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareMillimeter = UnitNumberArea
                    Acre = UnitNumberArea * 0.00000000024710538147
                    AcreSurvey = UnitNumberArea * 0.00000000024710439202
                    ' A square millimetre is 1e-6 m², so typing 2500 here gives SquareMeter 0.0025
                    ' and SquareCentimeter 25.
                    SquareCentimeter = UnitNumberArea * 0.01
                    SquareCityBlockEast = UnitNumberArea * 0.00000000015444086342
                    SquareCityBlockMidwest = UnitNumberArea * 0.000000000098842152587
                    SquareCityBlockSouth = UnitNumberArea * 0.000000000038610215855
                    SquareCubit = UnitNumberArea * 0.0000047839601852
                    SquareDecimeter = UnitNumberArea * 0.0001
                    SquareDekameter = UnitNumberArea * 0.00000001
                    SquareFoot = UnitNumberArea * 0.000010763910417
                    SquareFootSurvey = UnitNumberArea * 0.000010763867316
                    SquareFurlong = UnitNumberArea * 0.000000000024710439365
                    SquareHectometer = UnitNumberArea * 0.0000000001
                    SquareInch = UnitNumberArea * 0.0015500031
                    SquareInchSurvey = UnitNumberArea * 0.0015499968936
                    SquareKilometer = UnitNumberArea * 0.000000000001
                    SquareMegameter = UnitNumberArea * 0.000000000000000001
                    SquareMeter = UnitNumberArea * 0.000001
                    SquareMile = UnitNumberArea * 0.00000000000038610215855
                    SquareMileNautical = UnitNumberArea * 0.0000000000002915533496
                    SquareMileSurvey = UnitNumberArea * 0.00000000000038610060971
                    SquareYard = UnitNumberArea * 0.0000011959900463
                    SquareYardSurvey = UnitNumberArea * 0.0000011959852574

                ' A square yard is exactly 9 ft², 1296 in² and 4 square cubits. The metric factor
                ' 0.83612736 is 9 × 0.09290304.
                Case "Square Yard"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareYard = UnitNumberArea
                    ' 0.00020661157025 = 1/4840, and the 0.00012913223141 below = 1/7744. These
                    ' are the reciprocals of the square yards in an acre and in an East block.
                    Acre = UnitNumberArea * 0.00020661157025
                    AcreSurvey = UnitNumberArea * 0.00020661074294
                    SquareCentimeter = UnitNumberArea * 8361.2736
                    SquareCityBlockEast = UnitNumberArea * 0.00012913223141
                    SquareCityBlockMidwest = UnitNumberArea * 0.000082644628099
                    SquareCityBlockSouth = UnitNumberArea * 0.000032283057852
                    SquareCubit = UnitNumberArea * 4
                    SquareDecimeter = UnitNumberArea * 83.612736
                    SquareDekameter = UnitNumberArea * 0.0083612736
                    SquareFoot = UnitNumberArea * 9
                    SquareFootSurvey = UnitNumberArea * 8.9999639626
                    SquareFurlong = UnitNumberArea * 0.000020661074431
                    SquareHectometer = UnitNumberArea * 0.000083612736
                    SquareInch = UnitNumberArea * 1296
                    SquareInchSurvey = UnitNumberArea * 1295.9948106
                    SquareKilometer = UnitNumberArea * 0.00000083612736
                    SquareMegameter = UnitNumberArea * 0.00000000000083612736
                    SquareMeter = UnitNumberArea * 0.83612736
                    SquareMile = UnitNumberArea * 0.00000032283057852
                    SquareMileNautical = UnitNumberArea * 0.0000002437757325
                    SquareMileSurvey = UnitNumberArea * 0.00000032282928349
                    SquareMillimeter = UnitNumberArea * 836127.36
                    ' This uses the 0.99999599584 rounding of the survey ratio, like the Square
                    ' Foot Case, rather than the 0.99999599585 used under Acre.
                    SquareYardSurvey = UnitNumberArea * 0.99999599584

                ' 8361.30708 = 9 × 929.03412, the survey square foot scaled to a survey square
                ' yard. The international factors here are the Square Yard factors times
                ' 1.0000040042, for example 9 × 1.0000040042 ≈ 9.0000360376 ft².
                Case "Square Yard (Survey)"
                    UnitNumberArea = Decimal.Parse(TxtUnitNumberArea.Text, Globalization.CultureInfo.InvariantCulture)
                    SquareYardSurvey = UnitNumberArea
                    Acre = UnitNumberArea * 0.00020661239756
                    AcreSurvey = UnitNumberArea * 0.00020661157025
                    SquareCentimeter = UnitNumberArea * 8361.30708
                    SquareCityBlockEast = UnitNumberArea * 0.00012913274847
                    SquareCityBlockMidwest = UnitNumberArea * 0.000082644959023
                    SquareCityBlockSouth = UnitNumberArea * 0.000032283187119
                    SquareCubit = UnitNumberArea * 4.0000160167
                    SquareDecimeter = UnitNumberArea * 83.6130708
                    SquareDekameter = UnitNumberArea * 0.00836130708
                    SquareFoot = UnitNumberArea * 9.0000360376
                    SquareFootSurvey = UnitNumberArea * 9
                    SquareFurlong = UnitNumberArea * 0.000020661157161
                    SquareHectometer = UnitNumberArea * 0.0000836130708
                    SquareInch = UnitNumberArea * 1296.0051894
                    SquareInchSurvey = UnitNumberArea * 1296
                    SquareKilometer = UnitNumberArea * 0.000000836130708
                    SquareMegameter = UnitNumberArea * 0.000000000000836130708
                    SquareMeter = UnitNumberArea * 0.836130708
                    SquareMile = UnitNumberArea * 0.00000032283187119
                    SquareMileNautical = UnitNumberArea * 0.00000024377670862
                    ' This is the reciprocal of 3097600.0226 from the survey-mile Case, not of an
                    ' exact 3097600, so it shares that Case's rounding.
                    SquareMileSurvey = UnitNumberArea * 0.000000322830576160
                    SquareMillimeter = UnitNumberArea * 836130.708
                    SquareYard = UnitNumberArea * 1.0000040042

            End Select

            ' All 24 boxes use the same format string, so any change has to be repeated on every
            ' line. The "0" before the point keeps a leading zero, so 0.0015625 shows as
            ' "0.0015625" and not ".0015625". The 30 "#" after the point show up to 30 decimals
            ' and drop trailing zeros, so 43560 shows with no decimal part. A value that needs
            ' more than 30 decimals to reach its first digit shows as 0. The source unit's own box
            ' is refilled as well, with the typed value in this format.
            TxtAcre.Text = Acre.ToString("#,##0.##############################")
            ' The format call passes no culture, so group and decimal separators follow the
            ' current culture, while input is parsed with the invariant culture's point. Under a
            ' culture that writes decimals with a comma, the results show commas.
            TxtAcreSurvey.Text = AcreSurvey.ToString("#,##0.##############################")
            TxtSquareCentimeter.Text = SquareCentimeter.ToString("#,##0.##############################")
            TxtCityBlockEast.Text = SquareCityBlockEast.ToString("#,##0.##############################")
            TxtCityBlockMidwest.Text = SquareCityBlockMidwest.ToString("#,##0.##############################")
            TxtCityBlockSouth.Text = SquareCityBlockSouth.ToString("#,##0.##############################")
            TxtSquareCubit.Text = SquareCubit.ToString("#,##0.##############################")
            TxtSquareDecimeter.Text = SquareDecimeter.ToString("#,##0.##############################")
            ' Each output line pairs a member with a box only by being written next to it, as
            ' TxtSquareDekamter receives SquareDekameter. Nothing checks that pairing, so a
            ' crossed pair would put one unit's value in another unit's box.
            TxtSquareDekamter.Text = SquareDekameter.ToString("#,##0.##############################")
            TxtSquareFoot.Text = SquareFoot.ToString("#,##0.##############################")
            TxtSquareFootSurvey.Text = SquareFootSurvey.ToString("#,##0.##############################")
            TxtSquareFurlong.Text = SquareFurlong.ToString("#,##0.##############################")
            TxtSquareHectometer.Text = SquareHectometer.ToString("#,##0.##############################")
            TxtSquareInch.Text = SquareInch.ToString("#,##0.##############################")
            TxtSquareInchSurvey.Text = SquareInchSurvey.ToString("#,##0.##############################")
            TxtSquareKilometer.Text = SquareKilometer.ToString("#,##0.##############################")
            ' A small value such as 4.0468564224E-09 square megameters per acre appears in full as
            ' 0.0000000040468564224, because this custom format has no exponent section.
            TxtSquareMegameter.Text = SquareMegameter.ToString("#,##0.##############################")
            TxtSquareMeter.Text = SquareMeter.ToString("#,##0.##############################")
            TxtSquareMile.Text = SquareMile.ToString("#,##0.##############################")
            TxtSquareMileNautical.Text = SquareMileNautical.ToString("#,##0.##############################")
            TxtSquareMileSurvey.Text = SquareMileSurvey.ToString("#,##0.##############################")
            ' Large results keep every group separator, so 1 square megameter shows
            ' 1,000,000,000,000,000,000 square millimetres.
            TxtSquareMillimeter.Text = SquareMillimeter.ToString("#,##0.##############################")
            TxtSquareYard.Text = SquareYard.ToString("#,##0.##############################")
            ' After this line the handler returns without clearing any member. Pressing the
            ' trigger key again on unchanged text therefore recomputes and writes the same values.
            TxtSquareYardSurvey.Text = SquareYardSurvey.ToString("#,##0.##############################")

        End If
    End Sub


End Class
