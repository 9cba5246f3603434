Imports Xunit

' Expected numbers are the code's formulas worked out by hand for the input typed; the defaults are
' the designer's (20°, 18000 mcd, 3.2 V, 20 mA, 120 Ω, 3 x 1 LEDs, 20° array angle).
Public Class CalculationTests

    Private Const Lumen20 As Double = 1.718202655021282 ' 18 cd over the 0.09546 sr of 20°

    <Fact>
    Public Sub Start_FillsEveryComputedBoxFromTheDefaults()
        ' The defaults traced: 18000 mcd gives 18 × 10.764 = 193.752 lux. 3.2 V × 20 mA gives 64
        ' mW. Three rows give 3 × 3.2 + 2.4 V across 120 Ω at 20 mA, which is 12 V, and 12 V × 20
        ' mA = 0.24 W.
        OnNewForm1(Sub(f)
                       Assert.Equal(193.752, f.txt_LedLux.NumericValue, 9)
                       ' Full precision: the value read back is not the rounded text "1.718".
                       Assert.Equal(Lumen20, f.txt_LedLumen.NumericValue, 12)
                       Assert.Equal("1.718", f.txt_LedLumen.Text)
                       ' Light power is lumens over 683, in milliwatts: 1.7182 / 683 = 2.51567 mW.
                       ' Efficiency is lumens per watt: 1.7182 / 0.064 = 26.847.
                       Assert.Equal(2.51567, f.txt_LedLightPower.NumericValue, 5)
                       Assert.Equal(64, f.txt_LedPower.NumericValue, 9)
                       Assert.Equal(26.84692, f.txt_LedEfficiency.NumericValue, 5)
                       Assert.Equal(12, f.txt_ArraySupplyVoltage.NumericValue, 9)
                       Assert.Equal(2.4, f.txt_ArrayVoltageDrop.NumericValue, 9)
                       Assert.Equal(20, f.txt_ArraySupplyCurrent.NumericValue, 9)
                       Assert.Equal(0.24, f.txt_ArraySupplyPower.NumericValue, 9)
                       ' Resistor losses are the drop times the array current, 2.4 V × 0.02 A. The
                       ' array efficiency is 3 × Lumen20 over 0.24 W.
                       Assert.Equal(0.048, f.txt_ArrayResistorLosses.NumericValue, 9)
                       Assert.Equal(5.15461, f.txt_ArrayLumens.NumericValue, 5)
                       Assert.Equal(22.61947, f.txt_ArrayEquivalentIncandescentWatt.NumericValue, 5)
                       Assert.Equal(21.47753, f.txt_ArrayEfficiency.NumericValue, 5)
                       Assert.Equal("Pribevel - Led Array Calculator - ", f.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SingleLedLight_TypingOneBoxRecomputesTheOthers()
        OnNewForm1(Sub(f)
                       ' A 40° cone is 2π(1 − cos 20°) = 0.3789 sr, so 18 cd gives 6.8206 lm. Lux
                       ' follows the candela only, so it stays 193.752.
                       f.txt_LedBeamAngle.Text = "40"
                       Assert.Equal(6.8206039, f.txt_LedLumen.NumericValue, 6)
                       Assert.Equal(193.752, f.txt_LedLux.NumericValue, 9)
                       Assert.Equal(9.9862429, f.txt_LedLightPower.NumericValue, 6)
                       Assert.Equal(106.571936, f.txt_LedEfficiency.NumericValue, 5)
                       Assert.Equal(6.8206039 * 3, f.txt_ArrayLumens.NumericValue, 6)

                       ' The angle box never gives less than 1.
                       f.txt_LedBeamAngle.Text = "0"
                       Assert.Equal(1, f.txt_LedBeamAngle.NumericValue)
                       ' At the clamped 1°, 2π(1 − cos 0.5°) ≈ 0.000239 sr, and times 18 cd that
                       ' gives 0.0043064 lm.
                       Assert.Equal(0.0043064, f.txt_LedLumen.NumericValue, 7)

                       f.txt_LedBeamAngle.Text = "20"
                       ' At the same 20° angle, halving the candela halves both lux and lumens.
                       f.txt_LedMilliCandles.Text = "9000"
                       Assert.Equal(96.876, f.txt_LedLux.NumericValue, 9)
                       Assert.Equal(Lumen20 / 2, f.txt_LedLumen.NumericValue, 9)

                       ' Typed lux works backwards: 193.752 / 10.764 = 18 cd, so the candela box
                       ' and Lumen20 both come back.
                       f.txt_LedLux.Text = "193.752"
                       Assert.Equal(18000, f.txt_LedMilliCandles.NumericValue, 6)
                       Assert.Equal(Lumen20, f.txt_LedLumen.NumericValue, 9)

                       ' From lumens, the candela is lumens over the cone's solid angle: 3 /
                       ' 0.0954557 = 31.428 cd. The lux is then 31.428 × 10.764 = 338.293.
                       f.txt_LedLumen.Text = "3"
                       Assert.Equal(31428.19029, f.txt_LedMilliCandles.NumericValue, 4)
                       Assert.Equal(338.29304, f.txt_LedLux.NumericValue, 4)
                       Assert.Equal(4.39239, f.txt_LedLightPower.NumericValue, 5)

                       ' A light power of 2 mW gives 2 × 0.683 = 1.366 lm, and from that 14310.3
                       ' mcd and 154.036 lux by the same steps.
                       f.txt_LedLightPower.Text = "2"
                       Assert.Equal(1.366, f.txt_LedLumen.NumericValue, 9)
                       Assert.Equal(14310.30265, f.txt_LedMilliCandles.NumericValue, 4)
                       Assert.Equal(154.0361, f.txt_LedLux.NumericValue, 4)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SingleLedElectrics_VoltsAndMilliampsGivePowerAndPowerGivesCurrent()
        OnNewForm1(Sub(f)
                       ' Power is volts times milliamps, in milliwatts: 5 × 20 = 100, and the
                       ' efficiency falls to 1.7182 / 0.1 = 17.182.
                       f.txt_LedVoltage.Text = "5"
                       Assert.Equal(100, f.txt_LedPower.NumericValue, 9)
                       Assert.Equal(17.18203, f.txt_LedEfficiency.NumericValue, 5)

                       f.txt_LedCurrent.Text = "30"
                       Assert.Equal(150, f.txt_LedPower.NumericValue, 9)
                       Assert.Equal(11.45468, f.txt_LedEfficiency.NumericValue, 5)

                       ' A typed power gives the current back from the voltage last set: 64 / 5 =
                       ' 12.8 mA. With one column, that is also the array current.
                       f.txt_LedPower.Text = "64"
                       Assert.Equal(12.8, f.txt_LedCurrent.NumericValue, 9)
                       Assert.Equal(26.84692, f.txt_LedEfficiency.NumericValue, 5)
                       Assert.Equal(12.8, f.txt_ArraySupplyCurrent.NumericValue, 9)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EfficiencyAbove683_TurnsTheLedAndArrayBoxesToTheErrorColour()
        OnNewForm1(Sub(f)
                       ' The colours are compared as ARGB integers, since Color equality also
                       ' compares how a colour was named.
                       Dim colorError As Integer = Color.FromArgb(255, 150, 150).ToArgb
                       ' 60 lm at 64 mW is 937.5 lm/W; 3 x 60 lm at 0.24 W is 750 lm/W.
                       f.txt_LedLumen.Text = "60"
                       Assert.Equal(colorError, f.txt_LedEfficiency.BackColor.ToArgb)
                       Assert.Equal(colorError, f.txt_ArrayEfficiency.BackColor.ToArgb)

                       ' 40 lm gives 625 and 500 lm/W.
                       f.txt_LedLumen.Text = "40"
                       ' Below the limit both boxes return to LemonChiffon, so the colour is reset
                       ' as well as set.
                       Assert.Equal(Color.LemonChiffon.ToArgb, f.txt_LedEfficiency.BackColor.ToArgb)
                       Assert.Equal(Color.LemonChiffon.ToArgb, f.txt_ArrayEfficiency.BackColor.ToArgb)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Array_RowsColumnsDropResistorAndSupplyVoltage()
        OnNewForm1(Sub(f)
                       ' Four rows: 4 × 3.2 + 2.4 = 15.2 V, and 15.2 V × 20 mA = 0.304 W.
                       f.txt_ArrayRows.Text = "4"
                       Assert.Equal(15.2, f.txt_ArraySupplyVoltage.NumericValue, 9)
                       Assert.Equal(0.304, f.txt_ArraySupplyPower.NumericValue, 9)
                       Assert.Equal(Lumen20 * 4, f.txt_ArrayLumens.NumericValue, 9)

                       ' Columns multiply the current: 2 × 20 = 40 mA. That gives 15.2 × 0.04 =
                       ' 0.608 W, with 2.4 × 0.04 = 0.096 W lost in the resistors.
                       f.txt_ArrayColumns.Text = "2"
                       Assert.Equal(40, f.txt_ArraySupplyCurrent.NumericValue, 9)
                       Assert.Equal(0.608, f.txt_ArraySupplyPower.NumericValue, 9)
                       Assert.Equal(0.096, f.txt_ArrayResistorLosses.NumericValue, 9)
                       Assert.Equal(Lumen20 * 8, f.txt_ArrayLumens.NumericValue, 9)

                       ' A typed drop gives the resistor, and the drop is then taken back from it.
                       f.txt_ArrayVoltageDrop.Text = "3"
                       ' 150 Ω is 3 V over the 20 mA of one column, not over the 40 mA total. The
                       ' supply becomes 4 × 3.2 + 3 = 15.8 V.
                       Assert.Equal(150, f.txt_ArrayResistors.NumericValue, 9)
                       Assert.Equal(3, f.txt_ArrayVoltageDrop.NumericValue, 9)
                       Assert.Equal(15.8, f.txt_ArraySupplyVoltage.NumericValue, 9)

                       ' A typed resistor gives the drop: 100 Ω × 20 mA = 2 V, and 12.8 + 2 = 14.8
                       ' V.
                       f.txt_ArrayResistors.Text = "100"
                       Assert.Equal(2, f.txt_ArrayVoltageDrop.NumericValue, 9)
                       Assert.Equal(14.8, f.txt_ArraySupplyVoltage.NumericValue, 9)

                       ' 13 V over 3.2 V is 4.06: 4 whole LEDs, and 0.2 V left for a 10 Ω resistor.
                       f.txt_ArraySupplyVoltage.Text = "13"
                       Assert.Equal(4, f.txt_ArrayRows.NumericValue)
                       Assert.Equal(0.2, f.txt_ArrayVoltageDrop.NumericValue, 9)
                       Assert.Equal(10, f.txt_ArrayResistors.NumericValue, 9)
                       ' This is compared with no tolerance: the typed supply is kept as typed,
                       ' not rebuilt from the rows and the drop.
                       Assert.Equal(13, f.txt_ArraySupplyVoltage.NumericValue)

                       ' Only the array beam angle changes here, and the equivalent incandescent
                       ' wattage falls from 22.61947 at 20° to 15.19507 at 40°.
                       f.txt_ArrayBeamAngle.Text = "40"
                       Assert.Equal(15.19507, f.txt_ArrayEquivalentIncandescentWatt.NumericValue, 5)
                   End Sub)
    End Sub

End Class
