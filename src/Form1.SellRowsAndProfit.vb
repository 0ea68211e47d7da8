' Computes a sell-side profit sheet for four sell rows, each a price box and a quantity box
' (TextBox15/16, 17/18, 19/20, 21/22). Price edits in rows two to four write that row's amount
' into Label41–43 and the total quantity into TextBox29. Any change of Label40–43 sums the amounts
' into Label30. Changes of Label30, TextBox29, TextBox28 or TextBox37 then recompute the average
' sell price, fees, tax and profit. The whole chain runs through TextChanged events, so each write
' to one of these controls triggers the next stage. Reset buttons, click-to-select handlers, a
' layout toggle, a recursive control lookup and a tick-size table complete the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is needed for the Handles clauses of TextBox3_MouseClick and TextBox4_MouseClick
    ''' below.
    ''' </summary>
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox

    Private Sub TextBox17_TextChanged(sender As Object, e As EventArgs) Handles TextBox17.TextChanged
        Dim 매도수량2, 매도단가, 매도금액 As Double
        Dim 매도수량1, 매도수량3, 매도수량4 As Double
        Dim 매도총수량 As Double
        ' Setting the text inside its own TextChanged handler re-raises this handler. The second
        ' pass sees "0", which is numeric, so it stops there. An emptied box stays empty.
        If IsNumeric(TextBox17.Text) = False And TextBox17.Text <> "" Then
            TextBox17.Text = 0
        End If
        ' An empty price counts as 0 instead of being passed to the implicit string-to-Double
        ' conversion.
        If TextBox17.Text <> "" Then
            매도단가 = TextBox17.Text
        Else
            매도단가 = 0
        End If
        ' A row's quantity counts only when its price is filled and is not the literal text "0". A
        ' row with a quantity but no price adds nothing to the amount or to the total quantity.
        If TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0" Then
            매도수량2 = TextBox18.Text
        Else
            매도수량2 = 0
        End If
        매도금액 = 매도단가 * 매도수량2
        ' Format with "#,###" renders 0 as an empty string, which is why the label handlers treat
        ' an empty label as 0. Example: price 15000 and quantity 3 give "45,000".
        Label41.Text = Format(매도금액, "#,###")
        ' The other three rows are re-read with the same rule, so the total quantity covers all
        ' four rows and not just the edited one.
        If TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0" Then
            매도수량1 = TextBox16.Text
        Else
            매도수량1 = 0
        End If
        If TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0" Then
            매도수량3 = TextBox20.Text
        Else
            매도수량3 = 0
        End If
        If TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0" Then
            매도수량4 = TextBox22.Text
        Else
            매도수량4 = 0
        End If
        ' The total is written only when this row's quantity box is non-empty. Otherwise TextBox29
        ' keeps its previous value.
        If TextBox18.Text <> "" Then
            매도총수량 = 매도수량1 + 매도수량2 + 매도수량3 + 매도수량4
            ' Writing TextBox29 raises both TextBox29_TextChanged and Label30_TextChanged.
            TextBox29.Text = Format(매도총수량, "#,###")
        End If

    End Sub
    ''' <summary>
    ''' Same calculation as TextBox17_TextChanged, applied to row three. The row amount goes to
    ''' Label42 and the total quantity to TextBox29.
    ''' </summary>
    Private Sub TextBox19_TextChanged(sender As Object, e As EventArgs) Handles TextBox19.TextChanged
        Dim 매도수량2, 매도금액, 매도수량1 As Double
        Dim 매도단가, 매도수량3, 매도수량4 As Double
        Dim 매도총수량 As Double
        ' Non-numeric input other than an empty box is replaced by "0", which re-raises this
        ' handler.
        If IsNumeric(TextBox19.Text) = False And TextBox19.Text <> "" Then
            TextBox19.Text = 0
        End If
        If TextBox19.Text <> "" Then
            매도단가 = TextBox19.Text
        Else
            매도단가 = 0
        End If
        If TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0" Then
            매도수량3 = TextBox20.Text
        Else
            매도수량3 = 0
        End If
        매도금액 = 매도단가 * 매도수량3
        Label42.Text = Format(매도금액, "#,###")
        If TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0" Then
            매도수량1 = TextBox16.Text
        Else
            매도수량1 = 0
        End If
        If TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0" Then
            매도수량2 = TextBox18.Text
        Else
            매도수량2 = 0
        End If
        If TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0" Then
            매도수량4 = TextBox22.Text
        Else
            매도수량4 = 0
        End If
        If TextBox20.Text <> "" Then
            매도총수량 = 매도수량1 + 매도수량2 + 매도수량3 + 매도수량4
            TextBox29.Text = Format(매도총수량, "#,###")
        End If
    End Sub
    ''' <summary>
    ''' Same calculation as TextBox17_TextChanged, applied to row four. The row amount goes to
    ''' Label43 and the total quantity to TextBox29.
    ''' </summary>
    Private Sub TextBox21_TextChanged(sender As Object, e As EventArgs) Handles TextBox21.TextChanged
        Dim 매도수량2, 매도수량4, 매도금액 As Double
        Dim 매도수량1, 매도수량3, 매도단가 As Double
        Dim 매도총수량 As Double
        ' Non-numeric input other than an empty box is replaced by "0", which re-raises this
        ' handler.
        If IsNumeric(TextBox21.Text) = False And TextBox21.Text <> "" Then
            TextBox21.Text = 0
        End If
        If TextBox21.Text <> "" Then
            매도단가 = TextBox21.Text
        Else
            매도단가 = 0
        End If
        If TextBox22.Text <> "" And TextBox21.Text <> "" And TextBox21.Text <> "0" Then
            매도수량4 = TextBox22.Text
        Else
            매도수량4 = 0
        End If
        매도금액 = 매도단가 * 매도수량4
        Label43.Text = Format(매도금액, "#,###")
        If TextBox16.Text <> "" And TextBox15.Text <> "" And TextBox15.Text <> "0" Then
            매도수량1 = TextBox16.Text
        Else
            매도수량1 = 0
        End If
        If TextBox18.Text <> "" And TextBox17.Text <> "" And TextBox17.Text <> "0" Then
            매도수량2 = TextBox18.Text
        Else
            매도수량2 = 0
        End If
        If TextBox20.Text <> "" And TextBox19.Text <> "" And TextBox19.Text <> "0" Then
            매도수량3 = TextBox20.Text
        Else
            매도수량3 = 0
        End If
        If TextBox22.Text <> "" Then
            매도총수량 = 매도수량1 + 매도수량2 + 매도수량3 + 매도수량4
            TextBox29.Text = Format(매도총수량, "#,###")
        End If
    End Sub
    ''' <summary>
    ''' Sums the four row amounts into Label30. The handlers for Label40 to Label43 are identical,
    ''' so an amount change in any row refreshes the sum. Label texts such as "45,000" are turned
    ''' back into Doubles by the implicit conversion, which accepts thousands separators.
    ''' </summary>
    Private Sub Label40_TextChanged(sender As Object, e As EventArgs) Handles Label40.TextChanged
        Dim 매도총금액, 매도금액2, 매도금액1, 매도금액3, 매도금액4 As Double
        If Label40.Text <> "" Then
            매도금액1 = Label40.Text
        Else
            매도금액1 = 0
        End If
        If Label42.Text <> "" Then
            매도금액3 = Label42.Text
        Else
            매도금액3 = 0
        End If
        If Label41.Text <> "" Then
            매도금액2 = Label41.Text
        Else
            매도금액2 = 0
        End If
        If Label43.Text <> "" Then
            매도금액4 = Label43.Text
        Else
            매도금액4 = 0
        End If
        매도총금액 = 매도금액1 + 매도금액2 + 매도금액3 + 매도금액4
        ' Example: amounts 45,000, empty, 30,000 and empty give "75,000". A total of 0 leaves
        ' Label30 empty, and Label30_TextChanged reads that as 0.
        Label30.Text = Format(매도총금액, "#,###")
    End Sub

    Private Sub Label41_TextChanged(sender As Object, e As EventArgs) Handles Label41.TextChanged
        Dim 매도총금액, 매도금액2, 매도금액1, 매도금액3, 매도금액4 As Double
        If Label40.Text <> "" Then
            매도금액1 = Label40.Text
        Else
            매도금액1 = 0
        End If
        If Label42.Text <> "" Then
            매도금액3 = Label42.Text
        Else
            매도금액3 = 0
        End If
        If Label41.Text <> "" Then
            매도금액2 = Label41.Text
        Else
            매도금액2 = 0
        End If
        If Label43.Text <> "" Then
            매도금액4 = Label43.Text
        Else
            매도금액4 = 0
        End If
        매도총금액 = 매도금액1 + 매도금액2 + 매도금액3 + 매도금액4
        Label30.Text = Format(매도총금액, "#,###")
    End Sub

    Private Sub Label42_TextChanged(sender As Object, e As EventArgs) Handles Label42.TextChanged
        Dim 매도총금액, 매도금액2, 매도금액1, 매도금액3, 매도금액4 As Double
        If Label40.Text <> "" Then
            매도금액1 = Label40.Text
        Else
            매도금액1 = 0
        End If
        If Label42.Text <> "" Then
            매도금액3 = Label42.Text
        Else
            매도금액3 = 0
        End If
        If Label41.Text <> "" Then
            매도금액2 = Label41.Text
        Else
            매도금액2 = 0
        End If
        If Label43.Text <> "" Then
            매도금액4 = Label43.Text
        Else
            매도금액4 = 0
        End If
        매도총금액 = 매도금액1 + 매도금액2 + 매도금액3 + 매도금액4
        Label30.Text = Format(매도총금액, "#,###")
    End Sub

    Private Sub Label43_TextChanged(sender As Object, e As EventArgs) Handles Label43.TextChanged
        Dim 매도총금액, 매도금액2, 매도금액1, 매도금액3, 매도금액4 As Double
        If Label40.Text <> "" Then
            매도금액1 = Label40.Text
        Else
            매도금액1 = 0
        End If
        If Label42.Text <> "" Then
            매도금액3 = Label42.Text
        Else
            매도금액3 = 0
        End If
        If Label41.Text <> "" Then
            매도금액2 = Label41.Text
        Else
            매도금액2 = 0
        End If
        If Label43.Text <> "" Then
            매도금액4 = Label43.Text
        Else
            매도금액4 = 0
        End If
        매도총금액 = 매도금액1 + 매도금액2 + 매도금액3 + 매도금액4
        Label30.Text = Format(매도총금액, "#,###")
    End Sub
    ''' <summary>
    ''' Final stage of the chain. Because TextBox28 is among the handled events, the write to
    ''' TextBox28 below can run this handler again.
    ''' </summary>
    Private Sub Label30_TextChanged(sender As Object, e As EventArgs) Handles Label30.TextChanged, TextBox29.TextChanged, TextBox28.TextChanged, TextBox37.TextChanged
        Dim 매수평단가, 매도총금액, 매수총금액 As Double
        Dim 손익률, 손익 As Double
        Dim 매도평단가 As Double
        Dim 매수수수료, 매도수수료, 세금 As Double
        Dim 단가차이 As Double
        Dim 매도총수량 As Double = 0
        Dim 매도수량1 As Double = 0
        Dim 매도수량2 As Double = 0
        Dim 매도수량3 As Double = 0
        Dim 매도수량4 As Double = 0

        ' Row one's quantity counts only when TextBox29 holds a number. Rows two to four count
        ' whenever their quantity is numeric, whatever their price.
        If TextBox29.Text <> "" And IsNumeric(TextBox29.Text) = True And TextBox16.Text <> "" And IsNumeric(TextBox16.Text) = True Then
            매도수량1 = TextBox16.Text
        End If
        If TextBox18.Text <> "" And IsNumeric(TextBox18.Text) = True Then
            매도수량2 = TextBox18.Text
        End If

        If TextBox20.Text <> "" And IsNumeric(TextBox20.Text) = True Then
            매도수량3 = TextBox20.Text
        End If
        If TextBox22.Text <> "" And IsNumeric(TextBox22.Text) = True Then
            매도수량4 = TextBox22.Text
        End If
        매도총수량 = 매도수량1 + 매도수량2 + 매도수량3 + 매도수량4
        ' Label30 is empty when the total amount is 0, so empty maps to 0.
        If Label30.Text <> "" Then
            매도총금액 = Label30.Text
        Else
            매도총금액 = 0
        End If
        ' Label39 holds the buy total. It is only read here and feeds the buy-side fee.
        If Label39.Text <> "" Then
            매수총금액 = Label39.Text
        Else
            매수총금액 = 0
        End If
        If TextBox37.Text <> "" And IsNumeric(TextBox37.Text) = True Then
            매수평단가 = TextBox37.Text
        Else
            매수평단가 = 0
        End If

        ' With no sold quantity nothing is recomputed, and the previous average, fee, tax and
        ' profit labels stay as they are. This guard also keeps the division below from dividing
        ' by zero.
        If 매도총수량 > 0 Then
            매도평단가 = 매도총금액 / 매도총수량
            TextBox28.Text = Format(매도평단가, "#,##0.#")
            ' Rates are entered as percentages. The same fee rate is applied to the whole buy
            ' total in Label39 and to the sell total.
            If TextBox24.Text <> "" And IsNumeric(TextBox24.Text) = True Then
                Dim 수수료율 As Double = TextBox24.Text
                매수수수료 = 매수총금액 * (수수료율 / 100)
                매도수수료 = 매도총금액 * (수수료율 / 100)
            Else
                매수수수료 = 0
                매도수수료 = 0
            End If
            ' Tax is charged on the sell total only. A blank or non-numeric rate means no tax.
            If TextBox25.Text <> "" And IsNumeric(TextBox25.Text) = True Then
                Dim 세율 As Double = TextBox25.Text
                세금 = 매도총금액 * (세율 / 100)
            Else
                세금 = 0
            End If
            Label49.Text = Format(매수수수료 + 매도수수료, "#,##0")
            Label47.Text = Format(세금, "#,##0")
            단가차이 = 매도평단가 - 매수평단가
            손익 = 단가차이 * 매도총수량 - (매수수수료 + 매도수수료 + 세금)
            ' Example: a sell total of 30,000 over 2 units gives an average of 15,000. With a buy
            ' average of 10,000, a buy total of 20,000, fee rate 0.1 and tax rate 0.2, the fees
            ' are 20+30 = 50 and the tax is 60. Profit is then 5,000×2−110 = 9,890, and the rate
            ' is 9,890/(10,000×2)×100 = 49.45%. When the buy average is 0 the rate stays at its
            ' initial 0.
            If 매수평단가 <> 0 Then 손익률 = (손익 / (매수평단가 * 매도총수량)) * 100

            ' A loss shows in blue, while zero or a gain shows in crimson, on both the amount and
            ' the rate.
            If 손익 < 0 Then
                Label26.ForeColor = Color.MediumBlue
                Label31.ForeColor = Color.MediumBlue
            Else
                Label26.ForeColor = Color.Crimson
                Label31.ForeColor = Color.Crimson
            End If
            Label26.Text = Format(손익, "#,##0")
            Label31.Text = Format(손익률, "#0.00") + "%"

        End If
    End Sub
    ''' <summary>
    ''' Recomputes the average sell price directly from the text of TextBox29. When TextBox38 holds
    ''' the literal "총수량", the quantity is taken as 0.
    ''' </summary>
    Private Sub TextBox29_TextChanged(sender As Object, e As EventArgs) Handles TextBox29.TextChanged
        Dim 매도총수량, 매도총금액 As Double
        Dim 매도평단가 As Double
        If TextBox29.Text <> "" And TextBox38.Text <> "총수량" Then
            매도총수량 = TextBox29.Text
        Else
            매도총수량 = 0
        End If
        If Label30.Text <> "" Then
            매도총금액 = Label30.Text
        Else
            매도총금액 = 0
        End If
        ' The average is only written when the quantity is above 0. TextBox29 also raises
        ' Label30_TextChanged, which writes TextBox28 as well.
        If 매도총수량 > 0 Then
            매도평단가 = 매도총금액 / 매도총수량
            TextBox28.Text = Format(매도평단가, "#,##0.#")
        End If
    End Sub
    ''' <summary>
    ''' Resets the whole sheet to "0", including TextBox9–14 and TextBox38. Each assignment raises
    ''' the TextChanged chain, so row amounts and totals recompute along the way. The result labels
    ''' are written after the inputs, and focus ends on TextBox9.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        TextBox15.Text = "0"
        TextBox16.Text = "0"
        TextBox17.Text = "0"
        TextBox18.Text = "0"
        TextBox19.Text = "0"
        TextBox20.Text = "0"
        TextBox21.Text = "0"
        TextBox22.Text = "0"
        TextBox29.Text = "0"
        Label49.Text = "0"
        Label47.Text = "0"
        Label26.Text = "0"
        Label31.Text = "0"
        TextBox9.Text = "0"
        TextBox10.Text = "0"
        TextBox11.Text = "0"
        TextBox12.Text = "0"
        TextBox13.Text = "0"
        TextBox14.Text = "0"
        TextBox38.Text = "0"
        TextBox9.Select()
    End Sub
    ''' <summary>
    ''' Resets only the sell rows, the total quantity and the result labels, leaving TextBox9–14 and
    ''' TextBox38 untouched. Focus then goes to row one's price box.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        TextBox15.Text = "0"
        TextBox16.Text = "0"
        TextBox17.Text = "0"
        TextBox18.Text = "0"
        TextBox19.Text = "0"
        TextBox20.Text = "0"
        TextBox21.Text = "0"
        TextBox22.Text = "0"
        TextBox29.Text = "0"
        Label49.Text = "0"
        Label47.Text = "0"
        Label26.Text = "0"
        Label31.Text = "0"
        TextBox15.Select()
    End Sub

    ''' <summary>
    ''' Selecting all text on click lets a typed value replace the old one. TextBox1 to TextBox8
    ''' share this behaviour.
    ''' </summary>
    Private Sub TextBox1_MouseClick(sender As Object, e As EventArgs) Handles TextBox1.MouseClick
        TextBox1.SelectAll()
    End Sub
    Private Sub TextBox2_MouseClick(sender As Object, e As EventArgs) Handles TextBox2.MouseClick
        TextBox2.SelectAll()
    End Sub
    Private Sub TextBox3_MouseClick(sender As Object, e As EventArgs) Handles TextBox3.MouseClick
        TextBox3.SelectAll()
    End Sub
    Private Sub TextBox4_MouseClick(sender As Object, e As EventArgs) Handles TextBox4.MouseClick
        TextBox4.SelectAll()
    End Sub
    Private Sub TextBox5_MouseClick(sender As Object, e As EventArgs) Handles TextBox5.MouseClick
        TextBox5.SelectAll()
    End Sub
    Private Sub TextBox6_MouseClick(sender As Object, e As EventArgs) Handles TextBox6.MouseClick
        TextBox6.SelectAll()
    End Sub
    Private Sub TextBox7_MouseClick(sender As Object, e As EventArgs) Handles TextBox7.MouseClick
        TextBox7.SelectAll()
    End Sub
    Private Sub TextBox8_MouseClick(sender As Object, e As EventArgs) Handles TextBox8.MouseClick
        TextBox8.SelectAll()
    End Sub
    ''' <summary>
    ''' Switches between layouts, choosing the branch from the form's current height and GroupBox5's
    ''' vertical position.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Equal MinimumSize and MaximumSize pin the form to a single size so it cannot be resized
        ' by dragging.
        If Size.Height < 200 Then
            MaximumSize = New Size(405, 303)
            MinimumSize = New Size(405, 303)
            GroupBox4.Visible = False
            GroupBox5.Location = New Size(2, 130)
            TextBox50.Select()
            Exit Sub
        Else
            ' When GroupBox5 sits low, it is first moved further down, the form is resized and
            ' redrawn, and only then is GroupBox5 moved up to (2,130).
            If GroupBox5.Location.Y > 150 Then
                GroupBox5.Location = New Size(2, 371)
                GroupBox4.Visible = False
                MaximumSize = New Size(405, 303)
                MinimumSize = New Size(405, 303)
                Me.SetClientSizeCore(389, 138)
                Me.FormBorderStyle = FormBorderStyle.FixedDialog
                Me.Refresh()
                GroupBox5.Location = New Size(2, 130)
                TextBox50.Select()
            Else
                ' Otherwise the form collapses to the 405×176 compact layout with a fixed dialog
                ' border, and focus goes to TextBox1.
                MaximumSize = New Size(405, 176)
                MinimumSize = New Size(405, 176)
                Me.SetClientSizeCore(389, 138)
                Me.FormBorderStyle = FormBorderStyle.FixedDialog
                Me.Refresh()
                TextBox1.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Depth-first search of the control tree below hParent by Name. A child's descendants are
    ''' searched before the child's own name is compared, so a nested match wins over a same-named
    ''' container. Returns Nothing when no control matches.
    ''' </summary>
    Public Shared Function FindControl(ByVal hParent As Control, ByVal stName As String) As Control
        For Each Item As Control In hParent.Controls
            If (Item.HasChildren = True) Then
                Dim oItem As Control = FindControl(Item, stName)
                If (oItem Is Nothing = False) Then
                    Return oItem
                End If
            End If
            If (Item.Name = stName) Then
                Return Item
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the price step for a market and a price. Both markets share the steps below 50,000,
    ''' but 코스닥 stops at 100 while 코스피 goes on to 500 and 1,000. Example: a price of 120,000 gives
    ''' 100 for 코스닥 and 500 for 코스피, and any other market string gives 0.
    ''' </summary>
    Function find호가단위(ByVal market As String, ByVal price As Double) As Double
        Dim tickSize As Double

        If market = "코스닥" Then
            Select Case price
                Case Is < 1000
                    tickSize = 1.0
                Case 1000 To 4999
                    tickSize = 5.0
                Case 5000 To 9999
                    tickSize = 10.0
                Case 10000 To 49999
                    tickSize = 50.0
                Case Is >= 50000
                    tickSize = 100.0
            End Select
        ElseIf market = "코스피" Then
            Select Case price
                Case Is < 1000
                    tickSize = 1.0
                Case 1000 To 4999
                    tickSize = 5.0
                Case 5000 To 9999
                    tickSize = 10.0
                Case 10000 To 49999
                    tickSize = 50.0
                Case 50000 To 99999
                    tickSize = 100.0
                Case 100000 To 499999
                    tickSize = 500.0
                Case Is >= 500000
                    tickSize = 1000.0
            End Select
        Else
            tickSize = 0
        End If

        Return tickSize

    End Function
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' The checked state selects Kosdak_Price and the unchecked state selects Kospi_Price, as in
        ' Button7_Click. Focus then moves to TextBox6.
        If CheckBox2.CheckState = CheckState.Checked Then
            Kosdak_Price()
        Else
            Kospi_Price()
        End If
        TextBox6.Select()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form is disposed even if disposing the components container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
