''' <summary>
''' Jobs 3 to 6: prices at a percent of the base, the extended percent table, the return rate and
''' the copy buttons between those parts.
''' </summary>
Public Class PriceTests

    <Fact>
    Public Sub PercentsGivePricesFromTheBase()
        Using w As New Window()
            ' Each percent box moves the base by its percent: at 10,000, -3% gives 9,700, 7% gives
            ' 10,700 and 0% leaves 10,000.
            w("TextBox1").Text = "10000"
            w("TextBox2").Text = "-3"
            w("TextBox3").Text = "7"
            w("TextBox4").Text = "0"
            Assert.Equal("9,700", w("Label3").Text)
            Assert.Equal("10,700", w("Label4").Text)
            Assert.Equal("10,000", w("Label6").Text)
            ' Enter cycles from the base through the three percent boxes and back to the base.
            For Each name As String In {"TextBox2", "TextBox3", "TextBox4", "TextBox1"}
                w.Type(ChrW(13))
                Assert.Equal(name, w.Focused)
            Next
            ' Leaving the base rounds it to one decimal with separators, so 12345.67 shows as
            ' 12,345.7.
            w("TextBox1").Text = "12345.67"
            w("TextBox5").Select()
            Assert.Equal("12,345.7", w("TextBox1").Text)
            w.Press(Keys.F1)
            Assert.Equal("TextBox1", w.Focused)
            ' An emptied percent box does not stop the others: 7% of the new base 20,000 gives
            ' 21,400.
            w("TextBox2").Text = ""
            w("TextBox1").Text = "20000"
            Assert.Equal("21,400", w("Label4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PriceBelowTheBaseIsBlueAndOtherwiseCrimson()
        Using w As New Window()
            w("TextBox2").Text = "-0.5"
            w("TextBox3").Text = "0"
            w("TextBox4").Text = "2"
            w("TextBox1").Text = "10000"
            ' A price below the base is blue; one equal to it, at 0%, is crimson like a price
            ' above.
            Assert.Equal(Color.MediumBlue, w("Label3").ForeColor)
            Assert.Equal(Color.Crimson, w("Label4").ForeColor)
            Assert.Equal(Color.Crimson, w("Label6").ForeColor)
            w("TextBox4").Text = "-2"
            Assert.Equal(Color.MediumBlue, w("Label6").ForeColor)
            Assert.Equal("9,800", w("Label6").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Text that is not a number, or is above 9,999,999,999, is replaced by 0; the largest allowed
    ''' value stays as typed, unformatted because focus never left.
    ''' </summary>
    <Theory>
    <InlineData("abc", "0")>
    <InlineData("10000000000", "0")>
    <InlineData("9999999999", "9999999999")>
    Public Sub BaseThatIsNotANumberOrTooLargeBecomesZero(typed As String, kept As String)
        Using w As New Window()
            w("TextBox2").Text = "10"
            w("TextBox3").Text = "0"
            w("TextBox4").Text = "0"
            w("TextBox1").Text = typed
            Assert.Equal(kept, w("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExtendedTableOpensAndClosesWithItsButtonAndKey()
        Using w As New Window()
            ' Button17 opens the extended table at top 130 and focuses its first box.
            w("Button17").PerformClick()
            Assert.True(w.Form.Height > 200)
            Assert.Equal(130, w("GroupBox5").Top)
            Assert.Equal("TextBox50", w.Focused)
            w("TextBox1").Text = "20000"
            ' Each box TextBoxN feeds LabelN+40: -10% of 20,000 is 18,000 and 25% is 25,000.
            w("TextBox50").Text = "-10"
            w("TextBox64").Text = "25"
            Assert.Equal("18,000", w("Label90").Text)
            Assert.Equal("25,000", w("Label104").Text)
            ' A lone minus sign counts as 0%, so Label91 shows the base 30,000 itself.
            w("TextBox51").Text = "-"
            w("TextBox1").Text = "30000"
            Assert.Equal("27,000", w("Label90").Text)
            Assert.Equal("30,000", w("Label91").Text)
            ' Enter walks TextBox50 to TextBox65 and wraps back to TextBox50.
            For i As Integer = 51 To 65
                w.Type(ChrW(13))
                Assert.Equal("TextBox" & If(i = 65, 50, i), w.Focused)
            Next
            w("Button17").PerformClick()
            Assert.True(w.Form.Height < 200)
            Assert.Equal("TextBox1", w.Focused)
            ' F4 reopens the table on TextBox50 and PageUp closes it again.
            w.Press(Keys.F4)
            Assert.Equal("TextBox50", w.Focused)
            w.Press(Keys.PageUp)
            Assert.True(w.Form.Height < 200)
        End Using
    End Sub

    <Fact>
    Public Sub ReturnRateFromBuyAndCurrentPrice()
        Using w As New Window()
            w.Press(Keys.F2)
            Assert.Equal("TextBox5", w.Focused)
            w("TextBox5").Text = "10000"
            w("TextBox6").Text = "11000"
            ' The rate is (11,000 - 10,000) / 10,000 = 10.00%, crimson for a gain; 9,500 gives
            ' -5.00 in blue.
            Assert.Equal("10.00", w("Label12").Text)
            Assert.Equal(Color.Crimson, w("Label12").ForeColor)
            w("TextBox6").Text = "9500"
            Assert.Equal("-5.00", w("Label12").Text)
            Assert.Equal(Color.MediumBlue, w("Label12").ForeColor)
            w.Type(ChrW(13))
            Assert.Equal("TextBox6", w.Focused)
            w.Type(ChrW(13))
            Assert.Equal("TextBox5", w.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub CopyButtonsMovePricesBetweenTheParts()
        Using w As New Window()
            w("TextBox1").Text = "10000"
            ' Button1 copies the base text into the buy price and Button2 copies it back, without
            ' adding separators.
            w("Button1").PerformClick()
            Assert.Equal("10000", w("TextBox5").Text)
            w("TextBox5").Text = "12000"
            w("Button2").PerformClick()
            Assert.Equal("12000", w("TextBox1").Text)
            w("TextBox5").Text = ""
            w("TextBox2").Text = "5"
            ' With the buy price empty, Button9 fills it from the base and sets the current price
            ' 5% above, so the rate is 5.00.
            w("Button9").PerformClick()
            Assert.Equal("12000", w("TextBox5").Text)
            Assert.Equal("12,600", w("TextBox6").Text)
            Assert.Equal("5.00", w("Label12").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyKeepsAnEnteredBuyPriceAndSkipsAnEmptySource()
        Using w As New Window()
            w("TextBox1").Text = "10000"
            w("TextBox5").Text = "9000"
            w("TextBox3").Text = "10"
            ' Button10 keeps the entered buy price 9,000 and only sets the current price 10% above
            ' the base of 10,000.
            w("Button10").PerformClick()
            Assert.Equal("9000", w("TextBox5").Text)
            Assert.Equal("11,000", w("TextBox6").Text)
            ' A zero base leaves the current price unchanged, and copying an empty buy price back
            ' leaves the base at 0.
            w("TextBox1").Text = "0"
            w("Button9").PerformClick()
            Assert.Equal("11,000", w("TextBox6").Text)
            w("TextBox5").Text = ""
            w("Button2").PerformClick()
            Assert.Equal("0", w("TextBox1").Text)
        End Using
    End Sub
End Class
