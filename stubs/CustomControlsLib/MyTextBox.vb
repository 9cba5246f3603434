' Stand-in for the maker's CustomControlsLib, which no registry serves: a numeric text box with
' only the members that LedCalc uses, written from how Form1 and Module_SaveLoad call them.
Imports System.Drawing
Imports System.Windows.Forms

Namespace CustomControlsLib

    Public Class MyTextBox
        Inherits TextBox

        Private _NumericValue As Double
        ' True while NumericValue writes Text, so the rounded text is not read back as the value.
        Private Showing As Boolean

        Public Property Decimals As Integer
        Public Property MinValue As Double = Double.MinValue
        Public Property MaxValue As Double = Double.MaxValue
        Public Property Increment As Double
        Public Property ArrowsIncrement As Double
        Public Property RoundingStep As Double
        Public Property SuppressZeros As Boolean
        Public Property BackColor_Over As Color
        Public Property RectangleColor As Color
        Public Property RectangleStyle As ButtonBorderStyle
        Public Property ShadowColor As Color

        ''' <summary>
        ''' The value is kept at full precision and clamped to MinValue..MaxValue; the text shows it
        ''' with Decimals places, without trailing zeros when SuppressZeros is set.
        ''' </summary>
        Public Property NumericValue As Double
            Get
                Return _NumericValue
            End Get
            Set(ByVal value As Double)
                _NumericValue = Math.Min(Math.Max(value, MinValue), MaxValue)
                Showing = True
                Text = _NumericValue.ToString("0" & If(Decimals > 0, "." & New String(If(SuppressZeros, "#"c, "0"c), Decimals), ""))
                Showing = False
            End Set
        End Property

        Public Property NumericValueInteger As Integer
            Get
                Return CInt(NumericValue)
            End Get
            Set(ByVal value As Integer)
                NumericValue = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            ' Typed text is read as the parameter files are: Val, with "," taken as the decimal point.
            If Not Showing Then _NumericValue = Math.Min(Math.Max(Val(Replace(Text, ",", ".")), MinValue), MaxValue)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If ArrowsIncrement <> 0 AndAlso e.KeyCode = Keys.Up Then NumericValue += ArrowsIncrement : e.Handled = True
            If ArrowsIncrement <> 0 AndAlso e.KeyCode = Keys.Down Then NumericValue -= ArrowsIncrement : e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

    End Class

End Namespace
