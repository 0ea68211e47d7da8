' Keeps a price-and-quantity entry grid on the form consistent as the user types. Two handlers
' divide the amount in Label39 by the total quantity in TextBox38 and show the average in
' TextBox37, whichever of the two changes. Four rows pair a price box (TextBox15, 17, 19, 21) with
' a quantity box (TextBox16, 18, 20, 22). The quantity handlers and TextBox15's handler write that
' row's price × quantity to Label40–43 and the sum of counted quantities to TextBox29, all reading
' the same boxes. LostFocus handlers regroup numbers and store the name of the box just left in
' strControlName, and Enter moves focus around three fixed rings of boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the average when the amount label changes. Empty text or the literal 총수량 in
    ''' TextBox38 counts as a quantity of 0. When the quantity is not positive, TextBox37 keeps its
    ''' previous text rather than being cleared. Example: Label39 holding 1000 and TextBox38 holding
    ''' 3 give 333.333…, shown as "333.3" because the format keeps at most one decimal.
    ''' </summary>
    Private Sub Label39_TextChanged(sender As Object, e As EventArgs) Handles Label39.TextChanged
        ' If() only evaluates the branch it picks, so the literal never reaches CDbl. Any other
        ' non-empty text is expected to be a number.
        Dim dblTotalQTY As Double = If(TextBox38.Text <> "" And TextBox38.Text <> "총수량", CDbl(TextBox38.Text), 0)
        Dim dblAVGPrice As Double = If(Label39.Text <> "", CDbl(Label39.Text), 0)
        If dblTotalQTY > 0 Then
            dblAVGPrice = dblAVGPrice / dblTotalQTY
            TextBox37.Text = Format(dblAVGPrice, "#,##0.#")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Label39 handler so the average also follows quantity edits. Leaving on the
    ''' literal keeps TextBox37 as it was.
    ''' </summary>
    Private Sub TextBox38_TextChanged(sender As Object, e As EventArgs) Handles TextBox38.TextChanged
        If TextBox38.Text = "총수량" Then Exit Sub
        Dim dblTotalQTY As Double = If(TextBox38.Text <> "", CDbl(TextBox38.Text), 0)
        Dim dblAVGPrice As Double = If(Label39.Text <> "", CDbl(Label39.Text), 0)
        If dblTotalQTY > 0 Then
            dblAVGPrice = dblAVGPrice / dblTotalQTY
            TextBox37.Text = Format(dblAVGPrice, "#,##0.#")
        End If
    End Sub

#Region "Control LostFocus Part"
    ''' <summary>
    ''' Regroups a numeric entry when focus leaves, for example "1234.56" becomes "1,234.6" and
    ''' "1000" becomes "1,000". Empty or non-numeric text is left untouched. For boxes that have a
    ''' TextChanged handler below, the rewrite runs that handler again on the grouped text.
    ''' </summary>
    Private Sub TextBox9_LostFocus(sender As Object, e As EventArgs) Handles TextBox9.LostFocus
        If TextBox9.Text <> "" And IsNumeric(TextBox9.Text) Then
            TextBox9.Text = Format(CDec(TextBox9.Text), "#,##0.#")
        End If
        ' The name is recorded on every focus loss, whatever the box holds; each LostFocus handler
        ' that follows does the same for its own box.
        strControlName = TextBox9.Name
    End Sub

    Private Sub TextBox10_LostFocus(sender As Object, e As EventArgs) Handles TextBox10.LostFocus
        If TextBox10.Text <> "" And IsNumeric(TextBox10.Text) Then
            TextBox10.Text = Format(CDec(TextBox10.Text), "#,##0.#")
        End If
        strControlName = TextBox10.Name
    End Sub

    Private Sub TextBox11_LostFocus(sender As Object, e As EventArgs) Handles TextBox11.LostFocus
        If TextBox11.Text <> "" And IsNumeric(TextBox11.Text) Then
            TextBox11.Text = Format(CDec(TextBox11.Text), "#,##0.#")
        End If
        strControlName = TextBox11.Name
    End Sub

    Private Sub TextBox12_LostFocus(sender As Object, e As EventArgs) Handles TextBox12.LostFocus
        If TextBox12.Text <> "" And IsNumeric(TextBox12.Text) Then
            TextBox12.Text = Format(CDec(TextBox12.Text), "#,##0.#")
        End If
        strControlName = TextBox12.Name
    End Sub

    Private Sub TextBox13_LostFocus(sender As Object, e As EventArgs) Handles TextBox13.LostFocus
        If TextBox13.Text <> "" And IsNumeric(TextBox13.Text) Then
            TextBox13.Text = Format(CDec(TextBox13.Text), "#,##0.#")
        End If
        strControlName = TextBox13.Name
    End Sub

    Private Sub TextBox14_LostFocus(sender As Object, e As EventArgs) Handles TextBox14.LostFocus
        If TextBox14.Text <> "" And IsNumeric(TextBox14.Text) Then
            TextBox14.Text = Format(CDec(TextBox14.Text), "#,##0.#")
        End If
        strControlName = TextBox14.Name
    End Sub

    Private Sub TextBox15_LostFocus(sender As Object, e As EventArgs) Handles TextBox15.LostFocus
        If TextBox15.Text <> "" And IsNumeric(TextBox15.Text) Then
            TextBox15.Text = Format(CDec(TextBox15.Text), "#,##0.#")
        End If
        strControlName = TextBox15.Name
    End Sub

    Private Sub TextBox16_LostFocus(sender As Object, e As EventArgs) Handles TextBox16.LostFocus
        If TextBox16.Text <> "" And IsNumeric(TextBox16.Text) Then
            TextBox16.Text = Format(CDec(TextBox16.Text), "#,##0.#")
        End If
        strControlName = TextBox16.Name
    End Sub

    Private Sub TextBox17_LostFocus(sender As Object, e As EventArgs) Handles TextBox17.LostFocus
        If TextBox17.Text <> "" And IsNumeric(TextBox17.Text) Then
            TextBox17.Text = Format(CDec(TextBox17.Text), "#,##0.#")
        End If
        strControlName = TextBox17.Name
    End Sub

    Private Sub TextBox18_LostFocus(sender As Object, e As EventArgs) Handles TextBox18.LostFocus
        If TextBox18.Text <> "" And IsNumeric(TextBox18.Text) Then
            TextBox18.Text = Format(CDec(TextBox18.Text), "#,##0.#")
        End If
        strControlName = TextBox18.Name
    End Sub

    Private Sub TextBox19_LostFocus(sender As Object, e As EventArgs) Handles TextBox19.LostFocus
        If TextBox19.Text <> "" And IsNumeric(TextBox19.Text) Then
            TextBox19.Text = Format(CDec(TextBox19.Text), "#,##0.#")
        End If
        strControlName = TextBox19.Name
    End Sub

    Private Sub TextBox20_LostFocus(sender As Object, e As EventArgs) Handles TextBox20.LostFocus
        If TextBox20.Text <> "" And IsNumeric(TextBox20.Text) Then
            TextBox20.Text = Format(CDec(TextBox20.Text), "#,##0.#")
        End If
        strControlName = TextBox20.Name
    End Sub

    Private Sub TextBox21_LostFocus(sender As Object, e As EventArgs) Handles TextBox21.LostFocus
        If TextBox21.Text <> "" And IsNumeric(TextBox21.Text) Then
            TextBox21.Text = Format(CDec(TextBox21.Text), "#,##0.#")
        End If
        strControlName = TextBox21.Name
    End Sub

    Private Sub TextBox22_LostFocus(sender As Object, e As EventArgs) Handles TextBox22.LostFocus
        If TextBox22.Text <> "" And IsNumeric(TextBox22.Text) Then
            TextBox22.Text = Format(CDec(TextBox22.Text), "#,##0.#")
        End If
        strControlName = TextBox22.Name
    End Sub
#End Region

#Region "Control Enter KeyPress Part"
    ''' <summary>
    ''' Enter arrives as character code 13, which equals Keys.Enter. Setting Handled keeps the
    ''' TextBox from acting on the keystroke itself. Enter in TextBox9 through TextBox13 steps to
    ''' the next box.
    ''' </summary>
    Private Sub TextBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox9.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox10.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox10.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox11.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox11.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox12.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox12.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox13.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox13.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox14.Select()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox14 closes the first ring of six boxes by sending focus back to TextBox9.
    ''' </summary>
    Private Sub TextBox14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox14.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox9.Select()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The second ring runs TextBox15 to TextBox22, stepping price box then quantity box through
    ''' the four rows.
    ''' </summary>
    Private Sub TextBox15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox15.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox16.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox16_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox16.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox17.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox17_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox17.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox18.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox18.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox19.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox19.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox20.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox20.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox21.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox21.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox22.Select()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox22 wraps the second ring back to the first row's price box.
    ''' </summary>
    Private Sub TextBox22_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox22.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox15.Select()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox24 and TextBox25 form a ring of two, each sending Enter to the other.
    ''' </summary>
    Private Sub TextBox24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox24.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox25.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox25_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox25.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox24.Select()
            e.Handled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Quantity handler for the first row. Unlike the other quantity boxes, non-numeric text
    ''' becomes empty rather than "0". Clearing a non-empty box re-raises this handler, which then
    ''' runs with the box empty.
    ''' </summary>
    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged
        If Not IsNumeric(TextBox16.Text) Then TextBox16.Text = ""
        Dim dblAmt, dblSellPrice As Double
        ' A row's quantity counts only when its quantity box is non-empty and its price box is
        ' neither empty nor exactly the text "0". The test is textual, so a price of "0.0" still
        ' lets the row count.
        Dim dblSellN0 As Double = If(TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0", CDbl(TextBox16.Text), 0)
        Dim dblSellN1 As Double = If(TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0", CDbl(TextBox18.Text), 0)
        Dim dblSellN2 As Double = If(TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0", CDbl(TextBox20.Text), 0)
        Dim dblSellN3 As Double = If(TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0", CDbl(TextBox22.Text), 0)
        Dim dblTotalSellNQTY As Double = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
        dblSellPrice = If(TextBox15.Text <> "", CDbl(TextBox15.Text), 0)
        ' The row amount is price × counted quantity. Format "#,###" renders zero as an empty
        ' string, so a row with no counted quantity shows a blank label. Example: 1200 × 3 gives
        ' "3,600".
        dblAmt = dblSellPrice * dblSellN0
        Label40.Text = Format(dblAmt, "#,###")
        ' The total is rewritten only when this row's price box has text; otherwise TextBox29
        ' keeps its old value. Example: quantity 3 at price 1200, 2 at 500 and 5 at price "0" give
        ' 3 + 2, shown as "5".
        If TextBox15.Text <> "" Then
            dblTotalSellNQTY = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
            TextBox29.Text = Format(dblTotalSellNQTY, "#,###")
        End If
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        ' Here non-numeric text other than an empty box becomes "0" rather than empty. That
        ' assignment re-runs this handler with "0" before the rest of this call continues, so the
        ' totals are computed twice. An emptied box stays empty, so the next digit typed is not
        ' put before a 0.
        If Not IsNumeric(TextBox18.Text) And TextBox18.Text <> "" Then TextBox18.Text = 0
        Dim dblAmt, dblSellPrice As Double
        ' Same per-row rule as in TextBox16's handler. The locals are declared in a different
        ' order, but the sum is the same.
        Dim dblSellN1 As Double = If(TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0", CDbl(TextBox18.Text), 0)
        Dim dblSellN0 As Double = If(TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0", CDbl(TextBox16.Text), 0)
        Dim dblSellN2 As Double = If(TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0", CDbl(TextBox20.Text), 0)
        Dim dblSellN3 As Double = If(TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0", CDbl(TextBox22.Text), 0)
        Dim dblTotalSellNQTY As Double = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
        ' The second row pairs price TextBox17 with Label41, and the total is gated on TextBox17.
        dblSellPrice = If(TextBox17.Text <> "", CDbl(TextBox17.Text), 0)
        dblAmt = dblSellPrice * dblSellN1
        Label41.Text = Format(dblAmt, "#,###")
        If TextBox17.Text <> "" Then
            dblTotalSellNQTY = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
            TextBox29.Text = Format(dblTotalSellNQTY, "#,###")
        End If
    End Sub

    Private Sub TextBox20_TextChanged(sender As Object, e As EventArgs) Handles TextBox20.TextChanged
        ' Same "0" reset and re-raise as in TextBox18's handler, here for the third row.
        If Not IsNumeric(TextBox20.Text) And TextBox20.Text <> "" Then TextBox20.Text = 0
        Dim dblAmt, dblSellPrice As Double
        Dim dblSellN2 As Double = If(TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0", CDbl(TextBox20.Text), 0)
        Dim dblSellN1 As Double = If(TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0", CDbl(TextBox18.Text), 0)
        Dim dblSellN0 As Double = If(TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0", CDbl(TextBox16.Text), 0)
        Dim dblSellN3 As Double = If(TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0", CDbl(TextBox22.Text), 0)
        Dim dblTotalSellNQTY As Double = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
        ' The third row pairs price TextBox19 with Label42.
        dblSellPrice = If(TextBox19.Text <> "", CDbl(TextBox19.Text), 0)
        dblAmt = dblSellPrice * dblSellN2
        Label42.Text = Format(dblAmt, "#,###")
        If TextBox19.Text <> "" Then
            dblTotalSellNQTY = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
            TextBox29.Text = Format(dblTotalSellNQTY, "#,###")
        End If
    End Sub

    Private Sub TextBox22_TextChanged(sender As Object, e As EventArgs) Handles TextBox22.TextChanged
        ' Same "0" reset as the other quantity boxes, here for the fourth row.
        If Not IsNumeric(TextBox22.Text) And TextBox22.Text <> "" Then TextBox22.Text = 0
        Dim dblAmt, dblSellPrice As Double
        Dim dblSellN3 As Double = If(TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0", CDbl(TextBox22.Text), 0)
        Dim dblSellN1 As Double = If(TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0", CDbl(TextBox18.Text), 0)
        Dim dblSellN0 As Double = If(TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0", CDbl(TextBox16.Text), 0)
        Dim dblSellN2 As Double = If(TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0", CDbl(TextBox20.Text), 0)
        Dim dblTotalSellNQTY As Double = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
        ' The fourth row pairs price TextBox21 with Label43, and the total is gated on TextBox21.
        dblSellPrice = If(TextBox21.Text <> "", CDbl(TextBox21.Text), 0)
        dblAmt = dblSellPrice * dblSellN3
        Label43.Text = Format(dblAmt, "#,###")
        If TextBox21.Text <> "" Then
            dblTotalSellNQTY = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
            TextBox29.Text = Format(dblTotalSellNQTY, "#,###")
        End If
    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        ' Non-numeric text other than an empty box becomes "0", which re-raises this handler. The
        ' nested run computes Label40 first, then this call repeats it.
        If Not IsNumeric(TextBox15.Text) And TextBox15.Text <> "" Then TextBox15.Text = 0
        Dim dblAmt, dblTotalSellNQTY, dblSellPrice As Double
        ' The price is read even when it is "0", which gives an amount of 0 and so a blank
        ' Label40.
        dblSellPrice = If(TextBox15.Text <> "", CDbl(TextBox15.Text), 0)
        Dim dblSellN0 As Double = If(TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0", CDbl(TextBox16.Text), 0)
        dblAmt = dblSellPrice * dblSellN0
        Label40.Text = Format(dblAmt, "#,###")
        Dim dblSellN1 As Double = If(TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0", CDbl(TextBox18.Text), 0)
        Dim dblSellN2 As Double = If(TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0", CDbl(TextBox20.Text), 0)
        Dim dblSellN3 As Double = If(TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0", CDbl(TextBox22.Text), 0)
        ' This handler gates on the quantity box, not the price box. A price edit with no quantity
        ' entered leaves TextBox29 untouched. Changing the price to "0" with quantity 4 drops that
        ' row, lowering the total by 4.
        If TextBox16.Text <> "" Then
            dblTotalSellNQTY = dblSellN0 + dblSellN1 + dblSellN2 + dblSellN3
            TextBox29.Text = Format(dblTotalSellNQTY, "#,###")
        End If
    End Sub

End Class
