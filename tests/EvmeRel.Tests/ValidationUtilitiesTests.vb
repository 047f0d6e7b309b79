' Checks the shared ValidationUtilities functions against good and bad input. Several names read
' the opposite way: f_IsInputEmpty returns True for acceptable text, and f_IsLessThanZeroDec
' returns True for anything that is not a number. Phone and postcode checks depend on the global
' v_cCountry, which the test sets per country and then restores.
Imports EvmeRel.ValidationUtilities

''' <summary>
''' The shared input checks of ValidationUtilities, on good and bad input.
''' </summary>
Public Class ValidationUtilitiesTests

    <Fact>
    Public Sub EmptyAndNullTests()
        Assert.True(f_IsStringEmpty(Nothing))
        Assert.True(f_IsStringEmpty(DBNull.Value))
        Assert.True(f_IsStringEmpty(""))
        ' Whitespace-only text counts as empty, but padded text and "ZNULL" do not.
        Assert.True(f_IsStringEmpty("   "))
        Assert.False(f_IsStringEmpty("A"))
        Assert.False(f_IsStringEmpty(" 001 "))
        Assert.False(f_IsStringEmpty("ZNULL"))

        Assert.True(f_IsEnull("ZNULL"))
        ' Trailing spaces are ignored, but "ZNULLX" and "" are rejected, so this is neither a
        ' prefix match nor an empty test.
        Assert.True(f_IsEnull("ZNULL   "))
        Assert.True(f_IsEnull(DBNull.Value))
        Assert.True(f_IsEnull(Nothing))
        Assert.False(f_IsEnull(""))
        Assert.False(f_IsEnull("123 Main St"))
        Assert.False(f_IsEnull("ZNULLX"))
    End Sub

    <Fact>
    Public Sub TextInputTests()
        ' True means accepted: three or more characters, even with spaces or punctuation, and no
        ' line break.
        Assert.True(f_IsInputEmpty("ABC"))
        Assert.True(f_IsInputEmpty("Smith & Sons, Inc."))
        Assert.True(f_IsInputEmpty("  abc  "))
        Assert.False(f_IsInputEmpty("AB"))
        Assert.False(f_IsInputEmpty(""))
        Assert.False(f_IsInputEmpty(Nothing))
        Assert.False(f_IsInputEmpty("AB" & vbCr & "C"))

        Assert.True(f_IsInputEmptyQ("Oak Frame 8x10"))
        ' The limit is 50 characters: 50 passes and 51 fails.
        Assert.True(f_IsInputEmptyQ(New String("D"c, 50)))
        Assert.False(f_IsInputEmptyQ(New String("D"c, 51)))
        Assert.False(f_IsInputEmptyQ("Oak Frame" & vbCrLf))
        Assert.False(f_IsInputEmptyQ("Oa"))

        Assert.True(f_IsInputEmptyV("VEND01"))
        ' This variant allows up to 57 characters.
        Assert.True(f_IsInputEmptyV(New String("V"c, 57)))
        Assert.False(f_IsInputEmptyV(New String("V"c, 58)))
        Assert.False(f_IsInputEmptyV("VEND01" & vbCr))
    End Sub

    <Fact>
    Public Sub ShorteningLoopStopsOnceReturnKeyIsCut()
        ' The same cut-down loop the inventory clean-up runs over a description.
        Dim [cStr] As String = "Oak Frame" & vbCrLf
        Dim cCounter As Int16 = 50
        Dim cHasDatagtThree As Boolean = True
        ' The string is 11 characters with CR LF. Cuts at 50 down to 11 change nothing, 10 drops
        ' the LF, and 9 drops the CR. The next check then passes and the loop stops with "Oak
        ' Frame".
        Do While cHasDatagtThree
            If f_IsInputEmptyQ([cStr]) = True Then
                cHasDatagtThree = False
            Else
                [cStr] = Mid([cStr], 1, cCounter)
            End If
            cCounter = cCounter - 1
            ' Stops after 50 passes even if no length ever passes the check.
            If cCounter = 0 Then cHasDatagtThree = False
        Loop
        Assert.Equal("Oak Frame", [cStr])
    End Sub

    <Fact>
    Public Sub NumericTests()
        Assert.True(f_IsLessThanZeroDec("-0.01"))
        ' Non-numeric, empty and DBNull input are all flagged the same as a negative value.
        Assert.True(f_IsLessThanZeroDec("abc"))
        Assert.True(f_IsLessThanZeroDec(""))
        Assert.True(f_IsLessThanZeroDec(DBNull.Value))
        Assert.False(f_IsLessThanZeroDec("0.00"))
        Assert.False(f_IsLessThanZeroDec("12.50"))
        Assert.False(f_IsLessThanZeroDec(3.5D))

        Assert.True(f_IsLessThanZeroInt("-1"))
        ' "1.5" is flagged because it is not a whole number.
        Assert.True(f_IsLessThanZeroInt("1.5"))
        Assert.True(f_IsLessThanZeroInt("x"))
        Assert.False(f_IsLessThanZeroInt("0"))
        Assert.False(f_IsLessThanZeroInt("25"))

        ' Empty input is flagged along with zero and negatives.
        Assert.True(f_IsLessThanOneInt(""))
        Assert.True(f_IsLessThanOneInt("0"))
        Assert.True(f_IsLessThanOneInt("-3"))
        Assert.False(f_IsLessThanOneInt("1"))
        Assert.False(f_IsLessThanOneInt("12"))

        ' Round-up value: must be strictly between 0 and 1.
        Assert.True(f_IsLessThanOneDec("0.95"))
        Assert.False(f_IsLessThanOneDec("1.00"))
        ' Unlike the less-than checks, this returns False for empty and DBNull. Each function
        ' treats unusable input as failing its own test.
        Assert.True(f_IsGreaterThanZeroDec("0.95"))
        Assert.False(f_IsGreaterThanZeroDec("0"))
        Assert.False(f_IsGreaterThanZeroDec("0.00"))
        Assert.False(f_IsGreaterThanZeroDec("-2.50"))
        Assert.False(f_IsGreaterThanZeroDec(""))
        Assert.False(f_IsGreaterThanZeroDec(DBNull.Value))
        Assert.True(f_IsGreaterThanZeroDec(2.5D))

        Assert.True(f_IsGreaterThanZeroInt("1"))
        ' Accepts a boxed Integer as well as its text form.
        Assert.True(f_IsGreaterThanZeroInt(7))
        Assert.False(f_IsGreaterThanZeroInt("0"))
        Assert.False(f_IsGreaterThanZeroInt("2.5"))
        Assert.False(f_IsGreaterThanZeroInt("two"))
    End Sub

    <Fact>
    Public Sub IdAndItemNumberTests()
        ' Needs exactly two letters or digits.
        Assert.True(f_IsValidID2ad("A1"))
        Assert.True(f_IsValidID2ad("ZZ"))
        Assert.False(f_IsValidID2ad("A"))
        Assert.False(f_IsValidID2ad("A-"))
        Assert.False(f_IsValidID2ad("ABC"))

        Assert.True(f_IsValidID2d("07"))
        ' "13" passes, so only the two-digit form is checked, not a range.
        Assert.True(f_IsValidID2d("13"))
        Assert.False(f_IsValidID2d("7"))
        Assert.False(f_IsValidID2d("0A"))

        Assert.True(f_IsValidID3d("001"))
        Assert.False(f_IsValidID3d("01"))
        Assert.False(f_IsValidID3d("1000"))

        Assert.True(f_IsValidID8ad("00012345"))
        ' Needs exactly eight letters or digits.
        Assert.True(f_IsValidID8ad("0001234A"))
        Assert.False(f_IsValidID8ad("1234567"))
        Assert.False(f_IsValidID8ad("1234-678"))
        Assert.False(f_IsValidID8ad(""))

        ' Needs at least two letters, digits or hyphens. Spaces, slashes and DBNull are rejected.
        Assert.True(f_IsItemNumberValid("AB"))
        Assert.True(f_IsItemNumberValid("FR-1020-OAK"))
        Assert.False(f_IsItemNumberValid("A"))
        Assert.False(f_IsItemNumberValid("FR 1020"))
        Assert.False(f_IsItemNumberValid("FR/1020"))
        Assert.False(f_IsItemNumberValid(DBNull.Value))
    End Sub

    <Fact>
    Public Sub EmailAndDateTests()
        Assert.True(f_IsValidEmail("sales@example.com"))
        Assert.True(f_IsValidEmail("first.last@mail.example.co.uk"))
        Assert.False(f_IsValidEmail("sales@"))
        Assert.False(f_IsValidEmail("sales.example.com"))
        ' The part after @ needs a dot.
        Assert.False(f_IsValidEmail("sales@example"))
        Assert.False(f_IsValidEmail(""))

        Assert.True(f_IsValidDate("2014-03-15"))
        ' Month 13 makes this invalid even though the format matches.
        Assert.False(f_IsValidDate("2014-13-45"))
        Assert.False(f_IsValidDate("next week"))
        Assert.False(f_IsValidDate(""))
    End Sub

    <Fact>
    Public Sub PhoneAndZipByCountryTests()
        ' f_IsValidPhone and f_IsValidZipCode read v_cCountry, so the value is saved and restored.
        Dim vSaveCountry As String = v_cCountry
        Try
            v_cCountry = "United States"
            Assert.True(f_IsValidPhone("123-123-1234"))
            ' A leading "1-" and trailing text are accepted, but bare digits are not.
            Assert.True(f_IsValidPhone("1-123-123-1234 abcd"))
            Assert.False(f_IsValidPhone("1231231234"))
            Assert.False(f_IsValidPhone("12-123-1234"))
            Assert.True(f_IsValidZipCode("45402"))
            Assert.True(f_IsValidZipCode("45402-1234"))
            Assert.False(f_IsValidZipCode("4540"))
            Assert.False(f_IsValidZipCode("K1A 0B1"))

            v_cCountry = "Canada"
            Assert.True(f_IsValidPhone("613-555-0100 x12"))
            Assert.True(f_IsValidZipCode("K1A 0B1"))
            ' The Canadian setting rejects the US five-digit code.
            Assert.False(f_IsValidZipCode("45402"))

            v_cCountry = "United Kingdom"
            Assert.True(f_IsValidPhone("020 7946 0000"))
            ' A letter in place of the first digit fails.
            Assert.False(f_IsValidPhone("x20 7946 0000"))
            Assert.True(f_IsValidZipCode("SW1A 1AA"))
            Assert.True(f_IsValidZipCode("M1 1AE"))
            Assert.False(f_IsValidZipCode("12345"))

            v_cCountry = "Australia"
            Assert.True(f_IsValidPhone("02 9999 9999"))
            Assert.True(f_IsValidZipCode("2000"))
            ' Australian postcodes are four digits; five fails.
            Assert.False(f_IsValidZipCode("20000"))

            ' Runs under the Australian setting still in effect.
            Assert.False(f_IsValidPhone(""))
            Assert.False(f_IsValidZipCode(""))
        Finally
            v_cCountry = vSaveCountry
        End Try
    End Sub

End Class
