' Converts a length typed into one box into nine units, from inch to kilometer, and writes each
' result into its own text box. Editing keys pass through to the box. Any other key, such as
' Enter, is swallowed and starts the conversion, using the unit chosen in the combo box. Every
' unit's value is stored in form fields before it is formatted, so each result box keeps the last
' successful conversion until the next one. The menu handlers close the form, show the about box,
' or open the help file in the Windows help viewer.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each keypress either edits the number or runs one conversion. The chosen case parses the
    ''' input once, assigns it to its own unit, and derives the other eight from that one value, so
    ''' no result is computed from another derived result.
    ''' </summary>
    Private Sub TxtUnitNumberLength_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUnitNumberLength.KeyPress
        ' With no unit picked yet, Inch is set in both the combo box and the field, so the first
        ' conversion has a unit to work with.
        If ChoiceLength = "" Then
            CmbChoiceLength.Text = "Inch"
            ChoiceLength = "Inch"
        End If
        ' The digits 0 to 9 lie between "/" and ":"; they, Backspace and the point edit the box.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            ' Letting the key through leaves the text to the box, and no conversion runs for these
            ' keys.
            e.Handled = False
        Else
            ' Any other key is swallowed, so letters never reach the box, and it serves as the
            ' signal to convert.
            e.Handled = True
            If String.IsNullOrWhiteSpace(TxtUnitNumberLength.Text) Then
                ' An empty box counts as one, so pressing Enter on a blank box converts one of the
                ' chosen unit, and the "1" stays in the box.
                TxtUnitNumberLength.Text = "1"
            End If
            ' Text that is no number, such as "." or "1..2", converts nothing.
            If Not Decimal.TryParse(TxtUnitNumberLength.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, Nothing) Then Exit Sub
            ' The unit is read again from the combo box here, so a unit picked since the last
            ' conversion takes effect. If that text matches none of the nine cases, no field
            ' changes and the boxes below are rewritten with the previous results.
            ChoiceLength = CmbChoiceLength.Text
            Select Case ChoiceLength
                Case "Inch"
                    ' The String is read as a Decimal with "." as its point. The factors below
                    ' are Double literals, so each product is worked out in Double and converted
                    ' back to Decimal on assignment.
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Inch = UnitNumberLength
                    ' Worked example: 36 inches gives Foot 3, Yard 1 and Meter 0.9144.
                    Foot = Inch / 12
                    Yard = Inch / 36
                    Mile = Inch / 63360
                    Millimeter = Inch * 25.4
                    Centimeter = Inch * 2.54
                    Decimeter = Inch * 0.254
                    Meter = Inch * 0.0254
                    Kilometer = Inch * 0.0000254
                Case "Foot"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Foot = UnitNumberLength
                    Inch = Foot * 12
                    Yard = Foot / 3
                    Mile = Foot / 5280
                    Millimeter = Foot * 304.8
                    Centimeter = Foot * 30.48
                    Decimeter = Foot * 3.048
                    Meter = Foot * 0.3048
                    Kilometer = Foot * 0.0003048
                Case "Yard"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Yard = UnitNumberLength
                    Inch = Yard * 36
                    Foot = Yard * 3
                    Mile = Yard / 1760
                    Millimeter = Yard * 914.4
                    Centimeter = Yard * 91.44
                    Decimeter = Yard * 9.144
                    Meter = Yard * 0.9144
                    Kilometer = Yard * 0.0009144
                Case "Mile"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Mile = UnitNumberLength
                    Inch = Mile * 63360
                    Foot = Mile * 5280
                    Yard = Mile * 1760
                    ' The metric factors for a mile are exact, since a mile is 63,360 inches of
                    ' 25.4 mm each, which gives 1,609,344 mm.
                    Millimeter = Mile * 1609344
                    Centimeter = Mile * 160934.4
                    Decimeter = Mile * 16093.44
                    Meter = Mile * 1609.344
                    Kilometer = Mile * 1.609344
                Case "Millimeter"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Millimeter = UnitNumberLength
                    ' These imperial factors are truncated decimals of 1/25.4 and its powers of
                    ' ten, so 25.4 mm converts to about 0.999999999996 inch rather than exactly 1.
                    Inch = Millimeter * 0.03937007874
                    Foot = Millimeter * 0.003280839895
                    Yard = Millimeter * 0.0010936132983
                    Mile = Millimeter * 0.00000062137119224
                    Centimeter = Millimeter * 0.1
                    Decimeter = Millimeter * 0.01
                    Meter = Millimeter * 0.001
                    Kilometer = Millimeter * 0.000001
                Case "Centimeter"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Centimeter = UnitNumberLength
                    Inch = Centimeter * 0.3937007874
                    Foot = Centimeter * 0.03280839895
                    Yard = Centimeter * 0.010936132983
                    Mile = Centimeter * 0.0000062137119224
                    Millimeter = Centimeter * 10
                    Decimeter = Centimeter * 0.1
                    Meter = Centimeter * 0.01
                    Kilometer = Centimeter * 0.00001
                Case "Decimeter"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Decimeter = UnitNumberLength
                    Inch = Decimeter * 3.937007874
                    Foot = Decimeter * 0.3280839895
                    Yard = Decimeter * 0.10936132983
                    Mile = Decimeter * 0.000062137119224
                    Millimeter = Decimeter * 100
                    Centimeter = Decimeter * 10
                    Meter = Decimeter * 0.1
                    Kilometer = Decimeter * 0.0001
                Case "Meter"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Meter = UnitNumberLength
                    ' Worked example: 1 meter gives 39.37007874 inches, 1.0936132983 yards and
                    ' 1000 millimeters.
                    Inch = Meter * 39.37007874
                    Foot = Meter * 3.280839895
                    Yard = Meter * 1.0936132983
                    Mile = Meter * 0.00062137119224
                    Millimeter = Meter * 1000
                    Centimeter = Meter * 100
                    Decimeter = Meter * 10
                    Kilometer = Meter * 0.001
                Case "Kilometer"
                    UnitNumberLength = Decimal.Parse(TxtUnitNumberLength.Text, Globalization.CultureInfo.InvariantCulture)
                    Kilometer = UnitNumberLength
                    Inch = Kilometer * 39370.07874
                    Foot = Kilometer * 3280.839895
                    Yard = Kilometer * 1093.6132983
                    Mile = Kilometer * 0.62137119224
                    Millimeter = Kilometer * 1000000
                    Centimeter = Kilometer * 100000
                    Decimeter = Kilometer * 10000
                    Meter = Kilometer * 1000
            End Select
            ' The format groups thousands, keeps at least one digit before the point and up to
            ' thirty after it, and drops trailing zeros, so 1234.5 shows as "1,234.5". No culture
            ' is passed, so the current culture picks the separators, while the input is always
            ' parsed with the invariant one.
            TxtInch.Text = (Inch.ToString("#,##0.##############################"))
            TxtFoot.Text = (Foot.ToString("#,##0.##############################"))
            TxtYard.Text = (Yard.ToString("#,##0.##############################"))
            TxtMile.Text = (Mile.ToString("#,##0.##############################"))
            TxtMillimeter.Text = (Millimeter.ToString("#,##0.##############################"))
            TxtCentimeter.Text = (Centimeter.ToString("#,##0.##############################"))
            TxtDecimeter.Text = (Decimeter.ToString("#,##0.##############################"))
            TxtMeter.Text = (Meter.ToString("#,##0.##############################"))
            TxtKilometer.Text = (Kilometer.ToString("#,##0.##############################"))
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub
    Private Sub HelpToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        ' hh.exe is the Windows HTML Help viewer, and it opens the .chm file passed as its
        ' argument. The help file sits in the program's own folder.
        Process.Start("hh.exe", """" & IO.Path.Combine(Application.StartupPath, "UMC Help Project.chm") & """")
    End Sub
End Class
