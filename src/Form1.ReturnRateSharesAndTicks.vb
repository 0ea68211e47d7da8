' Runs a stock calculator on this form with three parts: a return rate from an old and a current
' price, a share count from a price and an amount, and rounding or stepping a price by its tick
' unit. TextChanged handlers recompute the result labels each time either input of a pair changes,
' and pressing Enter in one box of a pair moves focus to the other. Kosdak_Price or Kospi_Price
' rounds the current price down to its tick unit, storing that unit in Label19 and the market in
' 시장구분. Button18 and Button19 then step the price by that unit. The flags b호가변경 and bLostFocus let
' these buttons and the LostFocus formatter rewrite TextBox6 without TextBox6_TextChanged throwing
' that tick state away.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox1 As TextBox
    ''' <summary>
    ''' TextBox5 holds the old price and TextBox6 the current price for the return rate, which is
    ''' written to Label12. TextBox7 holds the unit price and TextBox8 the amount for the share
    ''' count, which is written to Label18.
    ''' </summary>
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents TextBox_Value As TextBox

    Private Sub TextBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        ' Enter moves focus from the old price to the current price. SelectAll makes the next
        ' keystrokes replace the whole value. Setting Handled stops the Enter key from reaching
        ' the text box itself.
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox6.Select()
            TextBox6.SelectAll()
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox5.Select()
            TextBox5.SelectAll()
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the return rate when the old price changes. The edit also discards any tick
    ''' state: Label19 is cleared, the step buttons are hidden and the market is reset, so the user
    ''' must round again before stepping.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Dim dCurrent As Double
        Dim dOld As Double
        Dim dResult As Double

        Label19.Text = ""
        Button7.ForeColor = Color.Black
        Button18.Visible = False
        Button19.Visible = False
        시장구분 = ""
        b호가변경 = False

        ' Writing the text back to "" raises TextChanged again. That second pass also lands here
        ' and stops, so Label12 ends up blank.
        If (TextBox5.Text = "") Or (IsNumeric(TextBox5.Text) = False) Then
            TextBox5.Text = ""
            Label12.Text = ""
            Exit Sub
        End If

        If (TextBox6.Text = "") Or (IsNumeric(TextBox6.Text) = False) Then
            TextBox6.Text = ""
            Exit Sub
        End If

        ' Values of 10,000,000,000 or more are replaced with 0. That assignment raises TextChanged
        ' again, and the new text runs through the checks afresh.
        If CDbl(TextBox5.Text) >= 10000000000.0# Then
            TextBox5.Text = 0
            Exit Sub
        End If

        If TextBox5.Text <> "" And IsNumeric(TextBox5.Text) = True Then
            dOld = CDbl(TextBox5.Text)
        End If

        If TextBox6.Text <> "" And IsNumeric(TextBox6.Text) = True Then
            dCurrent = CDbl(TextBox6.Text)
        End If

        ' The rate is a percent of the old price. For example, 10,000 to 11,500 gives (1,500 /
        ' 10,000) * 100 = 15, shown as "15.00". Going from 10,000 to 9,000 gives -10.00.
        dResult = ((dCurrent - dOld) / dOld) * 100

        ' Losses are shown in blue. Gains and a rate of exactly zero are shown in crimson, and the
        ' colours apply to both the caption and the value.
        If dResult < 0 Then
            Label11.ForeColor = Color.MediumBlue
            Label12.ForeColor = Color.MediumBlue
        Else
            Label11.ForeColor = Color.Crimson
            Label12.ForeColor = Color.Crimson
        End If

        Label12.Text = Format(dResult, "#0.00")
    End Sub
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Dim dCurrent As Double
        Dim dOld As Double
        Dim dResult As Double

        ' Set only while TextBox6_LostFocus rewrites the text with thousands separators. The
        ' number is unchanged, so no recalculation or reset is needed.
        If bLostFocus = True Then Exit Sub

        ' b호가변경 is True only while Button18 or Button19 writes a stepped price. In that case the
        ' tick unit, market and step buttons must survive the change. Any other edit of the
        ' current price drops them.
        If b호가변경 = False Then
            Label19.Text = ""
            Button7.ForeColor = Color.Black
            Button18.Visible = False
            Button19.Visible = False
            시장구분 = ""
        End If

        If (TextBox6.Text = "") Or (IsNumeric(TextBox6.Text) = False) Then
            TextBox6.Text = ""
            Label12.Text = ""
            Exit Sub
        End If

        If (TextBox5.Text = "") Or (IsNumeric(TextBox5.Text) = False) Then
            TextBox5.Text = ""
            Exit Sub
        End If

        ' Values of 10,000,000,000 or more are reset to 0, which raises this handler again with
        ' the new text.
        If CDbl(TextBox6.Text) >= 10000000000.0# Then
            TextBox6.Text = 0
            Exit Sub
        End If

        If TextBox5.Text <> "" And IsNumeric(TextBox5.Text) = True Then
            dOld = CDbl(TextBox5.Text)
        End If

        If TextBox6.Text <> "" And IsNumeric(TextBox6.Text) = True Then
            dCurrent = CDbl(TextBox6.Text)
        End If

        dResult = ((dCurrent - dOld) / dOld) * 100

        If dResult < 0 Then
            Label11.ForeColor = Color.MediumBlue
            Label12.ForeColor = Color.MediumBlue
        Else
            Label11.ForeColor = Color.Crimson
            Label12.ForeColor = Color.Crimson
        End If

        Label12.Text = Format(dResult, "#0.00")
    End Sub
    ''' <summary>
    ''' Copies the price in TextBox1 into the old-price box. That assignment raises
    ''' TextBox5_TextChanged, which recomputes the rate and clears the tick state.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" Then
            If IsNumeric(TextBox1.Text) = True Then
                TextBox5.Text = TextBox1.Text
                TextBox6.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the old price back into TextBox1 and moves focus to TextBox2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox5.Text <> "" Then
            If IsNumeric(TextBox5.Text) = True Then
                TextBox1.Text = TextBox5.Text
                TextBox2.Select()
            End If
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Chooses the unit that TextBox8's amount is multiplied by and zeroes the amount. The zero
        ' raises TextBox8_TextChanged, which leaves the share count blank.
        Label16.Text = "백만원"
        TextBox8.Text = 0
        TextBox8.Select()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label16.Text = "천만원"
        TextBox8.Text = 0
        TextBox8.Select()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label16.Text = "억원"
        TextBox8.Text = 0
        TextBox8.Select()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Toggles between a compact layout of 405 x 176 with a fixed dialog border and a taller
        ' layout of 405 x 417 with GroupBox4 shown. Equal minimum and maximum sizes keep the user
        ' from resizing either layout. GroupBox5's Y position tells which tall layout is current.
        If Me.Size.Height >= 200 Then
            If GroupBox5.Location.Y >= 150 Then
                Me.MaximumSize = New Size(405, 176)
                Me.MinimumSize = New Size(405, 176)
                Me.SetClientSizeCore(389, 138)
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
                TextBox1.Select()
            Else
                GroupBox5.Location = New Size(2, 371)
                GroupBox4.Visible = True
                Me.MaximumSize = New Size(405, 417)
                Me.MinimumSize = New Size(405, 417)
                TextBox9.Select()
            End If
        Else
            Me.MaximumSize = New Size(405, 417)
            Me.MinimumSize = New Size(405, 417)
            GroupBox4.Visible = True
            TextBox9.Select()
        End If
    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        Dim c단가 As Double
        Dim c금액 As Double
        Dim c단위 As Double
        Dim c수량 As Double

        If IsNumeric(TextBox7.Text) = False Then
            TextBox7.Text = ""
            Label18.Text = ""
            Exit Sub
        End If

        ' This condition holds only when TextBox8 is empty, because "" is not numeric. The handler
        ' does not exit here, so the count is still recomputed below.
        If (TextBox8.Text = "") And (IsNumeric(TextBox8.Text) = False) Then
            TextBox8.Text = ""
            Label18.Text = ""
        End If

        If CDbl(TextBox7.Text) >= 10000000000.0# Then
            TextBox7.Text = 0
            Exit Sub
        End If

        If TextBox7.Text <> "" And IsNumeric(TextBox7.Text) = True Then
            c단가 = CDbl(TextBox7.Text)
        End If

        If TextBox8.Text <> "" And IsNumeric(TextBox8.Text) = True Then

            ' The text of Label16 picks the multiplier. Any other text leaves c단위 at 0, which
            ' makes the amount 0 and the count blank.
            If Label16.Text = "십만원" Then
                c단위 = 100000
            ElseIf Label16.Text = "백만원" Then
                c단위 = 1000000
            ElseIf Label16.Text = "천만원" Then
                c단위 = 10000000
            ElseIf Label16.Text = "억원" Then
                c단위 = 100000000
            End If

            c금액 = CDbl(TextBox8.Text) * c단위
        End If

        ' The number of shares the amount buys, dropping any fraction. For example, 3 in units of
        ' 1,000,000 at 12,300 is 3,000,000 / 12,300 = 243.9, shown as 243. Under "#,###" a count
        ' of 0 shows as blank, and a price of 0 leaves the count at 0.
        If c단가 <> 0 Then c수량 = Math.Truncate(c금액 / c단가)

        Label18.Text = Format(c수량, "#,###")

    End Sub
    ''' <summary>
    ''' Mirrors TextBox7_TextChanged for edits to the amount. It clears the amount and the count
    ''' when the amount is not numeric, and stops while no valid price is entered.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Dim c단가 As Double
        Dim c금액 As Double
        Dim c단위 As Double
        Dim c수량 As Double

        If IsNumeric(TextBox8.Text) = False Then
            TextBox8.Text = ""
            Label18.Text = ""
            TextBox8.Select()
        End If

        If (TextBox7.Text = "") Or (IsNumeric(TextBox7.Text) = False) Then
            TextBox7.Text = ""
            Label18.Text = ""
            Exit Sub
        End If

        ' The amount text is rechecked after the price checks. A non-numeric amount ends here with
        ' both the amount and the count cleared.
        If (TextBox7.Text = "") Or (IsNumeric(TextBox7.Text) = False) Or (TextBox7.Text = "") Or (IsNumeric(TextBox8.Text) = False) Then
            TextBox8.Text = ""
            Label18.Text = ""
            Exit Sub
        End If

        If TextBox7.Text <> "" And IsNumeric(TextBox7.Text) = True Then
            c단가 = CDbl(TextBox7.Text)
        End If

        If TextBox8.Text <> "" And IsNumeric(TextBox8.Text) = True Then

            ' The same Label16 mapping as in TextBox7_TextChanged. A change to the unit texts must
            ' be made in both handlers.
            If Label16.Text = "십만원" Then
                c단위 = 100000
            ElseIf Label16.Text = "백만원" Then
                c단위 = 1000000
            ElseIf Label16.Text = "천만원" Then
                c단위 = 10000000
            ElseIf Label16.Text = "억원" Then
                c단위 = 100000000
            End If

            c금액 = CDbl(TextBox8.Text) * c단위
        End If

        If c단가 <> 0 Then c수량 = Math.Truncate(c금액 / c단가)

        Label18.Text = Format(c수량, "#,###")

    End Sub

    ''' <summary>
    ''' Enter moves focus between price and amount, selecting the whole value and suppressing the
    ''' key itself.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox8.Select()
            TextBox8.SelectAll()
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox7.Select()
            TextBox7.SelectAll()
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Regroups the number with thousands separators and one optional decimal place. For example,
    ''' 12345.67 becomes "12,345.7". The other handlers read this text back through IsNumeric and
    ''' CDbl, which accept the separators.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If TextBox1.Text <> "" And IsNumeric(TextBox1.Text) = True Then
            TextBox1.Text = Format(CDec(TextBox1.Text), "#,##0.#")
        End If
        ' Records which control last lost focus. TextBox2, TextBox3, TextBox4 and TextBox50
        ' through TextBox64 record the name of a label instead of their own name.
        strControlName = TextBox1.Name
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        strControlName = Label3.Name
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        strControlName = Label4.Name
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        strControlName = Label6.Name
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        If TextBox5.Text <> "" And IsNumeric(TextBox5.Text) = True Then
            TextBox5.Text = Format(CDec(TextBox5.Text), "#,##0.#")
        End If
        strControlName = TextBox5.Name
    End Sub

    ''' <summary>
    ''' bLostFocus is set around the reformat so that TextBox6_TextChanged exits at once and keeps
    ''' the tick state and the rate.
    ''' </summary>
    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        If TextBox6.Text <> "" And IsNumeric(TextBox6.Text) = True Then

            bLostFocus = True
            TextBox6.Text = Format(CDec(TextBox6.Text), "#,##0.#")
            bLostFocus = False

        End If
        strControlName = TextBox6.Name
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        If TextBox7.Text <> "" And IsNumeric(TextBox7.Text) = True Then
            TextBox7.Text = Format(CDec(TextBox7.Text), "#,##0.#")
        End If
        strControlName = TextBox7.Name
    End Sub
    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        strControlName = TextBox8.Name
    End Sub

    Private Sub TextBox_Value_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Value.LostFocus
        strControlName = TextBox_Value.Name
    End Sub

    Private Sub TextBox50_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox50.LostFocus
        strControlName = Label90.Name
    End Sub

    Private Sub TextBox51_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox51.LostFocus
        strControlName = Label91.Name
    End Sub

    Private Sub TextBox52_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox52.LostFocus
        strControlName = Label92.Name
    End Sub

    Private Sub TextBox53_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox53.LostFocus
        strControlName = Label93.Name
    End Sub

    Private Sub TextBox54_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox54.LostFocus
        strControlName = Label94.Name
    End Sub

    Private Sub TextBox55_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox55.LostFocus
        strControlName = Label95.Name
    End Sub

    Private Sub TextBox56_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.LostFocus
        strControlName = Label96.Name
    End Sub

    Private Sub TextBox57_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.LostFocus
        strControlName = Label97.Name
    End Sub

    Private Sub TextBox58_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox58.LostFocus
        strControlName = Label98.Name
    End Sub

    Private Sub TextBox59_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox59.LostFocus
        strControlName = Label99.Name
    End Sub

    Private Sub TextBox60_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.LostFocus
        strControlName = Label100.Name
    End Sub

    Private Sub TextBox61_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox61.LostFocus
        strControlName = Label101.Name
    End Sub

    Private Sub TextBox62_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox62.LostFocus
        strControlName = Label102.Name
    End Sub

    Private Sub TextBox63_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox63.LostFocus
        strControlName = Label103.Name
    End Sub

    Private Sub TextBox64_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox64.LostFocus
        strControlName = Label104.Name
    End Sub

    ''' <summary>
    ''' CheckBox2 chooses the table: checked uses the KOSDAQ tick bands, and unchecked uses KOSPI.
    ''' Either way, focus returns to the current price.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If CheckBox2.CheckState = CheckState.Checked Then
            Kosdak_Price()
        Else
            Kospi_Price()
        End If
        TextBox6.Select()
    End Sub
    ''' <summary>
    ''' Runs the KOSPI rounding directly, with no check of CheckBox2.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Kospi_Price()
    End Sub
    ''' <summary>
    ''' Rounds the current price down to a multiple of its tick unit and arms the step buttons. A
    ''' blank, non-numeric, zero or negative price leaves everything unchanged.
    ''' </summary>
    Private Sub Kosdak_Price()
        Dim nUnit As Double ''단위
        Dim nRemainder As Double '버림부분
        Dim dValue As Double

        If TextBox6.Text = "" Then
            TextBox6.Select()
            Exit Sub
        End If

        If IsNumeric(TextBox6.Text) = True And CDbl(TextBox6.Text) > 0 Then
            dValue = CDbl(TextBox6.Text)

        Else
            Exit Sub
        End If

        ' Tick unit by price band. The unit is 1 below 1,000, 5 below 5,000, 10 below 10,000, 50
        ' below 50,000, and 100 from 50,000 upward.
        Select Case dValue
            Case Is < 1000
                nUnit = 1
            Case Is < 5000
                nUnit = 5
            Case Is < 10000
                nUnit = 10
            Case Is < 50000
                nUnit = 50
            Case Is >= 50000
                nUnit = 100
        End Select

        ' Subtracting the remainder rounds down. For example, 12,345 in the 50 band leaves
        ' remainder 45 and becomes 12,300. Double Mod also removes fractions, so 999.5 becomes
        ' 999.
        nRemainder = dValue Mod nUnit ''버림부분을 구함
        dValue = dValue - nRemainder


        ' This assignment raises TextBox6_TextChanged while b호가변경 is False, which clears Label19
        ' and the market. Both are therefore set after it, so they survive.
        TextBox6.Text = Format(CDec(dValue), "#,##0")
        Label19.Text = nUnit

        Button7.ForeColor = Color.Crimson
        시장구분 = "코스닥"

        Button18.Visible = True
        Button19.Visible = True
        Button18.ForeColor = Color.Crimson
        Button19.ForeColor = Color.Crimson

        TextBox6.Select()

    End Sub
    ''' <summary>
    ''' Same rounding as Kosdak_Price, but with the KOSPI bands. These add a unit of 500 from
    ''' 100,000 and a unit of 1,000 from 500,000.
    ''' </summary>
    Private Sub Kospi_Price()

        Dim nUnit As Double ''단위
        Dim nRemainder As Double '버림부분
        Dim dValue As Double

        If TextBox6.Text = "" Then
            TextBox6.Select()
            Exit Sub
        End If

        If IsNumeric(TextBox6.Text) = True And CDbl(TextBox6.Text) > 0 Then
            dValue = CDbl(TextBox6.Text)

        Else
            Exit Sub
        End If

        Select Case dValue
            Case Is < 1000
                nUnit = 1
            Case Is < 5000
                nUnit = 5
            Case Is < 10000
                nUnit = 10
            Case Is < 50000
                nUnit = 50
            Case Is < 100000
                nUnit = 100
            Case Is < 500000
                nUnit = 500
            Case Is >= 500000
                nUnit = 1000
        End Select

        ' Example: 123,456 falls in the 500 band, leaves remainder 456 and becomes 123,000.
        nRemainder = dValue Mod nUnit ''버림부분을 구함
        dValue = dValue - nRemainder


        TextBox6.Text = Format(CDec(dValue), "#,##0")
        Label19.Text = nUnit
        Button7.ForeColor = Color.Crimson
        시장구분 = "코스피"

        Button18.Visible = True
        Button19.Visible = True
        Button18.ForeColor = Color.Crimson
        Button19.ForeColor = Color.Crimson

        TextBox6.Select()
    End Sub
    ''' <summary>
    ''' Steps the current price up by the unit stored in Label19. A blank Label19 means no rounding
    ''' has been done since the last edit, so nothing happens.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim nUnit As Double ' 단위
        Dim dValue As Double
        If TextBox6.Text = "" Then
            TextBox6.Select()
            Exit Sub
        End If

        If IsNumeric(TextBox6.Text) = True And CDbl(TextBox6.Text) > 0 Then
            dValue = CDbl(TextBox6.Text)
        Else
            Exit Sub
        End If


        If Label19.Text = "" Then
            TextBox6.Select()
            Exit Sub
        End If

        nUnit = CDbl(Label19.Text)

        ' The flag keeps TextBox6_TextChanged from clearing Label19, the market and the step
        ' buttons while the stepped price is written. The rate is still recomputed.
        b호가변경 = True
        dValue += nUnit

        TextBox6.Text = Format(CDec(dValue), "#,##0")
        b호가변경 = False
        ''변경된 금액의 단위 구해서 label에 기입
        Label19.Text = find호가단위(시장구분, dValue) ''dValue: 변경된 금액
        TextBox6.Select()

    End Sub
    ''' <summary>
    ''' Steps the current price down by one tick. The unit is looked up for one less than the price,
    ''' so a price sitting on a band boundary is sized by the band below it.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim nUnit As Double ' 단위
        Dim dValue As Double
        If TextBox6.Text = "" Then
            TextBox6.Select()
            Exit Sub
        End If

        If IsNumeric(TextBox6.Text) = True And CDbl(TextBox6.Text) > 0 Then
            dValue = CDbl(TextBox6.Text)
        Else
            Exit Sub
        End If


        If Label19.Text = "" Then
            TextBox6.Select()
            Exit Sub
        End If


        ' The price is reread after the Label19 check. Only the unit lookup below uses Label19's
        ' state, and it does not use its value.
        dValue = CDbl(TextBox6.Text)

        nUnit = find호가단위(시장구분, dValue - 1)
        Label19.Text = nUnit

        ' As in Button18, the flag protects the tick state while the lowered price is written.
        b호가변경 = True
        dValue -= nUnit

        TextBox6.Text = Format(CDec(dValue), "#,##0")
        b호가변경 = False
        TextBox6.Select()
    End Sub

    ''' <summary>
    ''' Fills the return-rate inputs. TextBox1's price becomes the old price only when TextBox5 is
    ''' blank or exactly "0". Label3's value becomes the current price when it is positive.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        If TextBox1.Text = "" Or Label3.Text = "" Then
            Exit Sub
        End If

        ' This check runs after the blank test, so an empty TextBox1 or Label3 never reaches CDbl.
        If IsNumeric(TextBox1.Text) = True And CDbl(TextBox1.Text) > 0 Then
            If TextBox5.Text = "" Or TextBox5.Text = "0" Then
                TextBox5.Text = TextBox1.Text
            End If

        End If

        If IsNumeric(Label3.Text) = True And CDbl(Label3.Text) > 0 Then
            ' Assigning the current price raises TextBox6_TextChanged, which recomputes Label12
            ' and clears any tick state.
            TextBox6.Text = Label3.Text
            TextBox6.Select()

        End If
    End Sub

    ''' <summary>
    ''' Same as Button9_Click, but it takes the current price from Label4.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click


        If TextBox1.Text = "" Or Label4.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TextBox1.Text) = True And CDbl(TextBox1.Text) > 0 Then
            If TextBox5.Text = "" Or TextBox5.Text = "0" Then
                TextBox5.Text = TextBox1.Text
            End If

        End If

        If IsNumeric(Label4.Text) = True And CDbl(Label4.Text) > 0 Then
            TextBox6.Text = Label4.Text
            TextBox6.Select()

        End If
    End Sub

    ''' <summary>
    ''' Same as Button9_Click, but it takes the current price from Label6.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        If TextBox1.Text = "" Or Label6.Text = "" Then
            Exit Sub
        End If

        If IsNumeric(TextBox1.Text) = True And CDbl(TextBox1.Text) > 0 Then
            If TextBox5.Text = "" Or TextBox5.Text = "0" Then
                TextBox5.Text = TextBox1.Text
            End If

        End If

        If IsNumeric(Label6.Text) = True And CDbl(Label6.Text) > 0 Then
            TextBox6.Text = Label6.Text
            TextBox6.Select()

        End If
    End Sub


End Class
