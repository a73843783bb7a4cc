Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the HSV hue from its checked unit into the checked units of the HSL and HSI boxes.
    ''' Every formula passes through degrees: unit 1 is degrees, 2 is degrees/3.6, 3 is degrees-180,
    ''' 4 is degrees/1.8-100, 5 is degrees/3.6-50, and HSL's 9 is degrees*2/3. Starting from 90
    ''' degrees, units 2 to 5 and 9 give 25, -90, -50, -25 and 60.
    ''' </summary>
    Private Sub HueVnv()
        ' Select Case True takes the first checked button, so only one unit per group is read.
        ' With no HSV unit checked, no box is written, but the two calls at the end still run.
        Select Case True
            Case rbHSV_H1.Checked
                Select Case True
                    ' Same unit on both sides, so the value is copied without any arithmetic.
                    Case rbHSL_H1.Checked
                        ' Setting Value raises ValueChanged on the target box. It also throws
                        ' ArgumentOutOfRangeException if the result lies outside that box's
                        ' Minimum..Maximum, so each box's limits have to match the range of the
                        ' unit checked for it.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSL_H2.Checked
                        ' 3.6 and the other non-integer literals are Double, so these results go
                        ' through Double arithmetic before being stored back as Decimal. For
                        ' example, 100 / 3.6 is stored as about 27.7777777777778, not as an exact
                        ' fraction.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 3.6
                    ' The signed unit shifts by half a turn, so 0 degrees becomes -180, 270
                    ' becomes 90 and 360 becomes 180.
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value - 180
                    ' Dividing by 1.8 maps 0 to 360 degrees onto 0 to 200 before the shift, so
                    ' those degrees land on -100 to 100; 45 degrees gives -75.
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 1.8 - 100
                    ' This is unit 2 shifted down by 50, so 0 degrees gives -50, 180 gives 0 and
                    ' 360 gives 50.
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 3.6 - 50
                    Case rbHSL_H9.Checked
                        ' Dividing by 36 and then multiplying by 24 is degrees * 2/3, so 360
                        ' becomes 240 and 90 becomes 60.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 36 * 24
                End Select

                ' The HSI group only offers units 1 to 5, so this Select has no 240-step branch.
                ' The same holds for the HSV targets in HueLnv.
                Select Case True
                    ' These HSI formulas match the HSL ones above term for term, so a change to
                    ' one conversion needs the same change in both Selects and in the matching
                    ' branch of HueLnv.
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 3.6
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value - 180
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 1.8 - 100
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 3.6 - 50
                End Select

            ' With a percent source, every formula returns to degrees by multiplying by 3.6. For
            ' 25 percent, the HSL box gets 90, 25, -90, -50, -25 or 60, depending on its unit.
            Case rbHSV_H2.Checked
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 3.6
                    Case rbHSL_H2.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 3.6 - 180
                    Case rbHSL_H4.Checked
                        ' The step through degrees folds away because 3.6/1.8 is 2. Only integer
                        ' literals remain, so this line stays in Decimal arithmetic.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 2 - 100
                    Case rbHSL_H5.Checked
                        ' Both percent units use the same 3.6 factor, so only the offset of 50
                        ' differs.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value - 50
                    Case rbHSL_H9.Checked
                        ' 2.4 is 3.6 times 2/3, so the trip through degrees becomes a single
                        ' factor; 100 percent gives 240.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 2.4
                End Select

                ' For 25 percent, the HSI box gets 90, 25, -90, -50 or -25, depending on its unit,
                ' as in the HSL Select above.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 3.6
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 3.6 - 180
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 2 - 100
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value - 50
                End Select

            ' With a signed-degree source, adding 180 recovers plain degrees. For -90, the HSL box
            ' gets 90, 25, -90, -50, -25 or 60, depending on its unit.
            Case rbHSV_H3.Checked
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value + 180
                    Case rbHSL_H2.Checked
                        ' Signed degrees to percent: -180 gives 0, 0 gives 50 and 180 gives 100.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 3.6 + 50
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSL_H4.Checked
                        ' (v+180)/1.8-100 reduces to v/1.8 because 180/1.8 is exactly 100, so no
                        ' offset is left.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 1.8
                    Case rbHSL_H5.Checked
                        ' The offsets cancel here as well, because 180/3.6 is exactly 50; -90
                        ' gives -25.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 3.6
                    Case rbHSL_H9.Checked
                        ' This goes from signed degrees through percent. 0 becomes 50 percent and
                        ' then 120 on the 240 scale; -180 gives 0 and 180 gives 240.
                        NumericUpDownHSL_H.Value = (NumericUpDownHSV_H.Value / 3.6 + 50) * 2.4
                End Select

                ' For -90, the HSI box gets 90, 25, -90, -50 or -25, depending on its unit.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value + 180
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 3.6 + 50
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 1.8
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 3.6
                End Select

            ' With a unit 4 source, value*1.8+180 gives degrees. For -50, the HSL box gets 90, 25,
            ' -90, -50, -25 or 60, depending on its unit.
            Case rbHSV_H4.Checked
                Select Case True
                    Case rbHSL_H1.Checked
                        ' This reverses degrees/1.8-100: -100 gives 0, 0 gives 180 and 100 gives
                        ' 360.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 1.8 + 180
                    Case rbHSL_H2.Checked
                        ' Unit 4 to percent: -100 gives 0, 0 gives 50 and 100 gives 100. The
                        ' integer divisor keeps this in Decimal.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 2 + 50
                    Case rbHSL_H3.Checked
                        ' The 180 offsets cancel, so signed degrees need only the 1.8 scale; 50
                        ' gives 90.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 1.8
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSL_H5.Checked
                        ' Units 4 and 5 are both centred on 0, and unit 4 spans twice as far, so
                        ' halving is enough; -100 gives -50.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value / 2
                    Case rbHSL_H9.Checked
                        ' Equal to (value*1.8+180)*2/3, so -100, 0 and 100 give 0, 120 and 240.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 1.2 + 120
                End Select

                ' For -50, the HSI box gets 90, 25, -90, -50 or -25, depending on its unit.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 1.8 + 180
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 2 + 50
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 1.8
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value / 2
                End Select

            ' With a unit 5 source, value*3.6+180 gives degrees. For -25, the HSL box gets 90, 25,
            ' -90, -50, -25 or 60, depending on its unit.
            Case rbHSV_H5.Checked
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 3.6 + 180
                    Case rbHSL_H2.Checked
                        ' Undoing the -50 shift gives plain percent with no rescaling, so -25
                        ' gives 25.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value + 50
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 3.6
                    Case rbHSL_H4.Checked
                        ' Unit 5 spans half as far as unit 4 around the same zero, so doubling
                        ' converts it. The integer literal keeps this in Decimal.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 2
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value
                    Case rbHSL_H9.Checked
                        ' Equal to (value*3.6+180)*2/3, so -50 gives 0, 0 gives 120 and 50 gives
                        ' 240.
                        NumericUpDownHSL_H.Value = NumericUpDownHSV_H.Value * 2.4 + 120
                End Select

                ' For -25, the HSI box gets 90, 25, -90, -50 or -25, depending on its unit.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 3.6 + 180
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value + 50
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 3.6
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value * 2
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSV_H.Value
                End Select

        End Select

        ' Only the two target boxes get these calls. The HSV box is the source and keeps the value
        ' as entered.
        nv2tb_HSL_H()
        ' If any assignment above throws, control leaves the method before these calls. Neither
        ' call runs, and the HSI box may be left unwritten while HSL already holds its new value.
        nv2tb_HSI_H()

    End Sub

    ''' <summary>
    ''' Same scheme as HueVnv, with HSL as the source and HSV and HSI as the targets. Here the
    ''' 240-step unit can also be the source.
    ''' </summary>
    Private Sub HueLnv()
        ' The branch layout mirrors HueVnv: one outer case per source unit, then one Select per
        ' target group. With no HSL unit checked, neither target is written.
        Select Case True
            ' With a degrees source, the HSV formulas are the same as the degree-source HSL ones
            ' in HueVnv. For 270, the HSV box gets 270, 75, 90, 50 or 25, depending on its unit.
            Case rbHSL_H1.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 3.6
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value - 180
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 1.8 - 100
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 3.6 - 50
                End Select

                ' HSI is written after HSV, so an out-of-range HSV result throws before the HSI
                ' box changes.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 3.6
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value - 180
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 1.8 - 100
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 3.6 - 50
                End Select

            ' With a percent source, the value is multiplied by 3.6 to get degrees. For 75, the
            ' HSV box gets 270, 75, 90, 50 or 25, depending on its unit.
            Case rbHSL_H2.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 3.6
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 3.6 - 180
                    Case rbHSV_H4.Checked
                        ' As in HueVnv, the 3.6/1.8 ratio of 2 keeps this in Decimal; 75 gives 50.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 2 - 100
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value - 50
                End Select

                ' The HSI results match the HSV ones above, so 75 gives 270, 75, 90, 50 or 25.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 3.6
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 3.6 - 180
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 2 - 100
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value - 50
                End Select

            ' With a signed-degree source, the value is shifted by 180. For 90, each target gets
            ' 270, 75, 90, 50 or 25, depending on its unit.
            Case rbHSL_H3.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value + 180
                    Case rbHSV_H2.Checked
                        ' -180 gives 0, 0 gives 50 and 180 gives 100.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 3.6 + 50
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 1.8
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 3.6
                End Select

                ' Keep these in step with the HSV Select above; a unit formula changed in only one
                ' place gives the two targets different hues.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value + 180
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 3.6 + 50
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 1.8
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 3.6
                End Select

            ' With a unit 4 source, value*1.8+180 gives degrees. For 50, each target gets 270, 75,
            ' 90, 50 or 25, depending on its unit.
            Case rbHSL_H4.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 1.8 + 180
                    Case rbHSV_H2.Checked
                        ' Dividing by the integer 2 keeps Decimal precision, while the 1.8 factors
                        ' go through Double.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 2 + 50
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 1.8
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 2
                End Select

                ' For 50, the HSI box gets the same values as HSV above.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 1.8 + 180
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 2 + 50
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 1.8
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 2
                End Select

            ' With a unit 5 source, value*3.6+180 gives degrees. For 25, each target gets 270, 75,
            ' 90, 50 or 25, depending on its unit.
            Case rbHSL_H5.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 3.6 + 180
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value + 50
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 3.6
                    Case rbHSV_H4.Checked
                        ' Doubling widens unit 5 to unit 4 around the same zero, so -50 gives -100
                        ' and 25 gives 50.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value * 2
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value
                End Select

                ' For 25, the HSI box gets the same values as HSV above.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 3.6 + 180
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value + 50
                    Case rbHSI_H3.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 3.6
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value * 2
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value
                End Select

            ' Going from the 240-step value back to degrees means multiplying by 1.5, so 60 gives
            ' 90 and 240 gives 360.
            Case rbHSL_H9.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        ' Dividing by 24 and then multiplying by 36 uses only integer literals, so
                        ' it stays in Decimal, unlike the 2.4 and 1.2 divisors below; 180 gives
                        ' 270.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 24 * 36
                    Case rbHSV_H2.Checked
                        ' This undoes the percent-to-240 factor, so 180 gives 75 and 240 gives
                        ' 100.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 2.4
                    Case rbHSV_H3.Checked
                        ' Equal to value*1.5-180, so 120 gives 0 and 240 gives 180.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 24 * 36 - 180
                    Case rbHSV_H4.Checked
                        ' Equal to value*1.5/1.8-100, so 0 gives -100, 120 gives 0 and 240 gives
                        ' 100.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 1.2 - 100
                    Case rbHSV_H5.Checked
                        ' Equal to value*1.5/3.6-50, so 120 gives 0 and 240 gives 50.
                        NumericUpDownHSV_H.Value = NumericUpDownHSL_H.Value / 2.4 - 50
                End Select

                ' For 180 on the 240 scale, the HSI box gets 270, 75, 90, 50 or 25, depending on
                ' its unit.
                Select Case True
                    Case rbHSI_H1.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 24 * 36
                    Case rbHSI_H2.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 2.4
                    Case rbHSI_H3.Checked
                        ' This is the same signed-degree conversion as the HSV one above; 60 gives
                        ' -90.
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 24 * 36 - 180
                    Case rbHSI_H4.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 1.2 - 100
                    Case rbHSI_H5.Checked
                        NumericUpDownHSI_H.Value = NumericUpDownHSL_H.Value / 2.4 - 50
                End Select
        End Select

        ' Only HSV and HSI get these calls. The HSL source box keeps the value as entered.
        nv2tb_HSV_H()
        ' As in HueVnv, a throw in either Select skips both calls, leaving each target as far as
        ' it was written.
        nv2tb_HSI_H()
    End Sub

End Class
