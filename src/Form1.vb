''' <summary>
''' Calculates the light and electrical values of one LED and of an array of LEDs, in rows in series
''' and columns in parallel, and recomputes the dependent fields whenever one field is edited. Each
''' TextChanged handler clears the shared EventsAreEnabled flag, derives the other LED fields from
''' the one just typed, runs Calc_Array and then sets the flag again. This stops fields written
''' during a recalculation from starting recalculations of their own. The array section reads the
''' LED current, voltage and lumens, so LED edits always end with Calc_Array. Settings load when the
''' form opens and save when it closes, and the menu and tool strip handle parameter files and help
''' PDFs.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Light red background used by both efficiency boxes when their value goes above 683 lumens
    ''' per watt, the maximum luminous efficacy of light.
    ''' </summary>
    Private Color_Error As Color = Color.FromArgb(255, 150, 150)

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Settings and parameters are loaded while EventsAreEnabled is not yet set here, and the
        ' handlers do nothing while it is False.
        Load_INI()
        LoadParams()
        ' From this point on, user edits in the text boxes start recalculations.
        EventsAreEnabled = True
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Settings are written back every time the form closes, including when the close is
        ' triggered from code.
        Save_INI()
    End Sub

    Private Sub MenuStrip1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MenuStrip1.Paint
        ' Paints a left-to-right gradient from white to light grey across the whole menu strip,
        ' covering its default background.
        Dim rectangle As New Rectangle(0, 0, MenuStrip1.Width, MenuStrip1.Height)
        Dim lgb As New System.Drawing.Drawing2D.LinearGradientBrush(rectangle, Color.White, Color.FromArgb(200, 200, 200), System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(lgb, rectangle)
        ' The brush is disposed right after use because a new one is created on every paint.
        lgb.Dispose()
    End Sub

    Private Sub ToolStrip1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ToolStrip1.Paint
        Dim rectangle As New Rectangle(0, 0, ToolStrip1.Width, ToolStrip1.Height)
        ' The tool strip uses the same colours as the menu strip but runs the gradient from top to
        ' bottom.
        Dim lgb As New System.Drawing.Drawing2D.LinearGradientBrush(rectangle, Color.White, Color.FromArgb(200, 200, 200), System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(lgb, rectangle)
        lgb.Dispose()
    End Sub

#Region "LEDS"


    Private Sub txt_LedAngle_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedBeamAngle.TextChanged
        ' While another handler is recalculating, its writes to this box reach this line and
        ' return at once, so the cascades do not loop.
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Beam angle affects lumens, so the order is lux, then lumens from millicandelas, then
        ' light power and efficiency from those lumens, and finally the array totals.
        Calc_LedLux()
        Calc_LedLumens()
        Calc_LedLightPower()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedMilliCandles_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedMilliCandles.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_LedLux()
        Calc_LedLumens()
        Calc_LedLightPower()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedLux_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedLux.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Lux is the input here, so millicandelas are derived first and every later step builds on
        ' them.
        Calc_LedMillicandlesFromLux()
        Calc_LedLumens()
        Calc_LedLightPower()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedLumen_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedLumen.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Intensity is solved backwards from the new lumens before lux is derived from that
        ' intensity.
        Calc_LedMillicandles()
        Calc_LedLux()
        Calc_LedLightPower()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedLightPower_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedLightPower.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Light power is turned back into lumens first, and the other photometric fields follow
        ' from those lumens.
        Calc_LedLumensFromLightPower()
        Calc_LedMillicandles()
        Calc_LedLux()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedVoltage_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedVoltage.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Current is in milliamperes, so power here is in milliwatts, for example 3.2 V × 20 mA =
        ' 64 mW.
        Calc_LedPower()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedCurrent_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedCurrent.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_LedPower()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_LedPower_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_LedPower.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Editing power keeps the voltage fixed and solves for current.
        Calc_LedMilliAmperes()
        Calc_LedEfficiency()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    ''' <summary>
    ''' Solid angle in steradians of a cone with full apex angle `angle` in degrees, 2π(1 −
    ''' cos(angle/2)). For example, 120° gives cos 60° = 0.5 and so π ≈ 3.1416 sr, and 360° gives
    ''' 4π.
    ''' </summary>
    Private Function Stearadians(ByVal angle As Double) As Double
        If angle <= 180 Then
            Stearadians = (1 - Math.Abs(Math.Cos((angle / 2) * (Math.PI / 180)))) * 2 * Math.PI
        Else
            Stearadians = (1 + Math.Abs(Math.Cos((angle / 2) * (Math.PI / 180)))) * 2 * Math.PI
        End If
    End Function

    Private Sub Calc_LedLux()
        ' Fixed scale from millicandelas to the lux box, for example 1000 mcd × 0.010764 = 10.764.
        txt_LedLux.NumericValue = txt_LedMilliCandles.NumericValue * 0.010764
        txt_LedLux.Refresh()
    End Sub

    Private Sub Calc_LedMillicandlesFromLux()
        ' This is the inverse of Calc_LedLux, so the two conversions round-trip.
        txt_LedMilliCandles.NumericValue = txt_LedLux.NumericValue / 0.010764
        txt_LedLux.Refresh()
    End Sub

    Private Sub Calc_LedLumens()
        Dim angle As Double = txt_LedBeamAngle.NumericValue
        Dim mcd As Double = txt_LedMilliCandles.NumericValue
        ' Lumens are the solid angle times the intensity in candelas, for example 120° with 1000
        ' mcd gives π × 1 ≈ 3.14 lm.
        txt_LedLumen.NumericValue = Stearadians(angle) * (mcd / 1000)
        txt_LedLumen.Refresh()
    End Sub

    Private Sub Calc_LedLumensFromLightPower()
        ' Light power is held in milliwatts and converted at 683 lumens per watt, so 10 mW gives
        ' 6.83 lm.
        txt_LedLumen.NumericValue = txt_LedLightPower.NumericValue / 1000 * 683
        txt_LedLumen.Refresh()
    End Sub

    Private Sub Calc_LedLightPower()
        ' This is the inverse of Calc_LedLumensFromLightPower and gives milliwatts of light.
        txt_LedLightPower.NumericValue = txt_LedLumen.NumericValue * 1000 / 683
        txt_LedLightPower.Refresh()
    End Sub

    Private Sub Calc_LedMillicandles()
        Dim angle As Double = txt_LedBeamAngle.NumericValue
        Dim lum As Double = txt_LedLumen.NumericValue
        ' Solves the Calc_LedLumens relation for intensity, giving candelas per steradian times
        ' 1000 as millicandelas.
        txt_LedMilliCandles.NumericValue = (1000 * lum) / Stearadians(angle)
        txt_LedMilliCandles.Refresh()
    End Sub

    Private Sub Calc_LedMilliAmperes()
        ' Milliwatts divided by volts gives milliamperes, which is the inverse of Calc_LedPower.
        txt_LedCurrent.NumericValue = txt_LedPower.NumericValue / txt_LedVoltage.NumericValue
        txt_LedCurrent.Refresh()
    End Sub

    Private Sub Calc_LedPower()
        txt_LedPower.NumericValue = txt_LedVoltage.NumericValue * txt_LedCurrent.NumericValue
        txt_LedPower.Refresh()
    End Sub

    Private Sub Calc_LedEfficiency()
        ' Lumens × 1000 / milliwatts gives lumens per watt, for example 3.14 lm at 64 mW gives
        ' about 49 lm/W.
        txt_LedEfficiency.NumericValue = (txt_LedLumen.NumericValue * 1000) / txt_LedPower.NumericValue
        ' A value above 683 lm/W cannot occur in reality, so the box is coloured to show that the
        ' inputs are inconsistent.
        If txt_LedEfficiency.NumericValue > 683 Then
            txt_LedEfficiency.BackColor = Color_Error
        Else
            txt_LedEfficiency.BackColor = Color.LemonChiffon
        End If
        txt_LedEfficiency.Refresh()
    End Sub

    ''' <summary>
    ''' Recomputes all derived LED fields from beam angle, millicandelas, voltage and current
    ''' without touching the array fields.
    ''' </summary>
    Friend Sub Calc_Led()
        Calc_LedLux()
        Calc_LedLumens()
        Calc_LedLightPower()
        Calc_LedPower()
        Calc_LedEfficiency()
    End Sub

#End Region

#Region "ARRAYS"

    Private Sub txt_ArrayResistors_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ArrayResistors.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    ''' <summary>
    ''' The typed drop is turned into a resistor value first, and Calc_Array then derives every
    ''' array field from that resistor.
    ''' </summary>
    Private Sub txt_ArrayVoltageDrop_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ArrayVoltageDrop.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_ArrayResistors()
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_ArrayRows_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ArrayRows.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_ArrayColumns_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ArrayColumns.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_ArraySupplyVoltage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ArraySupplyVoltage.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        ' Supply voltage is treated as the input here, so this path runs instead of Calc_Array,
        ' which would overwrite the supply from the rows.
        Calc_ArrayFromSupplyVoltage()
        EventsAreEnabled = True
    End Sub

    Private Sub txt_ArrayAngle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ArrayBeamAngle.TextChanged
        If EventsAreEnabled = False Then Return
        EventsAreEnabled = False
        Calc_Array()
        EventsAreEnabled = True
    End Sub

    Private Sub Calc_ArrayResistors()
        ' The resistor is the drop in volts divided by the LED current converted to amperes, for
        ' example 2.4 V / 0.020 A = 120 Ω.
        txt_ArrayResistors.NumericValue = txt_ArrayVoltageDrop.NumericValue / (0.001 * txt_LedCurrent.NumericValue)
        txt_ArrayResistors.Refresh()
    End Sub

    Private Sub Calc_ArrayVoltageDrop()
        ' Ohm's law with the current in amperes, the inverse of Calc_ArrayResistors.
        txt_ArrayVoltageDrop.NumericValue = 0.001 * txt_LedCurrent.NumericValue * txt_ArrayResistors.NumericValue
        txt_ArrayVoltageDrop.Refresh()
    End Sub

    Private Sub Calc_ArrayFromSupplyVoltage()
        ' Rows counts LEDs in series, so it is the whole number of LED voltages that fit in the
        ' supply. For example, 12 V / 3.2 V = 3.75, which Int rounds down to 3.
        txt_ArrayRows.NumericValue = Int(txt_ArraySupplyVoltage.NumericValue / txt_LedVoltage.NumericValue)
        txt_ArrayRows.Refresh()
        ' The rest of the supply falls across the resistor, for example 12 − 3 × 3.2 = 2.4 V.
        txt_ArrayVoltageDrop.NumericValue = txt_ArraySupplyVoltage.NumericValue - txt_ArrayRows.NumericValue * txt_LedVoltage.NumericValue
        txt_ArrayVoltageDrop.Refresh()
        ' These steps run in the same order as in Calc_Array, but skip the voltage drop and supply
        ' voltage, so the typed supply value is kept.
        Calc_ArrayResistors()
        Calc_ArraySupplyCurrent()
        Calc_ArraySupplyPower()
        Calc_ArrayResistorLosses()
        Calc_ArrayLumens()
        Calc_ArrayEquivalentIncandescentWatts()
        Calc_ArrayEfficiency()
        txt_ArrayRows.Refresh()
    End Sub

    Private Sub Calc_ArraySupplyVoltage()
        ' Supply voltage is the sum of the LED voltages in one series row plus the resistor drop.
        txt_ArraySupplyVoltage.NumericValue = txt_LedVoltage.NumericValue * txt_ArrayRows.NumericValue + txt_ArrayVoltageDrop.NumericValue
        txt_ArraySupplyVoltage.Refresh()
    End Sub

    Private Sub Calc_ArraySupplyCurrent()
        ' Each column is a parallel string that carries one LED current, so the supply current in
        ' milliamperes scales with the number of columns.
        txt_ArraySupplyCurrent.NumericValue = txt_LedCurrent.NumericValue * txt_ArrayColumns.NumericValue
        txt_ArraySupplyCurrent.Refresh()
    End Sub

    Private Sub Calc_ArraySupplyPower()
        ' Volts times milliamperes times 0.001 gives the supply power in watts.
        txt_ArraySupplyPower.NumericValue = txt_ArraySupplyVoltage.NumericValue * 0.001 * txt_ArraySupplyCurrent.NumericValue
        txt_ArraySupplyPower.Refresh()
    End Sub

    Private Sub Calc_ArrayResistorLosses()
        ' Power lost in the resistors, in watts, which is the drop times the total current.
        txt_ArrayResistorLosses.NumericValue = txt_ArrayVoltageDrop.NumericValue * 0.001 * txt_ArraySupplyCurrent.NumericValue
        txt_ArrayResistorLosses.Refresh()
    End Sub

    Private Sub Calc_ArrayLumens()
        ' Total lumens is the per-LED lumens times the number of LEDs, which is rows × columns.
        txt_ArrayLumens.NumericValue = txt_LedLumen.NumericValue * txt_ArrayRows.NumericValue * txt_ArrayColumns.NumericValue
        txt_ArrayLumens.Refresh()
    End Sub

    Private Sub Calc_ArrayEquivalentIncandescentWatts()
        ' 4π divided by the beam's solid angle scales the output to what it would be if spread
        ' over a full sphere. A 120° beam gives a factor of 4.
        Dim factor As Double = 4 * Math.PI / Stearadians(txt_ArrayBeamAngle.NumericValue)
        ' The constants reduce to dividing by 30, so 100 lm in a 120° beam gives 100 × 4 / 30 ≈
        ' 13.3 W.
        txt_ArrayEquivalentIncandescentWatt.NumericValue = txt_ArrayLumens.NumericValue * factor * (1000 / 15000) * 0.5
        txt_ArrayEquivalentIncandescentWatt.Refresh()

    End Sub

    Private Sub Calc_ArrayEfficiency()
        ' Lumens divided by supply power in watts includes the resistor losses, so this value is
        ' lower than the LED-only efficiency.
        txt_ArrayEfficiency.NumericValue = txt_ArrayLumens.NumericValue / txt_ArraySupplyPower.NumericValue
        If txt_ArrayEfficiency.NumericValue > 683 Then
            txt_ArrayEfficiency.BackColor = Color_Error
        Else
            txt_ArrayEfficiency.BackColor = Color.LemonChiffon
        End If
        txt_ArrayEfficiency.Refresh()
    End Sub

    ''' <summary>
    ''' Each step reads results of the earlier steps: voltage drop and supply voltage feed the
    ''' power, and total lumens feed the equivalent watts and the efficiency.
    ''' </summary>
    Friend Sub Calc_Array()
        Calc_ArrayVoltageDrop()
        Calc_ArraySupplyVoltage()
        Calc_ArraySupplyCurrent()
        Calc_ArraySupplyPower()
        Calc_ArrayResistorLosses()
        Calc_ArrayLumens()
        Calc_ArrayEquivalentIncandescentWatts()
        Calc_ArrayEfficiency()
    End Sub

#End Region

#Region "MENU_AND_TOOL_STRIP"

    Private Sub Menu_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Load.Click
        ' The tool strip's Open button calls the same routine, and the save buttons likewise share
        ' SaveParams.
        LoadFile()
    End Sub

    Private Sub Menu_Save_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Save.Click
        SaveParams()
    End Sub

    Private Sub Menu_SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_SaveAs.Click
        SaveFileAs()
    End Sub

    Private Sub Menu_Instructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instructions.Click
        ' The path is wrapped in quotes so a start-up folder containing spaces stays one file name
        ' when the shell opens the PDF with its associated program.
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\LedCal_Help_ENG.pdf" & """")
    End Sub

    Private Sub Menu_Doc1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Doc1.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Scales_ENG.pdf" & """")
    End Sub

    Private Sub Menu_Doc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Doc2.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Devices_ENG.pdf" & """")
    End Sub

    Private Sub Menu_About_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_About.Click
        ' Passing Me makes the About box modal and owned by this form.
        Form_About.ShowDialog(Me)
    End Sub

    ' **** ITALIANO ***

    Private Sub Menu_Istruzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Istruzioni.Click
        ' The Italian items open the ITA versions of the same three PDFs as the English items.
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\LedCal_Help_ITA.pdf" & """")
    End Sub

    Private Sub Menu_ScaleDiMisura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_ScaleDiMisura.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Scales_ITA.pdf" & """")
    End Sub

    Private Sub Menu_ApparecchiDiMisura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_ApparecchiDiMisura.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Devices_ITA.pdf" & """")
    End Sub

    Private Sub Tool_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Open.Click
        LoadFile()
    End Sub

    Private Sub Tool_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Save.Click
        SaveParams()
    End Sub

    Private Sub Tool_Instructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Instructions.Click
        ' The tool strip buttons repeat the menu commands and open the same files.
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\LedCal_Help_ENG.pdf" & """")
    End Sub

    Private Sub Tool_Doc1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tool_Doc1.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Scales_ENG.pdf" & """")
    End Sub

    Private Sub Tool_Doc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tool_Doc2.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Devices_ENG.pdf" & """")
    End Sub

    ' **** ITALIANO ***

    Private Sub Tool_Istruzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Istruzioni.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\LedCal_Help_ITA.pdf" & """")
    End Sub

    Private Sub Tool_ScaleDiMisura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ScaleDiMisura.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Scales_ITA.pdf" & """")
    End Sub

    Private Sub Tool_ApparecchiDiMisura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ApparecchiDiMisura.Click
        System.Diagnostics.Process.Start("""" & Application.StartupPath & "\Docs\Helps\Measuring_Devices_ITA.pdf" & """")
    End Sub

#End Region

End Class
