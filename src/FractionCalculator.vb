''' <summary>
''' Shared number parsing, fraction and factor arithmetic, and display formatting. Several searches
''' try denominators up to 1,000,000 and treat a value within 0.0000005 of an integer as that
''' integer.
''' </summary>
Module FractionCalculator

    '***************************************************
    Public Sub Read( _
           ByRef inputValue As Double, _
           inputBox As System.Windows.Forms.TextBox _
           )
        ' Returns the value of a number entered in input box
        ' Works for Integers, finite decimals, fractions, Mixed Numbers

        Dim nLen As Short
        Dim nSpaceBefore As Short
        Dim nSlashPosition As Short
        Dim nSlash As Short
        Dim nNeg As Short
        Dim i As Short
        ' Text longer than 101 characters does not fit myArray.
        Dim myArray(100) As String
        Dim inputString As String = inputBox.Text

        Dim myInteger As Long
        Dim myNumerator As Long
        Dim myDenominator As Long


        '-------Read character by character into myArray()
        nLen = inputString.Length - 1
        For i = 0 To nLen
            myArray(i) = inputString.Substring(i, 1)
        Next

        nSpaceBefore = -1
        nSlashPosition = 0
        nNeg = 0
        nSlash = 0

        '--Negative number?
        For i = 0 To inputString.Length - 1
            If myArray(i) = "-" Then
                nNeg = 1
                myArray(i) = ""
                Exit For
            End If
        Next

        '--Space between whole number/numerator ?
        For i = 0 To inputString.Length - 1
            If myArray(i) = "/" Then Exit For
            If myArray(i) = " " Then
                nSpaceBefore = i
            End If
        Next

        '--Is there a slash?
        For i = 0 To inputString.Length - 1
            If myArray(i) = "/" Then
                nSlashPosition = i
                nSlash = 1
                Exit For
            End If
        Next

        '-- If there's a slash, we know our number is fractional
        If nSlash = 1 Then

            myInteger = 0

            ' Only the last space before the slash counts, and a space at position 0 is not taken
            ' as a whole-number part.
            If nSpaceBefore > 0 Then
                myInteger = inputString.Substring(0, nSpaceBefore)
            End If

            ' myNumerator takes the digits between the last space and the slash, myDenominator
            ' those after the slash, so "2 3/4" gives 2 + 3 / 4 = 2.75.
            myNumerator = inputString.Substring((nSpaceBefore + 1), (nSlashPosition - nSpaceBefore) - 1)

            ' Get denominator
            myDenominator = CLng(inputString.Substring((nSlashPosition + 1), (inputString.Length - nSlashPosition - 1)))

            If nNeg = 0 Then
                inputValue = CDbl(myInteger + (myNumerator / myDenominator))
            Else
                ' The minus is still in inputString, so myInteger or the fraction part may already
                ' be negative; Abs plus subtraction applies it once. "-2 3/4" gives -2 - 0.75 and
                ' "-3/4" gives 0 - Abs(-3 / 4).
                inputValue = CDbl(myInteger - (Math.Abs(myNumerator / myDenominator)))
            End If
        Else
            ' Without a slash the whole text goes to CDbl, which throws on empty or non-numeric
            ' text.
            inputValue = CDbl(inputBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same parsing rules as Read, applied to a string instead of a text box.
    ''' </summary>
    Public Sub ReadString( _
           ByRef inputValue As Double, _
           inputString As String _
           )
        ' Returns the value of a number String
        ' Works for Integers, finite decimals, fractions, Mixed Numbers

        Dim nLen As Short
        Dim nSpaceBefore As Short
        Dim nSlashPosition As Short
        Dim nSlash As Short
        Dim nNeg As Short
        Dim i As Short
        Dim myArray(100) As String

        Dim myInteger As Long
        Dim myNumerator As Long
        Dim myDenominator As Long


        '-------Read character by character into myArray()
        nLen = inputString.Length - 1
        For i = 0 To nLen
            myArray(i) = inputString.Substring(i, 1)
        Next

        nSpaceBefore = -1
        nSlashPosition = 0
        nNeg = 0
        nSlash = 0

        '--Negative number?
        For i = 0 To inputString.Length - 1
            If myArray(i) = "-" Then
                nNeg = 1
                myArray(i) = ""
                Exit For
            End If
        Next

        '--Space between whole number/numerator ?
        For i = 0 To inputString.Length - 1
            If myArray(i) = "/" Then Exit For
            If myArray(i) = " " Then
                nSpaceBefore = i
            End If
        Next

        '--Is there a slash?
        For i = 0 To inputString.Length - 1
            If myArray(i) = "/" Then
                nSlashPosition = i
                nSlash = 1
                Exit For
            End If
        Next

        '-- If there's a slash, we know our number is fractional
        If nSlash = 1 Then

            myInteger = 0

            If nSpaceBefore > 0 Then
                myInteger = inputString.Substring(0, nSpaceBefore)
            End If

            myNumerator = inputString.Substring((nSpaceBefore + 1), (nSlashPosition - nSpaceBefore) - 1)

            ' Get denominator
            myDenominator = CLng(inputString.Substring((nSlashPosition + 1), (inputString.Length - nSlashPosition - 1)))

            If nNeg = 0 Then
                inputValue = CDbl(myInteger + (myNumerator / myDenominator))
            Else
                inputValue = CDbl(myInteger - (Math.Abs(myNumerator / myDenominator)))
            End If
        Else
            inputValue = CDbl(inputString)
        End If
    End Sub

    Public Sub ReadWholeNumber( _
           ByRef theInteger As Long, _
           inputBox As System.Windows.Forms.TextBox _
           )

        Dim nLen As Short
        Dim i As Short
        Dim theInputString As String = inputBox.Text
        Dim myString As String = ""
        Dim myArray(100) As String

        '-------Read character by character into myArray()
        nLen = theInputString.Length - 1
        For i = 0 To nLen
            myArray(i) = theInputString.Substring(i, 1)
            ' Every non-digit is dropped, including a minus and a decimal point, so "-12.5" reads
            ' as 125; text with no digits makes CLng throw.
            If IsDigit(myArray(i)) Then
                myString &= myArray(i)
            End If
        Next

        ' Back to Integer
        theInteger = CLng(myString)
        ' The value goes back with thousands separators, which the digit filter strips again on
        ' the next read.
        inputBox.Text = FormatFixedDecimal(theInteger, 0)
    End Sub

    Public Sub ReadInteger( _
           ByRef theInteger As Long, _
           inputBox As System.Windows.Forms.TextBox _
           )

        Dim nLen As Short
        Dim i As Short
        Dim nNeg As Short = 0
        Dim myArray(100) As String
        Dim theInputString As String = inputBox.Text
        Dim myString As String = ""

        '-------Read character by character into myArray()
        nLen = theInputString.Length - 1
        For i = 0 To nLen
            myArray(i) = theInputString.Substring(i, 1)
            ' A minus counts only before the first digit, because any digit also sets nNeg: "-5-3"
            ' reads as -53 and "5-3" as 53.
            Dim IsNeg As Boolean = (myArray(i) = "-" And nNeg = 0)
            If IsNeg Then
                myString &= "-"
                nNeg = 1
            End If
            If IsDigit(myArray(i)) Then
                myString &= myArray(i)
                nNeg = 1
            End If
        Next

        ' Back to Integer
        theInteger = CLng(myString)
        inputBox.Text = FormatFixedDecimal(theInteger, 0)
    End Sub

    ''' <summary>
    ''' Parses a two-variable linear equation into the form A x + B y = C and builds a spaced
    ''' display string in prettyEqn. Constants, x terms and y terms may sit on either side; terms on
    ''' the right have their signs reversed as they move across.
    ''' </summary>
    Public Sub ReadLinearEquation( _
           ByVal inputEqn As String, _
           ByRef prettyEqn As String, _
           ByRef A As Double, _
           ByRef B As Double, _
           ByRef C As Double _
           )
        ' Universal Sub to process linear equation text, return A, B, C
        '   for example: -3x + 18 = 6y - 8x + 7 yy

        Dim nEquals As Short = 0
        Dim i As Short

        inputEqn = Trim(inputEqn)
        Dim char1 As String
        Dim cleansed As String = ""
        For i = 0 To inputEqn.Length - 1
            If inputEqn.Substring(i, 1) = "=" Then
                nEquals += 1
            End If
        Next

        ' When the count is not one, prettyEqn carries the message and A, B and C are returned
        ' unchanged.
        If nEquals <> 1 Then
            prettyEqn = "There are " & nEquals & " equals signs in an entered equation, but there must be only one.  Please re-enter your equation with only one equal sign."
            Exit Sub
        End If

        '1.  JUST CHARACTES ARE ALLOWED

        For i = 0 To inputEqn.Length - 1
            char1 = inputEqn.Substring(i, 1)
            ' Letters are folded to lower-case x and y and every other character is dropped, so
            ' exactly one "=" guarantees cleansed is not empty.
            If IsDigit(char1) Or char1 = "." Or char1 = "=" Or char1 = "-" Or
              char1 = "+" Or char1 = "/" Or char1 = " " Then
                cleansed &= char1
            Else
                If char1 = "x" Or char1 = "X" Then
                    cleansed &= "x"
                ElseIf char1 = "y" Or char1 = "Y" Then
                    cleansed &= "y"
                End If
            End If
        Next

        '-- 2. GET RID OF EXTRA SPACES
        Dim theSpace As Short = -1
        ' Finds the first space that follows a character other than a digit or space, or the first
        ' of two spaces together. The loop stops one short of the end because it looks at i + 1.
        For i = 1 To cleansed.Length - 1 - 1
            If (Not (IsDigit(cleansed.Substring((i - 1), 1))) And
                 Not (cleansed.Substring((i - 1), 1) = " ")) _
                And cleansed.Substring((i), 1) = " " Then
                theSpace = i - 1
                Exit For
            ElseIf cleansed.Substring((i), 1) = " " And cleansed.Substring(i + 1, 1) = " " Then
                theSpace = i
                Exit For
            End If
        Next

        Do While theSpace > -1
            ' Keeps text through position theSpace and trims the rest, so one pass drops every
            ' space right after that point. Repeating until none is found leaves only single
            ' spaces that follow a digit, as in "2 3/4".
            cleansed = cleansed.Substring(0, theSpace + 1) &
                     Trim(cleansed.Substring(theSpace + 1, (cleansed.Length - 1 - theSpace)))

            theSpace = -1
            For i = 1 To cleansed.Length - 1 - 1
                If (Not (IsDigit(cleansed.Substring((i - 1), 1))) And
                     Not (cleansed.Substring((i - 1), 1) = " ")) _
                    And cleansed.Substring((i), 1) = " " Then
                    theSpace = i - 1
                    Exit For
                ElseIf cleansed.Substring((i), 1) = " " And cleansed.Substring(i + 1, 1) = " " Then
                    theSpace = i
                    Exit For
                End If
            Next
        Loop

        ' Take out all spaces not neccssary

        Dim nSpaceLen As Short = cleansed.Length - 1
        Dim cleansed2 As String = ""
        For i = 0 To nSpaceLen - 1
            ' A space before x, y, + or - is dropped, so "3 x + 4" becomes "3x+4"; a space between
            ' a whole number and a fraction survives.
            If cleansed.Substring(i, 1) = " " And (cleansed.Substring(i + 1, 1) = "x" Or
                cleansed.Substring(i + 1, 1) = "y" Or
                cleansed.Substring(i + 1, 1) = "+" Or
                cleansed.Substring(i + 1, 1) = "-") Then

            Else
                cleansed2 &= cleansed.Substring(i, 1)
            End If
        Next
        ' The last character is appended separately because the test above reads the character at
        ' i + 1.
        cleansed2 &= cleansed.Substring(nSpaceLen, 1)

        '= Get rid of possible first space
        prettyEqn = ""
        nSpaceLen = cleansed2.Length - 1
        ' Adds display spacing: one space between a digit and x or y, two around signs, equals and
        ' letters. "-3x+18=6y" becomes "-  3 x  +  18  =  6 y".
        For i = 0 To nSpaceLen - 1
            prettyEqn &= cleansed2.Substring(i, 1)
            If IsDigit(cleansed2.Substring(i, 1)) Then
                If cleansed2.Substring(i + 1, 1) = "x" Or cleansed2.Substring(i + 1, 1) = "y" Then
                    prettyEqn &= " "
                ElseIf cleansed2.Substring(i + 1, 1) = "-" Or cleansed2.Substring(i + 1, 1) = "+" Or
                       cleansed2.Substring(i + 1, 1) = "=" Then
                    prettyEqn &= "  "
                End If
            Else
                If cleansed2.Substring(i, 1) = "x" Or cleansed2.Substring(i, 1) = "y" Then
                    prettyEqn &= "  "
                ElseIf cleansed2.Substring(i, 1) = "=" Or cleansed2.Substring(i, 1) = "+" Or
                       cleansed2.Substring(i, 1) = "-" Then
                    If IsDigit(cleansed2.Substring(i + 1, 1)) Or cleansed2.Substring(i + 1, 1) = "x" Or
                        cleansed2.Substring(i + 1, 1) = "y" Then
                        prettyEqn &= "  "
                    End If
                End If
            End If

        Next
        prettyEqn &= cleansed2.Substring(nSpaceLen, 1)

        prettyEqn = Trim(prettyEqn)

        '--> Split coefficients into A, B and C

        'First, extract possible Sign (if present), and truncate to "x", "y", or integer, etc
        '  Store in string array .. for example:
        ' -14y + x + -  .125  - 7    = 9/3

        Dim charArray(100) As String
        For i = 0 To cleansed2.Length - 1
            charArray(i) = cleansed2.Substring(i, 1)
        Next

        '--Extract minus signs to have them all front and together...

        Dim numberRunLength(100) As Short
        Dim nn As Short = 1
        ' numberRunLength(i) is the 1-based position of i within a run of digits, spaces, slashes
        ' and points, and 0 for signs, equals and letters. For "-3x+18=6y" it is 0,1,0,0,1,2,0,1,0.
        For i = 0 To cleansed2.Length - 1
            If IsDigit(charArray(i)) Or charArray(i) = " " Or charArray(i) = "/" Or charArray(i) = "." Then
                numberRunLength(i) = nn
                nn += 1
            Else
                numberRunLength(i) = 0
                nn = 1
            End If
        Next

        ' -generate final array of strings
        ' Holds at most 20 tokens, starting at index 1.
        Dim simpleEqn(20) As String
        Dim indSimp As Short = 1
        Dim nAfter As Short

        ' Each sign, equals or letter becomes its own token; a number run is emitted, using its
        ' length from numberRunLength(i - 1), when the character after it is reached.
        For i = 0 To cleansed2.Length - 1 - 1
            If numberRunLength(i) = 0 Then
                If i = 0 Then
                    simpleEqn(indSimp) = cleansed2.Substring(i, 1)
                    indSimp += 1
                ElseIf numberRunLength(i - 1) = 0 Then
                    simpleEqn(indSimp) = cleansed2.Substring(i, 1)
                    indSimp += 1
                Else
                    nAfter = numberRunLength(i - 1)
                    simpleEqn(indSimp) = cleansed2.Substring(i - nAfter, nAfter)
                    indSimp += 1
                    simpleEqn(indSimp) = cleansed2.Substring(i, 1)
                    indSimp += 1
                End If
            End If
        Next
        ' After the loop i is the last index of cleansed2, handled here so a trailing number is
        ' not lost. indSimp ends as the index of the last token, not one past it: "-3x+18=6y"
        ' gives -, 3, x, +, 18, =, 6, y with indSimp 8.
        If numberRunLength(i) = 0 Then
            If numberRunLength(i - 1) = 0 Then
                simpleEqn(indSimp) = cleansed2.Substring(i, 1)
            Else
                nAfter = numberRunLength(i - 1)
                simpleEqn(indSimp) = cleansed2.Substring(i - nAfter, nAfter)
                indSimp += 1
                simpleEqn(indSimp) = cleansed2.Substring(i, 1)
            End If
        Else
            nAfter = numberRunLength(i)
            simpleEqn(indSimp) = cleansed2.Substring(i - nAfter + 1, nAfter)
        End If

        Dim iEquals As Short = 0
        For i = 1 To indSimp
            If simpleEqn(i) = "=" Then
                iEquals = i
                Exit For
            End If
        Next

        Dim coef(20) As Double
        A = 0
        B = 0
        C = 0

        Dim myCoef As TextBox
        ' A scratch text box lets Read parse each number token, so fractions and mixed numbers
        ' work as coefficients.
        myCoef = New TextBox

        For i = 1 To indSimp
            If IsDigit(simpleEqn(i).Substring(0, 1)) Or simpleEqn(i).Substring(0, 1) = "." Then
                myCoef.Text = simpleEqn(i)
                Read(coef(i), myCoef)
                ' At i = 1 simpleEqn(0) is Nothing, which does not equal "-", so a leading number
                ' stays positive.
                If simpleEqn(i - 1) = "-" Then
                    coef(i) = -coef(i)
                End If
                If i = indSimp Then
                    If i < iEquals Then
                        C -= coef(i)
                    End If
                    If i > iEquals Then
                        C += coef(i)
                    End If
                Else
                    ' A number followed by a sign or equals, or standing last, is a constant; it
                    ' moves to C with its sign reversed when it is on the left. A number followed
                    ' by x or y adds to A or B on the left and subtracts on the right.
                    If simpleEqn(i + 1) = "-" Or simpleEqn(i + 1) = "+" Or simpleEqn(i + 1) = "=" Then
                        If i < iEquals Then
                            C -= coef(i)
                        End If
                        If i > iEquals Then
                            C += coef(i)
                        End If
                    ElseIf simpleEqn(i + 1) = "x" Then
                        If i < iEquals Then
                            A += coef(i)
                        End If
                        If i > iEquals Then
                            A -= coef(i)
                        End If
                    ElseIf simpleEqn(i + 1) = "y" Then
                        If i < iEquals Then
                            B += coef(i)
                        End If
                        If i > iEquals Then
                            B -= coef(i)
                        End If
                    End If
                End If
            ElseIf simpleEqn(i) = "x" Then
                If i = 1 Then
                    A += 1
                Else
                    ' A letter straight after a number was already counted with that number; a
                    ' bare letter counts as 1, negated by a preceding minus and again when it is
                    ' right of the equals.
                    If Not IsDigit(simpleEqn(i - 1).Substring(0, 1)) And Not simpleEqn(i - 1).Substring(0, 1) = "." Then
                        If i < iEquals Then
                            If simpleEqn(i - 1) = "-" Then
                                A -= 1
                            Else
                                A += 1
                            End If
                        Else
                            If simpleEqn(i - 1) = "-" Then
                                A += 1
                            Else
                                A -= 1
                            End If
                        End If
                    End If
                End If
            ElseIf simpleEqn(i) = "y" Then
                If i = 1 Then
                    B += 1
                Else
                    If Not IsDigit(simpleEqn(i - 1).Substring(0, 1)) And Not simpleEqn(i - 1).Substring(0, 1) = "." Then
                        If i < iEquals Then
                            If simpleEqn(i - 1) = "-" Then
                                B -= 1
                            Else
                                B += 1
                            End If
                        Else
                            If simpleEqn(i - 1) = "-" Then
                                B += 1
                            Else
                                B -= 1
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' Negating all three keeps the same equation with A not negative: "-3x+18=6y" first gives
        ' A = -3, B = -6, C = -18 and ends as 3x + 6y = 18. When A is zero the sign of B is kept.
        If A < 0 Then
            A = -A
            B = -B
            C = -C
        End If

    End Sub
    '***************************************************
    Public Sub WriteFraction( _
           ByVal inputValue As Double, _
           ByRef fractionString As String, _
           ByRef mixedNumberString As String _
           )
        ' Universal Sub to write any valid number as a fraction and as a mixed number
        ' ** Return FractionString and MixedNumberString
        '    Replaces previous Sub MakeFraction() [1/1/2013]
        '    Works for integers and finite decimals in decimal mode
        '    Expands an IsFinite() or IsInteger() function that only worked for a smaller range of values

        Dim testValue As Double = 0.0000005
        Dim mult As Long = 1
        Dim num As Long

        Dim n As Integer
        ' Takes the smallest n up to 1,000,000 that makes n * inputValue an integer within
        ' 0.0000005, so the fraction is already in lowest terms. 0.75 gives 3/4; 0.333 gives
        ' 333/1000, while 0.3333333 gives 1/3. A whole number, or a value with no such n, keeps
        ' mult 1 and is shown as a decimal to 6 places.
        For n = 1 To 1000000
            If (Math.Abs(n * inputValue - Round(n * inputValue, 0)) < testValue) Then
                mult = n
                num = Round(n * inputValue, 0)
                Exit For
            End If
        Next

        If mult = 1 Then
            fractionString = FormatDecimal(inputValue)
        Else
            fractionString = FormatDecimal(num, 0) & "/" & FormatDecimal(mult, 0)
        End If

        '-- Mixed Number String
        If mult = 1 Then
            mixedNumberString = FormatDecimal(inputValue)
        Else
            ' Get whole number piece:
            Dim wholeNumber As Long
            ' Integer division truncates toward zero, so -2.75 (num -11, mult 4) gives whole -2
            ' and num -3; Abs keeps a single minus in "-2 3/4". With whole 0, num keeps its own
            ' sign: "-3/4".
            wholeNumber = num \ mult

            ' Get new numerator
            num = num - (wholeNumber * mult)
            If wholeNumber = 0 Then
                mixedNumberString = FormatDecimal(num, 0) & "/" & FormatDecimal(mult, 0)
            Else
                mixedNumberString = FormatDecimal(wholeNumber, 0) & " " & FormatDecimal(Math.Abs(num), 0) & "/" & FormatDecimal(mult, 0)
            End If
        End If

    End Sub
    '***************************************************
    Public Sub WriteFractionLimit( _
           ByVal inputValue As Double, _
           ByVal limit As Long, _
           ByRef fractionString As String, _
           ByRef mixedNumberString As String _
           )
        ' Universal Sub to write any valid number as a fraction and as a mixed number
        ' ** Return FractionString and MixedNumberString
        '    Replaces previous Sub MakeFraction() [1/1/2013]
        '    Works for integers and finite decimals in decimal mode
        '    Expands an IsFinite() or IsInteger() function that only worked for a smaller range of values

        Dim testValue As Double = 0.0000005
        Dim mult As Long = 1
        Dim num As Long
        Dim nSuccess As Short = 0

        Dim n As Integer
        ' Same search as WriteFraction but only up to limit, which must fit CInt; with no
        ' denominator that small both strings are "NA", so 0.1 with limit 8 gives "NA".
        For n = 1 To CInt(limit)
            If (Math.Abs(n * inputValue - Round(n * inputValue, 0)) < testValue) Then
                mult = n
                num = Round(n * inputValue, 0)
                nSuccess = 1
                Exit For
            End If
        Next

        Select Case nSuccess
            Case 0
                fractionString = "NA"
                mixedNumberString = "NA"
            Case 1
                If mult = 1 Then
                    fractionString = FormatDecimal(num, 0)
                Else
                    fractionString = FormatDecimal(num, 0) & "/" & FormatDecimal(mult, 0)
                End If

                '-- Mixed Number String
                If mult = 1 Then
                    mixedNumberString = FormatDecimal(num, 0)
                Else
                    ' Get whole number piece:
                    Dim wholeNumber As Long
                    wholeNumber = num \ mult

                    ' Get new numerator
                    num = num - (wholeNumber * mult)
                    If wholeNumber = 0 Then
                        mixedNumberString = FormatDecimal(num, 0) & "/" & FormatDecimal(mult, 0)
                    Else
                        mixedNumberString = FormatDecimal(wholeNumber, 0) & " " & FormatDecimal(Math.Abs(num), 0) & "/" & FormatDecimal(mult, 0)
                    End If
                End If
        End Select

    End Sub
    '***************************************************
    Public Sub FractionPiecesLimit( _
           ByVal inputValue As Double, _
           ByVal limit As Long, _
           ByRef numerator As Long, _
           ByRef denominator As Long _
           )
        ' get numerator and denominator pieces (if finite)
        ' ** Return num, den
        '    Replaces previous Sub MakeFraction() [1/1/2013]
        '    Works for integers and finite decimals in decimal mode
        '    Expands an IsFinite() or IsInteger() function that only worked for a smaller range of values

        Dim testValue As Double = 0.0000005
        Dim nSuccess As Short = 0

        Dim n As Integer
        For n = 1 To CInt(limit)
            If (Math.Abs(n * inputValue - Round(n * inputValue, 0)) < testValue) Then
                denominator = n
                numerator = Round(n * inputValue, 0)
                nSuccess = 1
                Exit For
            End If
        Next

        ' With no denominator up to limit the result is 0/1, the same as for an input of 0; 0.125
        ' with limit 10 gives 1 and 8.
        If nSuccess = 0 Then
            numerator = 0
            denominator = 1
        End If

    End Sub

    ''' <summary>
    ''' Returns 1 for any text without a decimal point, whole numbers included, and 0 otherwise;
    ''' with no return type the value is an Object.
    ''' </summary>
    Public Function IsFraction(ByVal input As String)
        Dim i As Short

        For i = 0 To input.Length - 1
            If input.Substring(i, 1) = "." Then
                Return (0)
            End If
        Next
        Return (1)
    End Function

    Public Sub GetIntegers(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef mult As Long)
        ' converts a valid FF into an equivalent expression with integers

        Dim n As Long
        ' Smallest n that makes a, b and c all integers within 0.0000005, so 0.5, 1/3 and 2 become
        ' 3, 2 and 12 with mult 6. If none up to 1,000,000 works, all four arguments stay as
        ' passed.
        For n = 1 To 1000000
            If Math.Abs(n * a - Round(n * a, 0)) < 0.0000005 _
               And Math.Abs(n * b - Round(n * b, 0)) < 0.0000005 _
               And Math.Abs(n * c - Round(n * c, 0)) < 0.0000005 Then
                a = Round(n * a, 0)
                b = Round(n * b, 0)
                c = Round(n * c, 0)
                mult = n
                Exit For
            End If
        Next
    End Sub


    Public Sub GetIntegersArray(ByVal inputArray As Double(), ByRef outputArray As Long(), ByRef mult As Long)
        ' converts all elements of a valid array that total fractional into an equivalent array with integers

        Dim nValues As Short = inputArray.Length - 1
        Dim intArray(nValues) As Long
        Dim i As Long

        ' Each nonzero element's smallest denominator goes into intArray; zeros stay 0 and
        ' LeastCommonMultiple skips them.
        For i = 0 To inputArray.Length - 1
            If inputArray(i) = 0 Then
                intArray(i) = 0
            Else
                ' Cycle through 1 to 1,000,000 to find the denominator
                Dim n As Long
                For n = 1 To 1000000
                    If Math.Abs(n * inputArray(i) - Round(n * inputArray(i), 0)) < 0.0000005 Then
                        intArray(i) = n
                        Exit For
                    End If
                Next
            End If
        Next

        ' Find LCM
        Dim mult1 As Long
        ' {0.5, 0.25, 3} gives denominators {2, 4, 1}, LCM 4 and output {2, 1, 12}.
        LeastCommonMultiple(intArray, mult1)

        ' When every element is zero no LCM is assigned, so mult comes back 0.
        mult = mult1

        ' Find array of integer equivalent
        For i = 0 To nValues
            ' outputArray must already hold at least as many elements as inputArray; it is filled,
            ' not resized.
            outputArray(i) = Round(inputArray(i) * mult, 0)
        Next
    End Sub
    Public Sub LeastCommonMultiple(ByVal integerArray As Long(), ByRef nLCM As Long)
        ' Returns the least common multiple of an array of positive integers
        ' ** Returns nLCM

        ' Identify largest element in array
        Dim i As Long
        Dim n As Long
        Dim denominator As Long
        Dim numberNonzeroElements As Short = 0
        Dim nMatchZero As Short = 0

        denominator = 0

        For i = 0 To integerArray.Length - 1
            If integerArray(i) > denominator Then
                denominator = integerArray(i)
            End If
        Next

        '-- find number of non-zero values
        For i = 0 To integerArray.Length - 1
            If Not integerArray(i) = 0 Then
                numberNonzeroElements += 1
            End If
        Next

        '-- Does denominator divide evenly into each and every element?

        For n = denominator To 1000000
            For i = 0 To integerArray.Length - 1
                If Not integerArray(i) = 0 Then
                    If n Mod integerArray(i) = 0 Then
                        nMatchZero += 1
                        If nMatchZero = numberNonzeroElements Then
                            nLCM = n
                            Exit For
                        End If
                    Else
                        '-- If not, forget about it, and try another denominator ..
                        Exit For
                    End If
                End If
            Next

            If nMatchZero = numberNonzeroElements Then
                Exit For
            End If
            nMatchZero = 0
        Next

    End Sub
    Public Sub GetAllFactors(ByVal n As Long, _
                             ByRef nFactors() As Long, _
                             ByRef numberOfFactors As Short _
                             )
        ' Get all factors (less than 1,000,000) of a positive integer
        ' ** Return Array NFactors()
        ' ** Array [0] is nLCF, array[1] is 1, then smaller numbers in sequence.

        ' Notes:
        ' sqRootN must be strictly the result of a Def double, not a Def Long ..
        '             or an error will be generated.
        '   - Set NumberOfFactors to -1 if number has too many factors to handle

        Dim c As Long
        Dim s As Short
        Dim t As Short
        Dim sqRootN As Long

        n = Math.Abs(n)

        ' Fill array first with zeroes ... 
        For c = 0 To UBound(nFactors)
            nFactors(c) = 0
        Next

        ' Set smallest factor as 1
        nFactors(1) = 1

        '-- For the special cases of one and two ...
        If n = 1 Then
            ' For 1 and 2, nFactors(0) is left at 0.
            numberOfFactors = 1
        ElseIf n = 2 Then
            nFactors(2) = 2
            numberOfFactors = 2
        Else

            ' Get start of cycle .. 
            s = 1

            ' find maximum factor will be less than or equal to the square root 
            sqRootN = Int(Math.Sqrt(n))

            Try
                ' get factors from 2 to square root of n. When found put into array.
                '   - the only factors larger than sqRootN will be algebraic conjugates of those in
                '     preceding cycle ..
                For c = 2 To sqRootN
                    If n Mod c = 0 Then
                        s = s + 1
                        nFactors(s) = c
                    End If
                Next

                ' Reset cycle endpoint .. 
                If nFactors(s) ^ 2 = n Then
                    t = s - 1
                Else
                    t = s
                End If

                ' Factors above the square root are n divided by those below it, taken in reverse
                ' so the list stays ascending; t skips the square root so it is not listed twice.
                ' n = 36 gives 1, 2, 3, 4, 6, 9, 12, 18, 36, count 9, with nFactors(0) = 36.
                For c = t To 1 Step -1
                    s = s + 1
                    nFactors(s) = n / nFactors(c)
                Next

                numberOfFactors = s
                nFactors(0) = n
            Catch ex As Exception
                ' Any exception here, such as nFactors being too short, gives -1.
                numberOfFactors = -1
            End Try

        End If
    End Sub

    Public Sub GreatestCommonFactor(ByVal integerArray As Long(), _
    ByRef nGCF As Long _
    )
        ' Returns the greatest common factor of an array of positive integers
        ' ** Returns nGCF

        ' Identify largest element in array
        Dim i, j As Long

        Dim nDenominator As Long
        Dim numberNonzeroElements As Short = 0
        Dim nMatchZero As Short = 0

        ' Find lowest value
        For i = 0 To integerArray.Length - 1
            If integerArray(i) <> 0 Then
                nDenominator = Math.Abs((integerArray(i)))
                Exit For
            End If
        Next

        For i = 0 To integerArray.Length - 1
            If Math.Abs(integerArray(i)) < nDenominator And Not integerArray(i) = 0 Then
                nDenominator = Math.Abs((integerArray(i)))
            End If
        Next

        '-- find number of non-zero values
        For i = 0 To integerArray.Length - 1
            If Not integerArray(i) = 0 Then
                numberNonzeroElements += 1
            End If
        Next

        '-- Does denominator divide evenly into each and every element?

        For j = nDenominator To 1 Step -1
            nMatchZero = 0
            For i = 0 To integerArray.Length - 1
                If Not integerArray(i) = 0 Then
                    If Not integerArray(i) Mod j = 0 Then
                        '-- If not, forget about it, and try another denominator ..
                        Exit For
                    Else
                        nMatchZero += 1
                    End If
                End If
            Next

            If nMatchZero = numberNonzeroElements Then
                nGCF = j
                Exit Sub
            End If
        Next

    End Sub

    Public Sub QuadRoots(ByVal a As Double, ByVal b As Double, ByVal c As Double, _
                         ByRef root1 As Double, ByRef root2 As Double)

        ' Universal Sub for nonzero a, b, c only: Returns root1 and root2
        '   as solutions of  a*x^2 + b*x + c = 0

        Dim bsquaredMinus4ac As Double
        bsquaredMinus4ac = (b ^ 2) - (4 * a * c)
        If bsquaredMinus4ac > 0 Then
            ' With a > 0, root1 is the smaller root: 1, -5, 6 gives 2 and 3. When the discriminant
            ' is zero or negative, root1 and root2 keep their passed values.
            root1 = (-b - Math.Sqrt(bsquaredMinus4ac)) / (2 * a)
            root2 = (-b + Math.Sqrt(bsquaredMinus4ac)) / (2 * a)
        Else
            ' These are imaginary roots -- but not needed to be taken care of now --
        End If

    End Sub

    Public Sub RootRedux(ByVal nRoot As Long, _
                                ByRef nCoef As Long, _
                                ByRef nRootRemain As Long _
                                )
        Dim i As Long

        '== Find largest perfect square factor ..
        Dim largestIntegerSqRoot As Long
        largestIntegerSqRoot = Int(Math.Sqrt(Math.Abs(nRoot)))

        If nRoot = 0 Then
            nCoef = 0
            nRootRemain = 0
        Else
            ' Squares are tried from the largest possible down, so the first hit is the largest
            ' square factor: 72 gives 6 and 2, since 36 divides 72 but 64 and 49 do not. i = 1
            ' always divides, so a nonzero nRoot always assigns both outputs.
            For i = largestIntegerSqRoot To 1 Step -1
                If nRoot Mod (i ^ 2) = 0 Then
                    nCoef = i
                    nRootRemain = nRoot / (i ^ 2)
                    Exit Sub
                End If
            Next
        End If

    End Sub
    Public Sub RootFractionSimplify(ByVal inputValue As Double, _
                                    ByRef rootString As String, _
                                    ByRef rootPresent As Short)
        ' Modified 2/8/2013

        ' Function to make root of finite fraction 
        Dim n As Integer
        Dim bigNumberFactors(2) As Long
        Dim bigNumberGCF As Long
        Dim num As Long
        Dim newDenom As Long = 1
        Dim remainingRoot As Long

        ' inputs must be positive.  Get positive absolute value ..
        inputValue = Math.Abs(inputValue)
        Dim num2 As Long

        For n = 1 To 1000000
            If (Math.Abs(n * inputValue - Round(n * inputValue, 0)) < 0.0000005) Then
                newDenom = n
                num2 = Round(n * inputValue, 0)
                Exit For
            End If
        Next

        ' Need integer larger than num2
        num2 = num2 * newDenom

        '== Remove largest perfect square factor from radicand Square root is remaining coefficient
        '   and also find new radicand
        RootRedux(num2, num, remainingRoot)

        '== Now, remove largest common factor from newdenom and remaining root coefficient
        bigNumberFactors(0) = num
        bigNumberFactors(1) = newDenom
        ' Only num and newDenom are reduced; the radicand already has no square factor.
        GreatestCommonFactor(bigNumberFactors, bigNumberGCF)

        num = Math.Round((num / bigNumberGCF), 0)
        newDenom = Math.Round((newDenom / bigNumberGCF), 0)

        ' The 4 cases:
        '   newDenom = 1,  denom = 1, x radical sign y
        '   newDenom = 1,  denom = x, (x radical sign y) / z
        '   newdenom = x,  Num = 1,   x radical sign z
        '   newDenom = x,  Num = y,   ( y radical sign z ) / x


        If (newDenom = 1) Then
            ' rootPresent is 1 only when a radical remains in rootString; 9 gives "3" with
            ' rootPresent 0.
            If (remainingRoot = 1) Then
                rootString = num
                rootPresent = 0
            Else
                If (num = 1) Then
                    rootString = Form1.sqRootSign & " " & remainingRoot
                End If
                If (Not num = 1) Then
                    rootString = num & " " & Form1.sqRootSign & " " & remainingRoot
                End If
                rootPresent = 1
            End If
        Else
            If (remainingRoot = 1) Then
                rootString = num & " / " & newDenom
                rootPresent = 0
            Else
                If (num = 1) Then
                    rootString = "( " & Form1.sqRootSign & " " & remainingRoot & " ) / " & newDenom
                End If
                If (Not num = 1) Then
                    rootString = "( " & num & " " & Form1.sqRootSign & " " & remainingRoot & " ) / " _
                                & newDenom
                End If
                rootPresent = 1
            End If
        End If
        '-- End Sub of RootFraction

    End Sub

    Public Function IsDigit(ByVal c As String) As Boolean
        ' could use char.IsDigit(text, start) 
        ' "At location start in string "text",
        ' is there a digit?  Returns ob boolean true or false."

        If c = "0" Or c = "1" Or c = "2" Or c = "3" Or c = "4" Or c = "5" Or c = "6" _
        Or c = "7" Or c = "8" Or c = "9" Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Spaced_6_Integer(ByVal num As Long) As String
        ' Give six-place numbers for easier visual comparison on screen output
        Spaced_6_Integer = ""
        ' Each missing digit adds two spaces and the missing thousands digit three, covering its
        ' comma too; 5 gets eleven spaces before it.
        If num < 100000 Then
            Spaced_6_Integer &= "  "
        End If
        If num < 10000 Then
            Spaced_6_Integer &= "  "
        End If
        If num < 1000 Then
            Spaced_6_Integer &= "   "
        End If
        If num < 100 Then
            Spaced_6_Integer &= "  "
        End If
        If num < 10 Then
            Spaced_6_Integer &= "  "
        End If
        Spaced_6_Integer &= Format(num, "#,##0")
    End Function
    Public Function Spaced_7_Integer(ByVal num As Long) As String
        ' Give seven-place numbers for easier visual comparison on screen output
        Spaced_7_Integer = ""
        ' The missing millions digit adds three spaces, covering its comma as well.
        If num < 1000000 Then
            Spaced_7_Integer &= "   "
        End If
        If num < 100000 Then
            Spaced_7_Integer &= "  "
        End If
        If num < 10000 Then
            Spaced_7_Integer &= "  "
        End If
        If num < 1000 Then
            Spaced_7_Integer &= "   "
        End If
        If num < 100 Then
            Spaced_7_Integer &= "  "
        End If
        If num < 10 Then
            Spaced_7_Integer &= "  "
        End If
        Spaced_7_Integer &= Format(num, "#,##0")
    End Function
    Public Function Spaced_9_Integer(ByVal num As Long) As String
        ' Give nine-place numbers for easier visual comparison on screen output
        Spaced_9_Integer = ""
        If num < 100000000 Then
            Spaced_9_Integer &= "  "
        End If
        If num < 10000000 Then
            Spaced_9_Integer &= "  "
        End If
        If num < 1000000 Then
            Spaced_9_Integer &= "   "
        End If
        If num < 100000 Then
            Spaced_9_Integer &= "  "
        End If
        If num < 10000 Then
            Spaced_9_Integer &= "  "
        End If
        If num < 1000 Then
            Spaced_9_Integer &= "   "
        End If
        If num < 100 Then
            Spaced_9_Integer &= "  "
        End If
        If num < 10 Then
            Spaced_9_Integer &= "  "
        End If
        Spaced_9_Integer &= Format(num, "#,##0")
    End Function

    Public Sub Print(printForm As Form)
        Dim PDoc As New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
        PDoc.Form = printForm

        Select Case Form1.printDevice
            Case 0
                PDoc.PrintAction = Printing.PrintAction.PrintToPrinter
            Case 1
                PDoc.PrintAction = Printing.PrintAction.PrintToPreview
            Case 2
                ' Print-to-file not currently active
                MessageBox.Show("Print to file option is not currently active.  " _
                        & "Please select another option.", "Non-Numerical Parameter", _
                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
        End Select

        Select Case Form1.printOrientation
            Case 0
                PDoc.PrinterSettings.DefaultPageSettings.Landscape = False
            Case 1
                PDoc.PrinterSettings.DefaultPageSettings.Landscape = True
        End Select

        Try
            ' In print settings setting default printer margins
            PDoc.PrinterSettings.DefaultPageSettings.Margins.Left = 100 * Form1.marginLeft
            PDoc.PrinterSettings.DefaultPageSettings.Margins.Right = 100 * Form1.marginRight
            PDoc.PrinterSettings.DefaultPageSettings.Margins.Top = 100 * Form1.marginTop
            PDoc.PrinterSettings.DefaultPageSettings.Margins.Bottom = 100 * Form1.marginBottom

            ' Any exception while setting margins or printing, such as no printer being available,
            ' shows the message instead of propagating.
            PDoc.Print()
        Catch ex As Exception
            MessageBox.Show("Unable to print this form.", "Unable to Print", _
              MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Math.Round rounds halves to even, so Round(2.5, 0) is 2 and Round(0.125, 2) is 0.12. No
    ''' return type is declared, so the result is an Object.
    ''' </summary>
    Public Function Round(ByVal myNum As Double, ByVal nDecimals As Short)
        ' Replaces VBScript Round() function.
        Round = Math.Round(myNum * 10 ^ nDecimals) / 10 ^ nDecimals
    End Function

    Public Function FormatPercent(x As Double) As String
        ' x is a fraction of 1: 0.1234 shows as "12.3 %".
        FormatPercent = Format(Round(x * 100, 1), "##0.0") & " %"
    End Function
    Public Function FormatDecimal(x As Double, Optional ByVal n As Short = 6) As String
        ' Reformats doubles to display as character string (this is just string formatting)
        ' n specifies number of digits, current max resolution is billions
        '    User must pick their precision from 0 to 12 -- see sub FrmanNum in tools menu
        FormatDecimal = "" ' default first entry

        Select Case n
            Case 0
                ' The # digits drop trailing zeros, so 2.50 with n = 2 shows "2.5".
                FormatDecimal = Format(Round(x, 0), "#,##0")
            Case 1
                FormatDecimal = Format(Round(x, 1), "#,##0.#")
            Case 2
                FormatDecimal = Format(Round(x, 2), "#,##0.##")

            Case 3
                FormatDecimal = Format(Round(x, 3), "#,##0.###")
            Case 4
                FormatDecimal = Format(Round(x, 4), "#,##0.####")
            Case 5
                FormatDecimal = Format(Round(x, 5), "#,##0.#####")

            Case 6
                FormatDecimal = Format(Round(x, 6), "#,##0.######")
            Case 7
                FormatDecimal = Format(Round(x, 7), "#,##0.#######")
            Case 8
                FormatDecimal = Format(Round(x, 8), "#,##0.########")
            Case 9
                FormatDecimal = Format(Round(x, 9), "#,##0.#########")
            Case 10
                FormatDecimal = Format(Round(x, 10), "#,##0.##########")
            Case 11
                ' Cases 11 and 12 still round to 10 places before formatting.
                FormatDecimal = Format(Round(x, 10), "#,##0.###########")
            Case 12
                FormatDecimal = Format(Round(x, 10), "#,##0.############")
            Case Else
                ' Any n outside 0 to 12 uses 6 places.
                FormatDecimal = Format(Round(x, 6), "#,##0.######")
        End Select
    End Function

    Public Function FormatFixedDecimal(x As Double, Optional ByVal n As Short = 6) As String
        ' Reformats doubles to display as character string (this is just string formatting)
        ' n specifies number of digits, current max resolution is billions
        '    User must pick their precision from 0 to 12 -- see sub FrmanNum in tools menu
        FormatFixedDecimal = "" ' default first entry

        Select Case n
            Case 0
                FormatFixedDecimal = Format(Round(x, 0), "#,##0")
            Case 1
                ' Always exactly n decimals: 2.5 with n = 3 shows "2.500".
                FormatFixedDecimal = Format(Round(x, 1), "#,##0.0")
            Case 2
                FormatFixedDecimal = Format(Round(x, 2), "#,##0.00")

            Case 3
                FormatFixedDecimal = Format(Round(x, 3), "#,##0.000")
            Case 4
                FormatFixedDecimal = Format(Round(x, 4), "#,##0.0000")
            Case 5
                FormatFixedDecimal = Format(Round(x, 5), "#,##0.00000")

            Case 6
                FormatFixedDecimal = Format(Round(x, 6), "#,##0.000000")
            Case 7
                FormatFixedDecimal = Format(Round(x, 7), "#,##0.0000000")
            Case 8
                FormatFixedDecimal = Format(Round(x, 8), "#,##0.00000000")
            Case 9
                FormatFixedDecimal = Format(Round(x, 9), "#,##0.000000000")
            Case 10
                FormatFixedDecimal = Format(Round(x, 10), "#,##0.0000000000")
            Case 11
                FormatFixedDecimal = Format(Round(x, 10), "#,##0.00000000000")
            Case 12
                FormatFixedDecimal = Format(Round(x, 10), "#,##0.000000000000")
            Case Else
                FormatFixedDecimal = Format(Round(x, 6), "#,##0.000000")
        End Select
    End Function

    Public Function FormatTrimmedDecimal(x As Double, Optional ByVal n As Short = 6) As String
        ' Reformats doubles to display as character string (this is just string formatting)
        '   -- FormatDecimal with at least one decimal place
        ' n specifies number of digits, current max resolution is billions
        '    User must pick their precision from 0 to 12 -- see sub FrmanNum in tools menu
        FormatTrimmedDecimal = "" ' default first entry

        Select Case n
            Case 0
                FormatTrimmedDecimal = Format(Round(x, 0), "#,##0")
            Case 1
                FormatTrimmedDecimal = Format(Round(x, 1), "#,##0.0")
            Case 2
                ' The first decimal is fixed and the rest optional: 3 with n = 4 shows "3.0",
                ' 3.14159 shows "3.1416".
                FormatTrimmedDecimal = Format(Round(x, 2), "#,##0.0#")

            Case 3
                FormatTrimmedDecimal = Format(Round(x, 3), "#,##0.0##")
            Case 4
                FormatTrimmedDecimal = Format(Round(x, 4), "#,##0.0###")
            Case 5
                FormatTrimmedDecimal = Format(Round(x, 5), "#,##0.0####")

            Case 6
                FormatTrimmedDecimal = Format(Round(x, 6), "#,##0.0#####")
            Case 7
                FormatTrimmedDecimal = Format(Round(x, 7), "#,##0.0######")
            Case 8
                FormatTrimmedDecimal = Format(Round(x, 8), "#,##0.0#######")
            Case 9
                FormatTrimmedDecimal = Format(Round(x, 9), "#,##0.0########")
            Case 10
                FormatTrimmedDecimal = Format(Round(x, 10), "#,##0.0#########")
            Case Else
                ' n outside 0 to 10 uses 4 places, not 6 as in FormatDecimal.
                FormatTrimmedDecimal = Format(Round(x, 4), "#,##0.0###")
        End Select
    End Function

    Public Function RF_NoLeadingZero(x As Double, Optional ByVal n As Short = 12) As String
        '  as above, display without leading zeroes as needed

        RF_NoLeadingZero = "" ' default first entry

        ' Only 6, 9 and 12 are handled; any other n returns an empty string.
        Select Case n
            Case 6
                RF_NoLeadingZero = RF6_NoLeadingZero(x)
            Case 9
                RF_NoLeadingZero = RF9_NoLeadingZero(x)
            Case 12
                RF_NoLeadingZero = RF12_NoLeadingZero(x)
        End Select
    End Function
    Public Function RF6_NoLeadingZero(x As Double)
        ' The all-# integer part drops a leading zero and the spaces split the decimals in threes:
        ' 0.1234567 shows ".123 457".
        RF6_NoLeadingZero = Format(Round(x, 6), "#,###.000 000")
    End Function
    Public Function RF9_NoLeadingZero(x As Double) As String
        RF9_NoLeadingZero = Format(Round(x, 9), "#,###.000 000 000")
    End Function
    Public Function RF12_NoLeadingZero(x As Double) As String
        RF12_NoLeadingZero = Format(Round(x, 12), "#,###.000 000 000 000")
    End Function
    Public Function RF14_NoLeadingZero(x As Double) As String
        RF14_NoLeadingZero = Format(Round(x, 14), "#,###.000 000 000 000 00")
    End Function
    Public Function RF15_NoLeadingZero(x As Double) As String
        RF15_NoLeadingZero = Format(Round(x, 15), "#,###.000 000 000 000 000")
    End Function

    Public Function iNow() As Integer
        ' Converts system time (hh:mm:ss) to count of seconds with hh*3600 + mm*60 + ss
        ' Only used to measure *elapsed* time during study and quizzes in progress
        ' REQ uses hhmmss, not iNow()
        Dim timeOfDay As Integer
        Dim hh0 As Integer
        Dim mm0 As Integer
        Dim ss0 As Integer
        Dim myText As String = ""
        Dim myOnlyNumerals As String = ""
        Dim i As Integer

        ' The clock is read on 24 hours whatever the culture, and the last two characters are
        ' skipped; "13:05:09 PM" yields digits 130509 and 13 * 3600 + 5 * 60 + 9 = 47109 seconds.
        myText = DateTime.Now.ToString("HH:mm:ss tt", Globalization.CultureInfo.InvariantCulture)
        For i = 0 To myText.Length - 3
            If Char.IsDigit(myText(i)) Then
                myOnlyNumerals &= myText(i)
            End If
        Next

        timeOfDay = CSng(myOnlyNumerals)
        ' The packed hhmmss number is split by dividing by 10000 and 100.
        hh0 = timeOfDay \ 10000
        mm0 = timeOfDay \ 100 - hh0 * 100
        ss0 = timeOfDay - hh0 * 10000 - mm0 * 100

        Return hh0 * 3600 + mm0 * 60 + ss0
    End Function

    Public Function DisplayText(ByVal x As Double, ByVal nDec As Short, _
            ByVal nRound As Short, ByRef txtTest As System.Windows.Forms.TextBox) As String
        ' This function converts x to an output string, according to setting of user.
        ' ** Replaces:  Public Sub DisText()

        'txtTest  is no longer needed in this sub, but it's still listed
        '   as a 3rd argument so that the syntax of the calling statements won't need to be modified

        Dim Was As String
        Dim WasInteger As String
        Was = ""
        WasInteger = ""

        '==  See if decimal regime is on ==
        If nDec = 0 Then
            WriteFraction(x, Was, WasInteger)
        End If

        If nDec = 1 Then
            Was = FormatDecimal(x, nRound)
        End If

        Return Was
    End Function

End Module
