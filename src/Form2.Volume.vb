Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Conversion runs only from this handler. A key that is not a digit, backspace or point takes
    ''' the box text and the unit shown in the combo. It sets the field of that unit to the parsed
    ''' number, derives the other fifteen unit fields from it with fixed factors, and writes all
    ''' sixteen fields back. The fields keep their values between presses, so a later press starts
    ''' from whatever the last conversion left in them.
    ''' </summary>
    Private Sub TxtUnitNumberVolume_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUnitNumberVolume.KeyPress

        ' This runs on every key, digits included, before the filter below. Typing with no unit
        ' chosen therefore selects Ounce.
        If ChoiceVolume = "" Then
            ' Setting the combo text keeps the shown unit in step with the field. The conversion
            ' below reads the combo again, so the combo text is what finally decides the unit.
            CmbChoiceVolume.Text = "Ounce"
            ChoiceVolume = "Ounce"
        End If

        ' Only digits 0 to 9, backspace and '.' reach the box; these keys are passed through and
        ' never trigger a conversion. Every other key, such as Enter, is swallowed and recomputes
        ' all sixteen boxes.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            ' Leaving Handled False lets the text box insert the character as usual, so a point
            ' can be typed more than once. The parse check below is what rejects such text.
            e.Handled = False
        Else
            ' Handled True keeps the trigger key itself out of the text, so pressing Enter or a
            ' letter never changes the number being converted.
            e.Handled = True
            ' An empty or blank box becomes "1", so pressing a trigger key with nothing typed
            ' shows the equivalents of one unit.
            If String.IsNullOrWhiteSpace(TxtUnitNumberVolume.Text) Then
                ' The "1" is written into the box itself, so it stays visible and is the text the
                ' cases below parse.
                TxtUnitNumberVolume.Text = "1"
            End If
            ' Text that is no number, such as "." or "1..2", converts nothing.
            If Not Decimal.TryParse(TxtUnitNumberVolume.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, Nothing) Then Exit Sub
            ' The unit is reread from the combo at conversion time, so the value stored by the
            ' selection handler is overwritten here.
            ChoiceVolume = CmbChoiceVolume.Text
            ' Each Case label must match the combo item text exactly. If the text matches no
            ' label, no field is reassigned and the values from the previous conversion are shown
            ' again.
            Select Case ChoiceVolume
                Case "Barrell (US Liquid)"
                    ' The box text is read as a Decimal with "." as its point, whatever the culture.
                    ' Every Case repeats this, because the input is only read after the unit is
                    ' known.
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    ' The field of the chosen unit takes the parsed input unchanged (FluidOunce
                    ' for the Ounce choice), so that unit's own box shows the typed number again,
                    ' only reformatted.
                    Barrell = UnitNumberVolume
                    ' The Double literal makes this product a Double, which is narrowed back to
                    ' Decimal on assignment. Results therefore carry Double precision, and a
                    ' product outside Decimal's range of about 7.9 × 10^28 throws
                    ' OverflowException.
                    Cup = Barrell * 504.00000002
                    ' Worked example: a drum is 55 gal in this table, so 31.5 / 55 = 0.572727…
                    ' drums per barrel.
                    Drum = Barrell * 0.57272727275
                    ' Worked example: with a fifth at 0.2 gal, 31.5 / 0.2 = 157.5 fifths per
                    ' barrel.
                    Fifth = Barrell * 157.50000001
                    Gallon = Barrell * 31.500000001
                    ' Worked example: 31.5 gal × 128 fl oz per gal = 4032 fl oz per barrel. Shot
                    ' reuses this factor two lines down.
                    FluidOunce = Barrell * 4032.0000001
                    Pint = Barrell * 252.00000001
                    ' An integer literal keeps the product in Decimal arithmetic, unlike the
                    ' Double factors around it.
                    Quart = Barrell * 126
                    Shot = Barrell * 4032.0000001
                    ' Worked example: 4032 fl oz × 6 tsp per fl oz = 24192, and 4032 × 2 tbsp per
                    ' fl oz gives the 8064 below.
                    Teaspoon = Barrell * 24192.000001
                    Tablespoon = Barrell * 8064.0000004

                    ' Worked example: 1 barrel = 31.5 gal × 3.785411784 L = 119.2404712 L. The
                    ' other metric factors shift this by powers of ten.
                    Microliter = Barrell * 119240471.2
                    Milliliter = Barrell * 119240.4712
                    Liter = Barrell * 119.2404712
                    Kiloliter = Barrell * 0.1192404712
                    Megaliter = Barrell * 0.0001192404712
                Case "Cup"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Cup = UnitNumberVolume
                    ' Worked example: a barrel holds 504 cups, so 1 / 504 ≈ 0.0019841 barrels per
                    ' cup.
                    Barrell = Cup * 0.0019841269841
                    ' Worked example: 1 / (55 × 16) = 1 / 880 ≈ 0.0011364 drums per cup.
                    Drum = Cup * 0.0011363636364
                    ' Worked example: 0.0625 gal per cup / 0.2 gal per fifth = 0.3125 fifths per
                    ' cup.
                    Fifth = Cup * 0.3125
                    Gallon = Cup * 0.0625
                    ' The integer factors 8, 48 and 16 in this case keep those products in Decimal
                    ' arithmetic, so 3 cups gives exactly 24 fl oz.
                    FluidOunce = Cup * 8
                    Pint = Cup * 0.5
                    Quart = Cup * 0.25
                    Shot = Cup * 7.9999999999
                    Teaspoon = Cup * 48
                    Tablespoon = Cup * 16

                    ' Worked example: 1 cup = 1/16 gal, and 3.785411784 / 16 = 0.2365882365 L.
                    Microliter = Cup * 236588.2365
                    Milliliter = Cup * 236.5882365
                    Liter = Cup * 0.2365882365
                    Kiloliter = Cup * 0.0002365882365
                    Megaliter = Cup * 0.0000002365882365
                Case "Drum (US Petroleum)"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Drum = UnitNumberVolume
                    ' Worked example: 55 / 31.5 ≈ 1.746031746 barrels per drum.
                    Barrell = Drum * 1.746031746
                    ' Worked example: 55 gal × 16 cups per gal = 880. The pint, quart, teaspoon
                    ' and tablespoon factors scale the same 55 gal by 8, 4, 768 and 256.
                    Cup = Drum * 880
                    Fifth = Drum * 275
                    Gallon = Drum * 55
                    FluidOunce = Drum * 7039.9999999
                    Pint = Drum * 440
                    Quart = Drum * 220
                    Shot = Drum * 7039.9999999
                    Teaspoon = Drum * 42240
                    Tablespoon = Drum * 14080

                    ' The microliter and milliliter factors are the liter factor below times 10^6
                    ' and 10^3.
                    Microliter = Drum * 208197648.12
                    Milliliter = Drum * 208197.64812
                    ' Worked example: 55 gal × 3.785411784 = 208.19764812 L.
                    Liter = Drum * 208.19764812
                    Kiloliter = Drum * 0.20819764812
                    Megaliter = Drum * 0.00020819764812
                Case "Fifth"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Fifth = UnitNumberVolume
                    ' Worked example: 0.2 / 31.5 ≈ 0.0063492 barrels per fifth.
                    Barrell = Fifth * 0.006349206349
                    ' Worked example: 0.2 gal × 16 cups per gal = 3.2 cups per fifth.
                    Cup = Fifth * 3.2
                    Drum = Fifth * 0.0036363636364
                    ' Worked example: a fifth is 0.2 gal here, so 1 fifth = 25.6 fl oz and
                    ' 0.7570823568 L.
                    Gallon = Fifth * 0.2
                    FluidOunce = Fifth * 25.6
                    Pint = Fifth * 1.6
                    Quart = Fifth * 0.8
                    Shot = Fifth * 25.6
                    Teaspoon = Fifth * 153.6
                    ' Worked example: 25.6 fl oz × 2 = 51.2 tbsp, and the teaspoon factor above is
                    ' 25.6 × 6 = 153.6.
                    Tablespoon = Fifth * 51.200000001

                    ' Worked example: 0.2 × 3.785411784 L = 0.7570823568 L, which this line
                    ' expresses as 757082.3568 µL.
                    Microliter = Fifth * 757082.3568
                    Milliliter = Fifth * 757.0823568
                    Liter = Fifth * 0.7570823568
                    Kiloliter = Fifth * 0.0007570823568
                    Megaliter = Fifth * 0.0000007570823568
                ' The gallon ratios in this case reappear in other cases scaled by that unit's
                ' gallon count. For example, a quart's 0.25 gal × 16 gives the 4 cups per quart
                ' used in the Quart case.
                Case "Gallon"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Gallon = UnitNumberVolume
                    ' Worked example: 1 / 31.5 ≈ 0.0317460 barrels per gallon, and 1 / 55 ≈
                    ' 0.0181818 drums per gallon two lines down.
                    Barrell = Gallon * 0.031746031745
                    Cup = Gallon * 16
                    Drum = Gallon * 0.018181818182
                    Fifth = Gallon * 5
                    FluidOunce = Gallon * 128
                    Pint = Gallon * 8
                    Quart = Gallon * 4
                    Shot = Gallon * 128
                    Teaspoon = Gallon * 767.99999999
                    Tablespoon = Gallon * 256

                    ' The metric factors in the US-unit cases derive from 3.785411784 L per
                    ' gallon. Here it is scaled from 10^6 for microliters down to 10^-6 for
                    ' megaliters.
                    Microliter = Gallon * 3785411.784
                    Milliliter = Gallon * 3785.411784
                    Liter = Gallon * 3.785411784
                    Kiloliter = Gallon * 0.003785411784
                    Megaliter = Gallon * 0.000003785411784
                Case "Ounce"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    ' The Ounce choice fills FluidOunce. The Ounce field is never assigned in this
                    ' handler.
                    FluidOunce = UnitNumberVolume
                    ' Worked example: 1 / 4032 fl oz per barrel ≈ 0.000248016.
                    Barrell = FluidOunce * 0.00024801587301
                    Cup = FluidOunce * 0.125
                    Drum = FluidOunce * 0.00014204545455
                    ' Worked example: 1 / 25.6 = 0.0390625 fifths and 1 / 128 = 0.0078125 gal per
                    ' fluid ounce.
                    Fifth = FluidOunce * 0.039062500001
                    Gallon = FluidOunce * 0.0078125000001
                    Pint = FluidOunce * 0.0625
                    Quart = FluidOunce * 0.03125
                    ' A shot equals one fluid ounce in this table. The Shot case below uses the
                    ' same factors with the roles of the two units swapped.
                    Shot = FluidOunce * 1
                    Teaspoon = FluidOunce * 6
                    Tablespoon = FluidOunce * 2.0000000001

                    ' Worked example: 3.785411784 L / 128 ≈ 0.029573529563 L, that is 29.573529563
                    ' mL per fluid ounce.
                    Microliter = FluidOunce * 29573.529563
                    Milliliter = FluidOunce * 29.573529563
                    Liter = FluidOunce * 0.029573529563
                    Kiloliter = FluidOunce * 0.000029573529563
                    Megaliter = FluidOunce * 0.000000029573529563
                Case "Pint"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Pint = UnitNumberVolume
                    ' Worked example: 1 / 252 pints per barrel ≈ 0.0039683.
                    Barrell = Pint * 0.0039682539681
                    Cup = Pint * 2
                    Drum = Pint * 0.0022727272727
                    ' Worked example: 0.125 gal / 0.2 gal = 0.625 fifths per pint.
                    Fifth = Pint * 0.625
                    Gallon = Pint * 0.125
                    FluidOunce = Pint * 16
                    Quart = Pint * 0.5
                    Shot = Pint * 16
                    Teaspoon = Pint * 95.999999999
                    Tablespoon = Pint * 32

                    ' Worked example: 3.785411784 / 8 = 0.473176473 L per pint.
                    Microliter = Pint * 473176.473
                    Milliliter = Pint * 473.176473
                    Liter = Pint * 0.473176473
                    Kiloliter = Pint * 0.000473176473
                    Megaliter = Pint * 0.000000473176473
                Case "Quart"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Quart = UnitNumberVolume
                    ' Worked example: 1 / 126 ≈ 0.0079365 barrels per quart. 126 is the integer
                    ' factor the barrel case uses for quarts.
                    Barrell = Quart * 0.0079365079362
                    Cup = Quart * 4
                    Drum = Quart * 0.0045454545455
                    ' Worked example: 0.25 gal / 0.2 gal = 1.25 fifths per quart.
                    Fifth = Quart * 1.25
                    Gallon = Quart * 0.25
                    FluidOunce = Quart * 32
                    Pint = Quart * 2
                    Shot = Quart * 32
                    Teaspoon = Quart * 192
                    Tablespoon = Quart * 64.000000001

                    ' Worked example: 3.785411784 / 4 = 0.946352946 L per quart.
                    Microliter = Quart * 946352.946
                    Milliliter = Quart * 946.352946
                    Liter = Quart * 0.946352946
                    Kiloliter = Quart * 0.000946352946
                    Megaliter = Quart * 0.000000946352946
                ' With the same factors as the Ounce case, a number entered as shots and the same
                ' number entered as ounces fill every box with identical values.
                Case "Shot"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Shot = UnitNumberVolume
                    Barrell = Shot * 0.00024801587301
                    Cup = Shot * 0.125
                    Drum = Shot * 0.00014204545455
                    Fifth = Shot * 0.039062500001
                    Gallon = Shot * 0.0078125000001
                    Pint = Shot * 0.0625
                    Quart = Shot * 0.03125
                    FluidOunce = Shot * 1
                    Teaspoon = Shot * 6
                    Tablespoon = Shot * 2.0000000001

                    Microliter = Shot * 29573.529563
                    Milliliter = Shot * 29.573529563
                    Liter = Shot * 0.029573529563
                    Kiloliter = Shot * 0.000029573529563
                    Megaliter = Shot * 0.000000029573529563
                Case "Teaspoon"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Teaspoon = UnitNumberVolume
                    ' Worked example: 1 / 24192 teaspoons per barrel ≈ 0.0000413360.
                    Barrell = Teaspoon * 0.000041335978835
                    Cup = Teaspoon * 0.020833333334
                    Drum = Teaspoon * 0.000023674242424
                    Fifth = Teaspoon * 0.0065104166667
                    Gallon = Teaspoon * 0.0013020833333
                    ' Worked example: a teaspoon is 1/6 fl oz and 1/3 tbsp, written with 11
                    ' decimals here and on the last factor of this group.
                    FluidOunce = Teaspoon * 0.16666666667
                    Pint = Teaspoon * 0.010416666667
                    Quart = Teaspoon * 0.0052083333334
                    Shot = Teaspoon * 0.16666666667
                    Tablespoon = Teaspoon * 0.33333333334

                    ' Worked example: 29.573529563 mL / 6 ≈ 4.9289215938 mL per teaspoon.
                    Microliter = Teaspoon * 4928.9215938
                    Milliliter = Teaspoon * 4.9289215938
                    Liter = Teaspoon * 0.0049289215938
                    Kiloliter = Teaspoon * 0.0000049289215938
                    Megaliter = Teaspoon * 0.0000000049289215938
                Case "Tablespoon"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Tablespoon = UnitNumberVolume
                    ' Worked example: 1 / 8064 tablespoons per barrel ≈ 0.000124008.
                    Barrell = Tablespoon * 0.0001240079365
                    Cup = Tablespoon * 0.0625
                    Drum = Tablespoon * 0.000071022727272
                    ' Worked example: 0.0625 cups per tablespoon × 0.3125 fifths per cup =
                    ' 0.01953125 fifths per tablespoon.
                    Fifth = Tablespoon * 0.01953125
                    Gallon = Tablespoon * 0.0039062499999
                    FluidOunce = Tablespoon * 0.49999999998
                    Pint = Tablespoon * 0.031249999999
                    Quart = Tablespoon * 0.015625
                    Shot = Tablespoon * 0.49999999998
                    Teaspoon = Tablespoon * 2.9999999999

                    ' Worked example: 29.573529563 mL / 2 ≈ 14.786764781 mL per tablespoon.
                    Microliter = Tablespoon * 14786.764781
                    Milliliter = Tablespoon * 14.786764781
                    Liter = Tablespoon * 0.014786764781
                    Kiloliter = Tablespoon * 0.000014786764781
                    Megaliter = Tablespoon * 0.000000014786764781
                ' These factors are the Liter factors × 10^-6. For example, 0.26417205236 gal per
                ' liter becomes 0.00000026417205236 gal per microliter.
                Case "Microliter"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Microliter = UnitNumberVolume
                    Barrell = Microliter * 0.0000000083864143603
                    Cup = Microliter * 0.0000042267528377
                    Drum = Microliter * 0.0000000048031282247
                    Fifth = Microliter * 0.0000013208602618
                    Gallon = Microliter * 0.00000026417205236
                    FluidOunce = Microliter * 0.000033814022701
                    Pint = Microliter * 0.0000021133764189
                    Quart = Microliter * 0.0000010566882094
                    Shot = Microliter * 0.000033814022701
                    Teaspoon = Microliter * 0.00020288413621
                    Tablespoon = Microliter * 0.000067628045405

                    ' The metric-to-metric factors are powers of ten. 1 mL = 1000 µL, so 2500 µL
                    ' gives 2.5 mL.
                    Milliliter = Microliter * 0.001
                    Liter = Microliter * 0.000001
                    Kiloliter = Microliter * 0.000000001
                    Megaliter = Microliter * 0.000000000001
                ' The milliliter factors are the Liter factors × 0.001. For example, 0.26417205236
                ' gal per liter becomes 0.00026417205236 gal per milliliter.
                Case "Milliliter"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Milliliter = UnitNumberVolume
                    Barrell = Milliliter * 0.0000083864143603
                    Cup = Milliliter * 0.0042267528377
                    Drum = Milliliter * 0.0000048031282247
                    Fifth = Milliliter * 0.0013208602618
                    Gallon = Milliliter * 0.00026417205236
                    FluidOunce = Milliliter * 0.033814022701
                    Pint = Milliliter * 0.0021133764189
                    Quart = Milliliter * 0.0010566882094
                    Shot = Milliliter * 0.033814022701
                    Teaspoon = Milliliter * 0.20288413621
                    Tablespoon = Milliliter * 0.067628045405

                    ' Integer factors such as 1000 keep the product in Decimal, so 1.5 mL gives
                    ' exactly 1500 µL.
                    Microliter = Milliliter * 1000
                    Liter = Milliliter * 0.001
                    Kiloliter = Milliliter * 0.000001
                    Megaliter = Milliliter * 0.000000001
                ' Liter is the reference for the metric cases. Each US factor here is the count of
                ' that unit in one liter, and the other metric cases scale these by powers of ten.
                Case "Liter"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Liter = UnitNumberVolume
                    Barrell = Liter * 0.0083864143603
                    Cup = Liter * 4.2267528377
                    Drum = Liter * 0.0048031282247
                    Fifth = Liter * 1.3208602618
                    ' Worked example: 1 / 3.785411784 ≈ 0.26417205236 gal per liter. The
                    ' fluid-ounce factor is that times 128, about 33.814022701, and the barrel
                    ' factor is that divided by 31.5.
                    Gallon = Liter * 0.26417205236
                    FluidOunce = Liter * 33.814022701
                    Pint = Liter * 2.1133764189
                    Quart = Liter * 1.0566882094
                    Shot = Liter * 33.814022701
                    Teaspoon = Liter * 202.88413621
                    Tablespoon = Liter * 67.628045405

                    ' 1000000 is an Integer literal, so this product stays in Decimal arithmetic.
                    Microliter = Liter * 1000000
                    Milliliter = Liter * 1000
                    Kiloliter = Liter * 0.001
                    Megaliter = Liter * 0.000001
                Case "Kiloliter"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Kiloliter = UnitNumberVolume
                    ' These factors are the Liter factors × 1000. For example, 0.26417205236 gal
                    ' per liter becomes 264.17205236 gal per kiloliter.
                    Barrell = Kiloliter * 8.3864143603
                    Cup = Kiloliter * 4226.7528377
                    Drum = Kiloliter * 4.8031282247
                    Fifth = Kiloliter * 1320.8602618
                    Gallon = Kiloliter * 264.17205236
                    FluidOunce = Kiloliter * 33814.022701
                    Pint = Kiloliter * 2113.3764189
                    Quart = Kiloliter * 1056.6882094
                    Shot = Kiloliter * 33814.022701
                    Teaspoon = Kiloliter * 202884.13621
                    Tablespoon = Kiloliter * 67628.045405

                    ' 1000000000 still fits an Integer literal, so kiloliters to microliters stays
                    ' in Decimal arithmetic: 1 kL gives exactly 1,000,000,000 µL.
                    Microliter = Kiloliter * 1000000000
                    Milliliter = Kiloliter * 1000000
                    Liter = Kiloliter * 1000
                    Megaliter = Kiloliter * 0.001
                ' The megaliter factors are the Liter factors × 10^6. For example, 0.26417205236
                ' gal per liter becomes 264172.05236 gal per megaliter.
                Case "Megaliter"
                    UnitNumberVolume = Decimal.Parse(TxtUnitNumberVolume.Text, Globalization.CultureInfo.InvariantCulture)
                    Megaliter = UnitNumberVolume
                    Barrell = Megaliter * 8386.4143603
                    Cup = Megaliter * 4226752.8377
                    Drum = Megaliter * 4803.1282247
                    Fifth = Megaliter * 1320860.2618
                    Gallon = Megaliter * 264172.05236
                    FluidOunce = Megaliter * 33814022.701
                    Pint = Megaliter * 2113376.4189
                    Quart = Megaliter * 1056688.2094
                    Shot = Megaliter * 33814022.701
                    Teaspoon = Megaliter * 202884136.21
                    Tablespoon = Megaliter * 67628045.405

                    ' Microliters are the input × 10^12. An input above about 7.9 × 10^16
                    ' megaliters exceeds Decimal's range and throws OverflowException.
                    Microliter = Megaliter * 1000000000000
                    ' These integer literals keep the products in Decimal, so 2.5 ML gives exactly
                    ' 2,500,000,000 mL and 2,500,000 L.
                    Milliliter = Megaliter * 1000000000
                    Liter = Megaliter * 1000000
                    Kiloliter = Megaliter * 1000
            End Select
            ' "##0" keeps at least one integer digit, so 0.5 shows as "0.5". The 30 '#' after the
            ' point show up to 30 decimals with trailing zeros dropped, although Decimal holds at
            ' most 28. Output follows the current culture's separators.
            TxtBarrell.Text = Barrell.ToString("#,##0.##############################")
            TxtCup.Text = Cup.ToString("#,##0.##############################")
            TxtDrum.Text = Drum.ToString("#,##0.##############################")
            TxtFifth.Text = Fifth.ToString("#,##0.##############################")
            TxtGallon.Text = Gallon.ToString("#,##0.##############################")
            TxtFluidOunce.Text = FluidOunce.ToString("#,##0.##############################")
            TxtPint.Text = Pint.ToString("#,##0.##############################")
            TxtQuart.Text = Quart.ToString("#,##0.##############################")
            TxtShot.Text = Shot.ToString("#,##0.##############################")
            TxtTeaspoon.Text = Teaspoon.ToString("#,##0.##############################")
            TxtTablespoon.Text = Tablespoon.ToString("#,##0.##############################")
            TxtMicroliter.Text = Microliter.ToString("#,##0.##############################")
            TxtMilliliter.Text = Milliliter.ToString("#,##0.##############################")
            TxtLiter.Text = Liter.ToString("#,##0.##############################")
            TxtKiloliter.Text = Kiloliter.ToString("#,##0.##############################")
            ' The megaliter box is written last. Nothing here touches the input box, so the typed
            ' text stays as entered while its unit's box shows the parsed value.
            TxtMegaliter.Text = Megaliter.ToString("#,##0.##############################")
        End If
    End Sub

    ''' <summary>
    ''' Picking a unit only records the choice and does not recompute the boxes. The displayed
    ''' values refresh on the next key that is not a digit, backspace or point.
    ''' </summary>
    Private Sub CmbChoiceVolume_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbChoiceVolume.SelectedIndexChanged

        ' The stored value matters to the empty-choice test in the key handler: once any unit has
        ' been picked, typing no longer forces Ounce. The key handler still rereads the combo text
        ' itself before converting.
        ChoiceVolume = CmbChoiceVolume.Text

    End Sub


    ''' <summary>
    ''' Button1 only calls Show on Browser; nothing typed or converted on this form is handed to it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Browser.Show()
    End Sub

    ''' <summary>
    ''' Like the volume selection, this only stores the combo text in ChoiceSpeed and starts no
    ''' conversion.
    ''' </summary>
    Private Sub CmbChoiceSpeed_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbChoiceSpeed.SelectedIndexChanged
        ChoiceSpeed = CmbChoiceSpeed.Text
    End Sub
End Class
