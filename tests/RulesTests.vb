''' <summary>
''' Checks FractionCalculator's shared helpers away from the form. It covers reading numbers typed
''' as whole numbers, decimals, fractions or mixed numbers; whole-number reading that rewrites its
''' box; rounding and formatting; linear-equation coefficients; fraction writing; and the
''' seconds-of-day clock. Read wraps the text in a throwaway TextBox and collects the value set
''' through the first argument.
''' </summary>
Public Class RulesTests

    Private Shared Function Read(text As String) As Double
        Dim value As Double
        FractionCalculator.Read(value, New TextBox With {.Text = text})
        Return value
    End Function

    <Fact>
    Public Sub ReadTakesWholeNumbersDecimalsFractionsAndMixedNumbers()
        Assert.Equal(12.0, Read("12"))
        Assert.Equal(-2.5, Read("-2.5"))
        Assert.Equal(0.75, Read("3/4"))
        Assert.Equal(-0.75, Read("-3/4"))
        Assert.Equal(2.75, Read("2 3/4"))
        Assert.Equal(-2.75, Read("-2 3/4"))
        ' A trailing space after a fraction or mixed number is accepted.
        Assert.Equal(0.75, Read("3/4 "))
        Assert.Equal(2.75, Read("2 3/4 "))
        ' Unreadable or empty text throws rather than reading as zero.
        Assert.ThrowsAny(Of Exception)(Function() Read("abc"))
        Assert.ThrowsAny(Of Exception)(Function() Read(""))
    End Sub

    <Fact>
    Public Sub ReadIntegerKeepsDigitsAndALeadingMinusOnly()
        Dim box As New TextBox With {.Text = "1234"}
        Dim value As Long
        FractionCalculator.ReadInteger(value, box)
        Assert.Equal(1234L, value)
        ' ReadInteger also rewrites its box with a thousands separator.
        Assert.Equal("1,234", box.Text)
        box.Text = "-5-3"
        FractionCalculator.ReadInteger(value, box)
        ' Every character but digits and a leading minus is dropped: "-5-3" reads -53, and "5-3.7"
        ' reads 537, losing both the inner minus and the point.
        Assert.Equal(-53L, value)
        box.Text = "5-3.7"
        FractionCalculator.ReadInteger(value, box)
        Assert.Equal(537L, value)
        box.Text = "none"
        Assert.ThrowsAny(Of Exception)(Sub() FractionCalculator.ReadInteger(value, box))
    End Sub

    <Fact>
    Public Sub RoundAndFormatsShowTheNumberOfPlacesAsked()
        ' Halves round to even: 2.5 gives 2 and 0.125 gives 0.12.
        Assert.Equal(2.0, CDbl(FractionCalculator.Round(2.5, 0)))
        Assert.Equal(0.12, CDbl(FractionCalculator.Round(0.125, 2)))
        Assert.Equal(3.14, CDbl(FractionCalculator.Round(3.14159, 2)))
        ' FormatDecimal drops trailing zeros and groups thousands, while FormatFixedDecimal keeps
        ' exactly the places asked.
        Assert.Equal("2.5", FractionCalculator.FormatDecimal(2.5, 2))
        Assert.Equal("1,234", FractionCalculator.FormatDecimal(1234.4, 0))
        Assert.Equal("70", FractionCalculator.FormatDecimal(70, 1))
        Assert.Equal("0.1234568", FractionCalculator.FormatDecimal(0.12345678, 7))
        Assert.Equal("2.500", FractionCalculator.FormatFixedDecimal(2.5, 3))
        Assert.Equal("-1,234.0", FractionCalculator.FormatFixedDecimal(-1234, 1))
        Assert.Equal("7", FractionCalculator.FormatFixedDecimal(7.4, 0))
    End Sub

    <Fact>
    Public Sub ReadLinearEquationTakesDecimalAndFractionCoefficients()
        Dim pretty As String = ""
        Dim a, b, c As Double
        FractionCalculator.ReadLinearEquation(".5x + 2 = y", pretty, a, b, c)
        ' Coefficients are of a·x + b·y = c. ".5x + 2 = y" becomes 0.5x − y = −2, and "x + 3/4 =
        ' y" becomes x − y = −0.75.
        Assert.Equal({0.5, -1.0, -2.0}, {a, b, c})
        FractionCalculator.ReadLinearEquation("x + 3/4 = y", pretty, a, b, c)
        Assert.Equal({1.0, -1.0, -0.75}, {a, b, c})
    End Sub

    <Fact>
    Public Sub WriteFractionShowsAValueWithNoFractionAsADecimal()
        Dim fraction As String = "", mixed As String = ""
        FractionCalculator.WriteFraction(-2.75, fraction, mixed)
        ' -2.75 gives "-11/4" and "-2 3/4".
        Assert.Equal({"-11/4", "-2 3/4"}, {fraction, mixed})
        FractionCalculator.WriteFraction(Math.PI, fraction, mixed)
        ' Pi has no fraction found, so both strings fall back to six decimal places.
        Assert.Equal({"3.141593", "3.141593"}, {fraction, mixed})
    End Sub

    <Theory>
    <InlineData("en-US")>
    <InlineData("en-GB")>
    Public Sub INowCountsTheSecondsOfTheDayInAnyCulture(culture As String)
        Dim saved As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is changed to show that the count does not depend on how times are written;
        ' it is restored before asserting.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Dim before As DateTime = DateTime.Now
        Dim seconds As Integer = FractionCalculator.iNow()
        Dim after As DateTime = DateTime.Now
        Threading.Thread.CurrentThread.CurrentCulture = saved
        Dim expected As Func(Of DateTime, Integer) = Function(t) t.Hour * 3600 + t.Minute * 60 + t.Second
        ' Either reading is accepted, in case a second ticks over between them.
        Assert.Contains(seconds, {expected(before), expected(after)})
    End Sub
End Class
