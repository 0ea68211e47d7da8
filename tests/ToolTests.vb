''' <summary>
''' Jobs 8 to 11: the shares an amount buys, the four-function calculator, the memory shown in the
''' title and the always-on-top check box.
''' </summary>
Public Class ToolTests

    <Fact>
    Public Sub AmountBuysWholeShares()
        Using w As New Window()
            ' F3 moves the focus to TextBox7, the amount box.
            w.Press(Keys.F3)
            Assert.Equal("TextBox7", w.Focused)
            w("TextBox7").Text = "12300"
            w("TextBox8").Text = "3"
            ' Under the default unit of 백만원, 3 means 3,000,000; divided by 12,300 that is 243.9,
            ' and only the whole 243 shares are shown.
            Assert.Equal("243", w("Label18").Text)
        End Using
    End Sub

    ''' <summary>
    ''' A unit button resets the count to 0 and empties the result; with 3 the amount is 3,000,000,
    ''' 30,000,000 or 300,000,000, giving 243, 2,439 and 24,390 shares at 12,300.
    ''' </summary>
    <Theory>
    <InlineData("Button3", "백만원", "243")>
    <InlineData("Button4", "천만원", "2,439")>
    <InlineData("Button5", "억원", "24,390")>
    Public Sub UnitButtonsSetTheUnitOfTheAmount(button As String, unit As String, shares As String)
        Using w As New Window()
            w("TextBox7").Text = "12300"
            w("TextBox8").Text = "5"
            w(button).PerformClick()
            Assert.Equal(unit, w("Label16").Text)
            Assert.Equal("0", w("TextBox8").Text)
            Assert.Equal("", w("Label18").Text)
            w("TextBox8").Text = "3"
            Assert.Equal(shares, w("Label18").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculatorGivesTheResultOfTheExpression()
        Using w As New Window()
            w("TextBox_Value").Select()
            w("TextBox_Value").Text = "12"
            w.Press(Keys.Add)
            w("TextBox_Value").Text = "3"
            w.Press(Keys.Enter)
            Assert.Equal("15", w("TextBox_Value").Text)
            ' After Enter, Label24 keeps the whole expression with its equals sign while the box
            ' shows the result.
            Assert.Equal("12 + 3 =", w("Label24").Text)
            ' Oemplus after a result takes 15 as the left side; the "=" that key types is added by
            ' hand, and the expected 20 means it does not reach the operand 5.
            w.Press(Keys.Oemplus)
            w("TextBox_Value").Text &= "="
            w("TextBox_Value").Text &= "5"
            w.Press(Keys.Enter)
            Assert.Equal("20", w("TextBox_Value").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculatorChainsOnAResultAndStartsAnewOnADigit()
        Using w As New Window()
            w("TextBox_Value").Select()
            w("TextBox_Value").Text = "1,200"
            ' Shift with 8 is the asterisk, so 1,200 times 3 gives 3,600; separators in the input
            ' are accepted.
            w.Press(Keys.D8 Or Keys.Shift)
            w("TextBox_Value").Text = "3"
            w.Press(Keys.Enter)
            ' A minus pressed on the result chains on it: 3,600 - 600 = 3,000.
            w.Press(Keys.OemMinus)
            w("TextBox_Value").Text = "600"
            w.Press(Keys.Enter)
            Assert.Equal("3,000", w("TextBox_Value").Text)
            Assert.Equal("3,600 - 600 =", w("Label24").Text)
            ' A digit key right after a result clears both the box and the expression, to start a
            ' new one.
            w.Press(Keys.D7)
            Assert.Equal("", w("TextBox_Value").Text)
            Assert.Equal("", w("Label24").Text.Trim())
            w("TextBox_Value").Text = "7"
            w.Press(Keys.Divide)
            w("TextBox_Value").Text = "2"
            w.Press(Keys.Enter)
            Assert.Equal("3.5", w("TextBox_Value").Text)
            w.Press(Keys.D1)
            w("TextBox_Value").Text = "1234567890"
            w.Press(Keys.Multiply)
            w("TextBox_Value").Text = "1000"
            w.Press(Keys.Enter)
            ' The product 1,234,567,890,000 is far past 2,147,483,647, the largest Int32.
            Assert.Equal("1,234,567,890,000", w("TextBox_Value").Text)
        End Using
    End Sub

    <Theory>
    <InlineData(Keys.Escape)>
    <InlineData(Keys.PageDown)>
    <InlineData(Keys.None)>
    Public Sub CalculatorClears(key As Keys)
        Using w As New Window()
            w("TextBox_Value").Select()
            w("TextBox_Value").Text = "9"
            w.Press(Keys.Multiply)
            w("TextBox_Value").Text = "4"
            If key = Keys.None Then w("Button12").PerformClick() Else w.Press(key)
            Assert.Equal("", w("TextBox_Value").Text)
            Assert.Equal("", w("Label24").Text.Trim())
            w("TextBox_Value").Text = "4"
            w.Press(Keys.Enter)
            ' Enter on 4 alone gives 4, so no pending 9 × survived the clear.
            Assert.Equal("4", w("TextBox_Value").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DividingByZeroShowsAMessageAndClears()
        Using w As New Window()
            Dim closed As New List(Of String)
            ' While Press is held up by the message, this timer closes each open form other than
            ' the window and records its type; exactly one must be found.
            Dim timer As New Timer() With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If open IsNot w.Form Then
                                               closed.Add(open.GetType().Name)
                                               open.Close()
                                           End If
                                       Next
                                   End Sub
            w("TextBox_Value").Select()
            w("TextBox_Value").Text = "5"
            w.Press(Keys.Divide)
            w("TextBox_Value").Text = "0"
            timer.Start()
            w.Press(Keys.Enter)
            timer.Stop()
            Assert.Equal(1, closed.Count)
            Assert.Equal("", w("TextBox_Value").Text)
            Assert.Equal("", w("Label24").Text.Trim())
        End Using
    End Sub
    <Fact>
    Public Sub MemoryStoresTheFieldLastLeftAndPutsItBack()
        Using w As New Window()
            w("TextBox1").Text = "10000"
            w("TextBox2").Text = "-3"
            ' With TextBox2 left last and TextBox1 at 10000, F5 stores 10,000 less 3 %, 9,700, and
            ' shows it in the title.
            w("TextBox2").Select()
            w.Press(Keys.F5)
            Assert.Equal("9,700", w.Form.Text)
            w("TextBox7").Select()
            w.Press(Keys.F6)
            Assert.Equal("9700", w("TextBox7").Text)
            w("TextBox5").Text = "12,500"
            w("TextBox5").Select()
            ' TextBox5 is selected before Button13 so that it is the field last left, as a real
            ' click would leave it.
            w("Button13").Select()
            w("Button13").PerformClick()
            Assert.Equal("12,500", w.Form.Text)
            w("TextBox8").Select()
            w("Button14").Select()
            w("Button14").PerformClick()
            Assert.Equal("12500", w("TextBox8").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MemoryRefusesAnEmptyOrZeroValue()
        Using w As New Window()
            w("TextBox7").Select()
            w.Press(Keys.F5)
            Assert.Equal("주식계산기", w.Form.Text)
            w("TextBox1").Text = "0"
            w("TextBox1").Select()
            w("Button13").Select()
            w("Button13").PerformClick()
            Assert.Equal("주식계산기", w.Form.Text)
            w("TextBox8").Select()
            w.Press(Keys.F6)
            ' With nothing stored, F6 leaves TextBox8 empty and moves the focus to TextBox6.
            Assert.Equal("", w("TextBox8").Text)
            Assert.Equal("TextBox6", w.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub CheckBox1PinsTheWindowOnTop()
        Using w As New Window()
            Assert.True(w.Form.TopMost)
            w("CheckBox1").Checked = False
            Assert.False(w.Form.TopMost)
            w("CheckBox1").Checked = True
            Assert.True(w.Form.TopMost)
        End Using
    End Sub
End Class
