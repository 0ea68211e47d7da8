''' <summary>Job 12: the average buy and sell prices, the fee, the tax and the profit.</summary>
Public Class AverageTests

    ''' <summary>
    ''' Takes control name and text pairs and sets each Text in the given order; the count must be
    ''' even, as an odd last name would read past the end of the array.
    ''' </summary>
    Private Shared Sub Fill(ByVal w As Window, ParamArray ByVal fields() As String)
        For i As Integer = 0 To fields.Length - 1 Step 2
            w(fields(i)).Text = fields(i + 1)
        Next
    End Sub

    <Fact>
    Public Sub BuyAndSellRowsGiveAveragesFeeTaxAndProfit()
        Using w As New Window()
            w.Press(Keys.F8)
            Assert.True(w("GroupBox4").Visible)
            Assert.Equal("TextBox9", w.Focused)
            Fill(w, "TextBox24", "0.1", "TextBox25", "0.2")
            Fill(w, "TextBox9", "10000", "TextBox10", "10", "TextBox11", "12000", "TextBox12", "10")
            Fill(w, "TextBox15", "13000", "TextBox16", "10", "TextBox17", "14000", "TextBox18", "10")
            ' Buy total is 10,000 × 10 + 12,000 × 10 = 220,000 over 20 shares, an average of
            ' 11,000; the sell side gives 270,000 over 20, an average of 13,500.
            Assert.Equal("220,000", w("Label39").Text)
            Assert.Equal("20", w("TextBox38").Text)
            Assert.Equal("11,000", w("TextBox37").Text)
            Assert.Equal("270,000", w("Label30").Text)
            Assert.Equal("20", w("TextBox29").Text)
            Assert.Equal("13,500", w("TextBox28").Text)
            ' Label49 is 0.1% of 220,000 + 270,000 = 490 and Label47 is 0.2% of the sell total
            ' 270,000 = 540; profit is (13,500 - 11,000) × 20 - 490 - 540 = 48,970, which is
            ' 22.26% of 220,000.
            Assert.Equal("490", w("Label49").Text)
            Assert.Equal("540", w("Label47").Text)
            Assert.Equal("48,970", w("Label26").Text)
            Assert.Equal("22.26%", w("Label31").Text)
            Assert.Equal(Color.Crimson, w("Label26").ForeColor)
            ' An emptied quantity counts as zero, so each side falls back to the quantity of its
            ' other row.
            w("TextBox18").Text = ""
            Assert.Equal("", w("TextBox18").Text)
            Assert.Equal("10", w("TextBox29").Text)
            w("TextBox12").Text = ""
            Assert.Equal("", w("TextBox12").Text)
            Assert.Equal("10", w("TextBox38").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EveryRowCountsAndEmptyRatesChargeNothing()
        Using w As New Window()
            Fill(w, "TextBox24", "", "TextBox25", "")
            ' All three buy rows and all four sell rows are filled, so each row of both sides must
            ' enter the totals.
            Fill(w, "TextBox9", "1000", "TextBox10", "1", "TextBox11", "2000", "TextBox12", "2", "TextBox13", "3000", "TextBox14", "3")
            Fill(w, "TextBox15", "900", "TextBox16", "1", "TextBox17", "800", "TextBox18", "1", "TextBox19", "700", "TextBox20", "1", "TextBox21", "600", "TextBox22", "1")
            Assert.Equal("14,000", w("Label39").Text)
            Assert.Equal("2,333.3", w("TextBox37").Text)
            Assert.Equal("3,000", w("Label30").Text)
            Assert.Equal("4", w("TextBox29").Text)
            Assert.Equal("750", w("TextBox28").Text)
            Assert.Equal("0", w("Label49").Text)
            Assert.Equal("0", w("Label47").Text)
            ' Profit follows the averages times the sold quantity, (750 - 2,333.33) × 4 =
            ' -6,333.3, not the totals 3,000 - 14,000; against the cost 2,333.33 × 4 it is
            ' -67.86%, and a loss shows blue.
            Assert.Equal("-6,333", w("Label26").Text)
            Assert.Equal("-67.86%", w("Label31").Text)
            Assert.Equal(Color.MediumBlue, w("Label26").ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub SellClearKeepsTheBuySideAndClearBothEmptiesBoth()
        Using w As New Window()
            w.Press(Keys.F8)
            Fill(w, "TextBox9", "10000", "TextBox10", "10", "TextBox15", "13000", "TextBox16", "10")
            ' Button16 clears only the sell side: its first price resets to 0, its total empties,
            ' the profit shows 0 and focus goes to TextBox15.
            w("Button16").PerformClick()
            Assert.Equal("0", w("TextBox15").Text)
            Assert.Equal("", w("Label30").Text)
            Assert.Equal("0", w("Label26").Text)
            Assert.Equal("TextBox15", w.Focused)
            Assert.Equal("10,000", w("TextBox9").Text)
            Assert.Equal("100,000", w("Label39").Text)
            ' Button15 does the same for the buy side and focuses TextBox9.
            w("Button15").PerformClick()
            Assert.Equal("0", w("TextBox9").Text)
            Assert.Equal("", w("Label39").Text)
            Assert.Equal("0", w("TextBox38").Text)
            Assert.Equal("TextBox9", w.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub EnterWalksEachSideAndLeavingFormats()
        Using w As New Window()
            w("Button6").PerformClick()
            Assert.True(w("GroupBox4").Visible)
            ' Enter walks TextBox9 to TextBox14 and then wraps to TextBox9, which the last pass
            ' checks.
            For i As Integer = 10 To 15
                w.Type(ChrW(13))
                Assert.Equal("TextBox" & If(i = 15, 9, i), w.Focused)
            Next
            w("TextBox15").Select()
            For i As Integer = 16 To 23
                w.Type(ChrW(13))
                Assert.Equal("TextBox" & If(i = 23, 15, i), w.Focused)
            Next
            ' Leaving a price field adds thousands separators.
            w("TextBox15").Text = "12345"
            w("TextBox16").Select()
            Assert.Equal("12,345", w("TextBox15").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LayoutKeysSwitchBetweenTheParts()
        Using w As New Window()
            w.Press(Keys.F4)
            w.Press(Keys.F8)
            Assert.True(w("GroupBox4").Visible)
            ' With both parts open, GroupBox5 sits at 371 below the average part; once F4 hides
            ' that part it moves up to 130.
            Assert.Equal(371, w("GroupBox5").Top)
            Assert.True(w.Form.Height > 400)
            w.Press(Keys.F4)
            Assert.False(w("GroupBox4").Visible)
            Assert.Equal(130, w("GroupBox5").Top)
            ' Two clicks on Button6 leave the form short, with focus back on TextBox1.
            w("Button6").PerformClick()
            w("Button6").PerformClick()
            Assert.True(w.Form.Height < 200)
            Assert.Equal("TextBox1", w.Focused)
        End Using
    End Sub
End Class
