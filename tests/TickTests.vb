''' <summary>Job 7: rounding the current price in TextBox6 to the market's tick, and stepping it.</summary>
Public Class TickTests

    <Fact>
    Public Sub KospiRoundsDownToTheTickAndStepsUp()
        Using w As New Window()
            ' With CheckBox2 unchecked, 123456 lies in the 500 band, so it rounds down to 123,000.
            w("CheckBox2").Checked = False
            w("TextBox6").Text = "123456"
            w("Button7").PerformClick()
            Assert.Equal("123,000", w("TextBox6").Text)
            Assert.Equal("500", w("Label19").Text)
            ' The step buttons appear only once a tick has been found.
            Assert.True(w("Button18").Visible)
            w("Button18").PerformClick()
            Assert.Equal("123,500", w("TextBox6").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckBoxRoundsAgainForTheChosenMarket()
        Using w As New Window()
            w("CheckBox2").Checked = False
            w("TextBox6").Text = "123456"
            ' Checking CheckBox2 rounds the price already in the box again with the other table,
            ' where 123456 has a tick of 100.
            w("CheckBox2").Checked = True
            Assert.Equal("123,400", w("TextBox6").Text)
            Assert.Equal("100", w("Label19").Text)
            w("TextBox6").Text = "123456"
            w("CheckBox2").Checked = False
            Assert.Equal("123,000", w("TextBox6").Text)
            Assert.Equal("500", w("Label19").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives the market, a price, the rounded text and the tick; a fraction such as 4999.5
    ''' is dropped with the rest under the tick, and an edge like 500000 takes the upper band's tick
    ''' of 1000.
    ''' </summary>
    <Theory>
    <InlineData(False, "999", "999", "1")>
    <InlineData(False, "4999", "4,995", "5")>
    <InlineData(False, "4999.5", "4,995", "5")>
    <InlineData(False, "9999", "9,990", "10")>
    <InlineData(False, "49999", "49,950", "50")>
    <InlineData(False, "99999", "99,900", "100")>
    <InlineData(False, "499999", "499,500", "500")>
    <InlineData(False, "500000", "500,000", "1000")>
    <InlineData(True, "1000", "1,000", "5")>
    <InlineData(True, "49999", "49,950", "50")>
    <InlineData(True, "9999.5", "9,990", "10")>
    <InlineData(True, "500999", "500,900", "100")>
    Public Sub F7RoundsWithTheTableOfTheMarket(kosdaq As Boolean, price As String, rounded As String, tick As String)
        Using w As New Window()
            w("CheckBox2").Checked = kosdaq
            w("TextBox6").Text = price
            ' Press raises KeyDown on the focused control, so TextBox6 must be selected for F7 to
            ' reach it.
            w("TextBox6").Select()
            w.Press(Keys.F7)
            Assert.Equal(rounded, w("TextBox6").Text)
            Assert.Equal(tick, w("Label19").Text)
        End Using
    End Sub

    ''' <summary>
    ''' The tick is looked up again at the stepped price: 49950 up to 50,000 moves into the 100
    ''' band, while 5000 down takes the 5 of the band below, giving 4,995.
    ''' </summary>
    <Theory>
    <InlineData(False, "49950", "Button18", "50,000", "100")>
    <InlineData(False, "5000", "Button19", "4,995", "5")>
    <InlineData(False, "100000", "Button19", "99,900", "100")>
    <InlineData(True, "50000", "Button18", "50,100", "100")>
    <InlineData(True, "50000", "Button19", "49,950", "50")>
    Public Sub StepsLookTheTickUpAcrossABand(kosdaq As Boolean, price As String, button As String, stepped As String, tick As String)
        Using w As New Window()
            w("CheckBox2").Checked = kosdaq
            w("TextBox6").Text = price
            w("Button7").PerformClick()
            w(button).PerformClick()
            Assert.Equal(stepped, w("TextBox6").Text)
            Assert.Equal(tick, w("Label19").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EditingThePriceClearsTheRounding()
        Using w As New Window()
            w("TextBox6").Text = "12345"
            w("Button7").PerformClick()
            ' Typing a new price after rounding drops the tick and hides the steps, and a click on
            ' the hidden Button18 leaves the text unformatted.
            w("TextBox6").Text = "12360"
            Assert.Equal("", w("Label19").Text)
            Assert.False(w("Button18").Visible)
            w("Button18").PerformClick()
            Assert.Equal("12360", w("TextBox6").Text)
        End Using
    End Sub
End Class
