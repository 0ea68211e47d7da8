' Runs a keyboard calculator in TextBox_Value and a three-row buy table, both on the same form.
' Keys pressed in TextBox_Value are parsed into a first operand, an operator and a second operand,
' which are held in Label20 through Label23 and mirrored as one line in Label24. b사칙 tracks
' whether an operator is pending, and sStatus tracks whether a result is on screen. A second
' KeyDown handler, shared by many text boxes, maps function keys to focus moves, a memory value in
' dMem, price lookups and window layouts. In the buy table, each price or quantity edit recomputes
' its row amount and the total quantity, and each change to a row amount recomputes the grand
' total.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the operator symbol copied from Label21 when Enter is pressed; only the Enter branch
    ''' reads it.
    ''' </summary>
    Dim op As String

    ''' <summary>
    ''' Receives focus on F8 before the layout changes.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label20 holds the first operand, Label21 the operator, Label22 the second operand and
    ''' Label23 the "=" marker; TextBox_Value_TextChanged skips its 15-character cut while Label23
    ''' shows "=".
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label

    ''' <summary>
    ''' TextBox1_KeyDown also lists TextBox_Value.KeyDown, so every key here runs both handlers.
    ''' Digits typed after a result start a fresh calculation, operator keys move the entry into
    ''' Label20, and Enter computes num1 op num2. For example, 1,234 then + then 100 then Enter
    ''' leaves Label20 "1,234", Label21 "+", Label22 "100" and Label23 "=", and shows 1,334 in the
    ''' box.
    ''' </summary>
    Private Sub TextBox_Value_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Value.KeyDown

        Dim dFirst As Double   ' 첫 번째 숫자를 담을 변수
        Dim num3 As Double = 0   ' = num1 + num2 을 담을 변수
        Dim bShift As Boolean = False   ' Shift + 80 되었는지 판단하는 Boolean,  "x 를 표시하기 위해 사용"
        Dim strParse As String = ""    'num2 변환 담을 변수

        ' Shift+8 types * on the main key row, so it is treated as multiply; the flag is tested
        ' again after the Select Case because Keys.D8 has no case of its own.
        If e.Shift = True And e.KeyCode = Keys.D8 Then     ' 키 x (*) 처리
            bShift = True
        End If

        ' With sStatus "COMP" and no operator pending, a result is on display, so a digit or
        ' decimal point clears the box and all four labels before the key's character is typed.
        ' Unshifted 8 counts as a digit here, and Shift+8 does not.
        If b사칙 = False And sStatus = "COMP" And (e.KeyCode = Keys.Decimal Or e.KeyCode = Keys.NumPad0 Or e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.NumPad3 Or
           e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.NumPad9 Or
           e.KeyCode = Keys.OemPeriod Or e.KeyCode = Keys.D0 Or e.KeyCode = Keys.D1 Or e.KeyCode = Keys.D2 Or e.KeyCode = Keys.D3 Or
           e.KeyCode = Keys.D4 Or e.KeyCode = Keys.D5 Or e.KeyCode = Keys.D6 Or e.KeyCode = Keys.D7 Or (e.KeyCode = Keys.D8 And e.Shift = False) Or e.KeyCode = Keys.D9) Then
            TextBox_Value.Text = ""
            Label20.Text = ""
            Label21.Text = ""
            Label22.Text = ""
            Label23.Text = ""
            sStatus = "READY"
            TextBox_Value.Select()
        End If

        ' Covers the numeric-pad operators, the main-row / ? key, = + key and - _ key, and
        ' Shift+8.
        If e.KeyCode = Keys.Multiply Or e.KeyCode = Keys.Divide Or e.KeyCode = Keys.Add Or e.KeyCode = Keys.Subtract Or bShift = True Or e.KeyCode = Keys.OemQuestion Or e.KeyCode = Keys.Oemplus Or e.KeyCode = Keys.OemMinus Then
            ' Only the first operator of a calculation reads the box. Pressing another operator
            ' while one is pending only replaces the symbol in Label21, keeps Label20 and empties
            ' the box. After a result the box holds the formatted result, so an operator chains
            ' from it: 1,334 becomes Label20.
            If b사칙 = False Then
                dFirst = Val(TextBox_Value.Text.Replace(",", ""))    ' 콤마 제거 후 val
                ' The format keeps at most four decimals, and num1 is later read back from this
                ' text, so 1.234567 enters the calculation as 1.2346.
                Label20.Text = Format(dFirst, "#,##0.####")
            End If
            b사칙 = True
            Select Case e.KeyCode
                Case Keys.Multiply 'multi item
                    Label21.Text = "X"
                Case Keys.Divide, Keys.OemQuestion 'div item
                    Label21.Text = "/"

                Case Keys.Add, Keys.Oemplus 'add item
                    Label21.Text = "+"

                Case Keys.Subtract, Keys.OemMinus ' sub item
                    Label21.Text = "-"

                Case Keys.Separator
                Case Keys.Decimal
                Case Keys.Oemcomma
                Case Keys.OemPeriod
            End Select

            If bShift = True Then
                Label21.Text = "X"
            End If

            ' The box is emptied for the second operand; the operator character typed after
            ' KeyDown is then removed by TextBox_Value_TextChanged.
            Label22.Text = ""
            TextBox_Value.Text = ""
            Label23.Text = ""

        End If

        If e.KeyCode = Keys.Enter Then '=
            ' Keeps Enter from reaching the text box as a character.
            e.SuppressKeyPress = True

            ' Nothing is computed unless a first operand, an operator and a second operand are all
            ' present.
            If Label20.Text = "" Or Label21.Text = "" Or TextBox_Value.Text = "" Then Exit Sub
            ' % and & are stripped, and then commas, before Val, which reads digits only up to the
            ' first character it cannot parse.
            strParse = TextBox_Value.Text.Replace("%", "")
            strParse = strParse.Replace("&", "")
            num2 = Val(strParse.Replace(",", ""))
            Label22.Text = Format(num2, "#,##0.####")
            ' num1 is read back from Label20 rather than from dFirst, because dFirst is local to
            ' the earlier KeyDown call that handled the operator key.
            num1 = Val(Label20.Text.Replace(",", ""))
            op = Label21.Text

            Select Case op
                Case "+"
                    num3 = num1 + num2 'add item
                Case "-"
                    num3 = num1 - num2 'sub item
                Case "X"
                    num3 = num1 * num2 'multi item
                Case Else
                    ' Division by zero shows a message box and resets the whole calculator instead
                    ' of producing a result.
                    If op = "/" And num2 = "0" Then
                        MsgBox("0으로 나눌 수 없습니다.")
                        Call Reset()
                        Exit Sub
                    ElseIf op = "/" And num2 <> "0" Then
                        num3 = num1 / num2 'div item
                    Else
                        TextBox_Value.Text = "Error"
                    End If
            End Select

            ' Label23 is set to "=" before the result is written, so TextBox_Value_TextChanged
            ' does not cut a result longer than 15 characters.
            Label23.Text = "="
            TextBox_Value.Text = Format(num3, "#,##0.####")
            ' The caret goes to position 15, the entry length limit, which puts it at the end of a
            ' result of up to 15 characters.
            TextBox_Value.SelectionStart = 15
            ' COMP with no pending operator makes the next digit start fresh and the next operator
            ' chain from this result.
            sStatus = "COMP"
            b사칙 = False

        End If


        ' Escape or Page Down clears the calculator; because TextBox1_KeyDown handles these keys
        ' for this box too, Reset runs twice here with the same outcome.
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Next Then 'C or cancel
            Call Reset()
        End If
    End Sub


    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Call Reset()
    End Sub
    ''' <summary>
    ''' Returns the calculator to its empty state: operands zeroed, the four labels and the entry
    ''' box cleared, no pending operator, status READY and focus back in the entry box.
    ''' </summary>
    Private Sub Reset()
        num1 = 0
        num2 = 0
        Label20.Text = ""
        Label21.Text = ""
        Label22.Text = ""
        Label23.Text = ""
        b사칙 = False
        sStatus = "READY"
        TextBox_Value.Text = ""
        TextBox_Value.Select()

    End Sub

    ''' <summary>
    ''' Entries are capped at 15 characters, and pasted text is truncated to that length. A result
    ''' shown after Enter (Label23 "=") is not cut. A box holding only an operator character, or
    ''' the "=" that the unshifted plus key types, is emptied so it cannot become an operand.
    ''' </summary>
    Private Sub TextBox_Value_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox_Value.TextChanged
        Dim st As String = TextBox_Value.Text
        ' Assigning the cut text raises TextChanged again, and the 15-character text then passes
        ' both checks.
        If st.Length > 15 And Label23.Text <> "=" Then
            TextBox_Value.Text = st.Substring(0, 15)
            TextBox_Value.SelectionStart = 15
        End If
        If TextBox_Value.Text = "*" Or TextBox_Value.Text = "/" Or TextBox_Value.Text = "+" Or TextBox_Value.Text = "-" Or TextBox_Value.Text = "=" Then
            TextBox_Value.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shared KeyDown handler for the calculator box and the buy-table boxes, so the function keys
    ''' work from any of them. Each key is tested in its own If rather than an ElseIf chain.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, TextBox1.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, TextBox7.KeyDown, TextBox8.KeyDown, TextBox_Value.KeyDown, TextBox20.KeyDown, TextBox12.KeyDown, TextBox19.KeyDown, TextBox16.KeyDown, TextBox18.KeyDown, TextBox11.KeyDown, TextBox15.KeyDown, TextBox17.KeyDown, TextBox10.KeyDown, TextBox9.KeyDown, TextBox14.KeyDown, TextBox13.KeyDown, TextBox22.KeyDown, TextBox21.KeyDown, TextBox57.KeyDown, TextBox62.KeyDown, TextBox56.KeyDown, TextBox61.KeyDown, TextBox52.KeyDown, TextBox51.KeyDown, TextBox55.KeyDown, TextBox60.KeyDown, TextBox50.KeyDown, TextBox54.KeyDown, TextBox53.KeyDown, TextBox59.KeyDown, TextBox64.KeyDown, TextBox58.KeyDown, TextBox63.KeyDown

        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Next Then 'C or cancel
            Call Reset()
        End If

        ' F1, F2 and F3 jump straight to TextBox1, TextBox5 and TextBox7.
        If e.KeyCode = Keys.F1 Then
            TextBox1.Select()
        End If

        If e.KeyCode = Keys.F2 Then 'select textbox5
            TextBox5.Select()
        End If

        If e.KeyCode = Keys.F3 Then 'select textbox7
            TextBox7.Select()
        End If

        If e.KeyCode = Keys.F5 Then 'select textbox6
            TextBox6.Select()

            ' F5 stores the value of the control named by strControlName into dMem and shows it,
            ' formatted, in the form title; an empty or zero-valued control leaves dMem unchanged.
            ' The zero test runs Val before commas are removed, so "0,500" reads as 0 and is
            ' skipped.
            Dim ctlControl As Control = FindControl(Me, strControlName)

            If ctlControl IsNot Nothing Then
                If ctlControl.Text <> "" And Val(ctlControl.Text) <> 0 Then
                    dMem = Val(ctlControl.Text.Replace(",", ""))
                    Me.Text = Format(dMem, "#,##0.####")
                    TextBox6.Select()
                Else
                    TextBox6.Select()
                End If
            End If

        End If

        If e.KeyCode = Keys.F6 Then 'paste data

            Dim ctlControl As Control

            ' F6 pastes into whichever control has focus, unlike Button14, which pastes into the
            ' control named by strControlName.
            ctlControl = ActiveControl

            ' Pasting needs a control name starting with "Text" and a nonzero dMem; dMem is
            ' written as a plain number without group separators, e.g. 1234.5 rather than 1,234.5.
            If ctlControl IsNot Nothing And ctlControl.Name.Substring(0, 4) = "Text" And dMem <> 0 Then
                ctlControl.Text = dMem
                ctlControl.Select()
            Else
                TextBox6.Select()
            End If

        End If

        '-------------------------ㅁ.주식가격-------------------------------------

        If e.KeyCode = Keys.F7 Then
            ' CheckBox2 picks which price routine F7 runs; focus moves to TextBox6 either way.
            If CheckBox2.CheckState = CheckState.Checked Then
                Kosdak_Price()
            Else
                Kospi_Price()
            End If
            TextBox6.Select()
        End If

        '----------------------------------------------------------------------------

        If e.KeyCode = Keys.F8 Then
            Button6.Select()    ' button 포커스 설정. textbox 포커스 림
            ' A height under 200 marks the compact 176-high form, which F8 expands to 417 high
            ' with GroupBox4 shown. Setting MaximumSize and MinimumSize to the same value pins the
            ' window at that size.
            If Me.Size.Height < 200 Then
                Me.MaximumSize = New Size(405, 417)
                Me.MinimumSize = New Size(405, 417)
                GroupBox4.Visible = True
                TextBox9.Select()
            Else
                ' A Y below 150 means F4 last placed GroupBox5 at 130, so the form is switched to
                ' the 417-high layout with GroupBox5 moved down instead of being collapsed.
                If (GroupBox5.Location.Y < 150) Then
                    GroupBox5.Location = New Size(2, 374 - 3)
                    GroupBox4.Visible = True
                    Me.MaximumSize = New Size(405, 417)
                    Me.MinimumSize = New Size(405, 417)
                    TextBox9.Select()
                Else
                    Me.MaximumSize = New Size(405, 176)
                    Me.MinimumSize = New Size(405, 176)
                    ' The compact layout has a 389 by 138 client area, and the fixed dialog border
                    ' keeps the user from resizing it.
                    Me.SetClientSizeCore(389, 138)
                    Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
                    TextBox1.Select()
                End If
            End If
        End If

        ' F4 or Page Up mirrors F8 for a 303-high layout, with GroupBox4 hidden, GroupBox5 at Y
        ' 130 and focus in TextBox50.
        If e.KeyCode = Keys.F4 Or e.KeyCode = Keys.PageUp Then

            If Me.Size.Height < 200 Then
                Me.MaximumSize = New Size(405, 303)
                Me.MinimumSize = New Size(405, 303)
                GroupBox4.Visible = False
                GroupBox5.Location = New System.Drawing.Point(2, 130)
                TextBox50.Select()
            Else
                ' A Y above 150 means GroupBox5 sits in its F8 position, so this switches to the
                ' 303-high layout; the form is sized and repainted before GroupBox5 is moved up to
                ' Y 130.
                If (GroupBox5.Location.Y > 150) Then
                    GroupBox5.Location = New Size(2, 374 - 3)
                    GroupBox4.Visible = False
                    Me.MaximumSize = New Size(405, 303)
                    Me.MinimumSize = New Size(405, 303)
                    Me.SetClientSizeCore(389, 138)
                    Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
                    Me.Refresh()
                    GroupBox5.Location = New System.Drawing.Point(2, 130)
                    TextBox50.Select()

                Else
                    ' GroupBox5 is already at the F4 position here, so the form collapses to
                    ' compact.
                    Me.MaximumSize = New Size(405, 176)
                    Me.MinimumSize = New Size(405, 176)
                    Me.SetClientSizeCore(389, 138)
                    Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
                    TextBox1.Select()
                End If

            End If

        End If

    End Sub

    ''--------------------- Button13 click : 컨트롤에 저장된 숫자 불러오기 --------------------------------------
    Private Sub Button13_Click(sender As Object, e As System.EventArgs) Handles Button13.Click
        ' Same memory capture as the F5 key, without first moving focus to TextBox6.
        Dim ctlControl As Control = FindControl(Me, strControlName)
        If ctlControl IsNot Nothing Then
            If ctlControl.Text <> "" And Val(ctlControl.Text) <> 0 Then
                dMem = Val(ctlControl.Text.Replace(",", ""))
                Me.Text = Format(dMem, "#,##0.####")
                TextBox6.Select()
            Else
                TextBox6.Select()
            End If
        End If
    End Sub
    ''--------------------- Button14 click : 컨트롤에 숫자 삽입 -------------------------------------- 
    Private Sub Button14_Click(sender As Object, e As System.EventArgs) Handles Button14.Click
        ' Pastes dMem into the control named by strControlName, under the same "Text" prefix and
        ' nonzero rules as F6.
        Dim ctlControl As Control = FindControl(Me, strControlName)
        If ctlControl IsNot Nothing And strControlName.Substring(0, 4) = "Text" And dMem <> 0 Then
            ctlControl.Text = dMem
            ctlControl.Select()
        Else
            TextBox6.Select()
        End If
    End Sub

    ''' <summary>
    ''' Label24 shows the whole expression on one line, e.g. "1,234 + 100 =". Each of the four label
    ''' handlers rebuilds it, so a change in any part appears at once, and empty parts leave runs of
    ''' spaces.
    ''' </summary>
    Private Sub Label20_TextChanged(sender As Object, e As System.EventArgs) Handles Label20.TextChanged
        Label24.Text = Label20.Text + " " + Label21.Text + " " + Label22.Text + " " + Label23.Text
    End Sub

    Private Sub Label21_TextChanged(sender As Object, e As System.EventArgs) Handles Label21.TextChanged
        Label24.Text = Label20.Text + " " + Label21.Text + " " + Label22.Text + " " + Label23.Text
    End Sub

    Private Sub Label22_TextChanged(sender As Object, e As System.EventArgs) Handles Label22.TextChanged
        Label24.Text = Label20.Text + " " + Label21.Text + " " + Label22.Text + " " + Label23.Text
    End Sub

    Private Sub Label23_TextChanged(sender As Object, e As System.EventArgs) Handles Label23.TextChanged
        Label24.Text = Label20.Text + " " + Label21.Text + " " + Label22.Text + " " + Label23.Text
    End Sub

    ''' <summary>
    ''' Handles the first row's quantity; its price is in TextBox9. The row amount is price times
    ''' quantity and stays 0 while the price is blank or "0". TextBox38 adds the quantity of every
    ''' row whose price is neither. For example, price 1500 and quantity 3 give Label34 "4,500", and
    ''' with row two at 2000 by 2, TextBox38 shows 5.
    ''' </summary>
    Private Sub TextBox10_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox10.TextChanged
        Dim dAmount, dPrice, dQty As Double

        ' Any non-numeric text other than an empty box becomes 0, and this raises TextChanged
        ' again with "0". An emptied box stays empty, so the next digit typed is not put before
        ' a 0.
        If Not IsNumeric(TextBox10.Text) And Not TextBox10.Text = "" Then TextBox10.Text = 0
        ' Assigning text to a Double relies on the implicit conversion that Option Strict Off
        ' allows.
        If Not TextBox9.Text = "" Then dPrice = TextBox9.Text Else dPrice = 0
        If Not TextBox10.Text = "" And Not TextBox9.Text = "" And Not TextBox9.Text = "0" Then dQty = TextBox10.Text Else dQty = 0

        dAmount = dPrice * dQty
        ' "#,###" has no required digit, so an amount of 0 is written as an empty string, which
        ' the Label TextChanged handlers read as 0.
        Label34.Text = Format(dAmount, "#,###")

        Dim dOtherQty1, dOtherQty2, dTotalQty As Double
        If Not TextBox12.Text = "" And Not TextBox11.Text = "" And Not TextBox11.Text = "0" Then dOtherQty1 = TextBox12.Text Else dOtherQty1 = 0
        If Not TextBox14.Text = "" And Not TextBox13.Text = "" And Not TextBox13.Text = "0" Then dOtherQty2 = TextBox14.Text Else dOtherQty2 = 0

        ' TextBox38 is refreshed only when this row has a price; an edit in a row with a blank
        ' price leaves the last total in place.
        If Not TextBox9.Text = "" Then
            dTotalQty = dQty + dOtherQty1 + dOtherQty2
            TextBox38.Text = Format(dTotalQty, "#,###")
        End If


    End Sub

    ''' <summary>
    ''' Handles the second row's quantity, priced by TextBox11. It uses the same calculation as
    ''' TextBox10_TextChanged, writes Label35, and counts the other two rows' quantities under the
    ''' same price rule.
    ''' </summary>
    Private Sub TextBox12_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox12.TextChanged
        Dim dAmount, dPrice, dQty As Double

        If Not IsNumeric(TextBox12.Text) And Not TextBox12.Text = "" Then TextBox12.Text = 0
        If Not TextBox11.Text = "" Then dPrice = TextBox11.Text Else dPrice = 0
        If Not TextBox12.Text = "" And Not TextBox11.Text = "" And Not TextBox11.Text = "0" Then dQty = TextBox12.Text Else dQty = 0

        dAmount = dPrice * dQty
        Label35.Text = Format(dAmount, "#,###")

        Dim dOtherQty1, dOtherQty2, dTotalQty As Double
        If Not TextBox10.Text = "" And Not TextBox9.Text = "" And Not TextBox9.Text = "0" Then dOtherQty1 = TextBox10.Text Else dOtherQty1 = 0
        If Not TextBox14.Text = "" And Not TextBox13.Text = "" And Not TextBox13.Text = "0" Then dOtherQty2 = TextBox14.Text Else dOtherQty2 = 0

        If Not TextBox11.Text = "" Then
            dTotalQty = dOtherQty1 + dQty + dOtherQty2
            TextBox38.Text = Format(dTotalQty, "#,###")
        End If


    End Sub

    ''' <summary>
    ''' Handles the third row's quantity, priced by TextBox13. It uses the same calculation, writes
    ''' Label36, and refreshes TextBox38 only when TextBox13 is nonblank.
    ''' </summary>
    Private Sub TextBox14_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox14.TextChanged
        Dim dAmount, dPrice, dQty As Double

        If Not IsNumeric(TextBox14.Text) And Not TextBox14.Text = "" Then TextBox14.Text = 0
        If Not TextBox13.Text = "" Then dPrice = TextBox13.Text Else dPrice = 0
        If Not TextBox14.Text = "" And Not TextBox13.Text = "" And Not TextBox13.Text = "0" Then dQty = TextBox14.Text Else dQty = 0

        dAmount = dPrice * dQty
        Label36.Text = Format(dAmount, "#,###")

        Dim dOtherQty1, dOtherQty2, dTotalQty As Double
        If Not TextBox10.Text = "" And Not TextBox9.Text = "" And Not TextBox9.Text = "0" Then dOtherQty1 = TextBox10.Text Else dOtherQty1 = 0
        If Not TextBox12.Text = "" And Not TextBox11.Text = "" And Not TextBox11.Text = "0" Then dOtherQty2 = TextBox12.Text Else dOtherQty2 = 0

        If Not TextBox13.Text = "" Then
            dTotalQty = dOtherQty1 + dOtherQty2 + dQty
            TextBox38.Text = Format(dTotalQty, "#,###")
        End If


    End Sub

    ''' <summary>
    ''' Handles the first row's price. It computes the same row amount and total as the quantity
    ''' handler, but refreshes TextBox38 only when the quantity in TextBox10 is nonblank. A price of
    ''' "0" zeroes this row's amount and drops its quantity from the total.
    ''' </summary>
    Private Sub TextBox9_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox9.TextChanged
        Dim dAmount, dPrice, dQty As Double

        If Not IsNumeric(TextBox9.Text) And Not TextBox9.Text = "" Then TextBox9.Text = 0
        If Not TextBox9.Text = "" Then dPrice = TextBox9.Text Else dPrice = 0
        If Not TextBox10.Text = "" And Not TextBox9.Text = "" And Not TextBox9.Text = "0" Then dQty = TextBox10.Text Else dQty = 0

        dAmount = dPrice * dQty
        Label34.Text = Format(dAmount, "#,###")

        Dim dOtherQty1, dOtherQty2, dTotalQty As Double
        If Not TextBox12.Text = "" And Not TextBox11.Text = "" And Not TextBox11.Text = "0" Then dOtherQty1 = TextBox12.Text Else dOtherQty1 = 0
        If Not TextBox14.Text = "" And Not TextBox13.Text = "" And Not TextBox13.Text = "0" Then dOtherQty2 = TextBox14.Text Else dOtherQty2 = 0

        If Not TextBox10.Text = "" Then
            dTotalQty = dQty + dOtherQty1 + dOtherQty2
            TextBox38.Text = Format(dTotalQty, "#,###")
        End If

    End Sub

    ''' <summary>
    ''' Handles the second row's price. It works like TextBox9_TextChanged, writes Label35, and
    ''' requires TextBox12 to be nonblank before updating the total.
    ''' </summary>
    Private Sub TextBox11_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox11.TextChanged
        Dim dAmount, dPrice, dQty As Double

        If Not IsNumeric(TextBox11.Text) And Not TextBox11.Text = "" Then TextBox11.Text = 0
        If Not TextBox11.Text = "" Then dPrice = TextBox11.Text Else dPrice = 0
        If Not TextBox12.Text = "" And Not TextBox11.Text = "" And Not TextBox11.Text = "0" Then dQty = TextBox12.Text Else dQty = 0

        dAmount = dPrice * dQty
        Label35.Text = Format(dAmount, "#,###")

        Dim dOtherQty1, dOtherQty2, dTotalQty As Double
        If Not TextBox10.Text = "" And Not TextBox9.Text = "" And Not TextBox9.Text = "0" Then dOtherQty1 = TextBox10.Text Else dOtherQty1 = 0
        If Not TextBox14.Text = "" And Not TextBox13.Text = "" And Not TextBox13.Text = "0" Then dOtherQty2 = TextBox14.Text Else dOtherQty2 = 0

        If Not TextBox12.Text = "" Then
            dTotalQty = dOtherQty1 + dQty + dOtherQty2
            TextBox38.Text = Format(dTotalQty, "#,###")
        End If

    End Sub

    ''' <summary>
    ''' Handles the third row's price. It works like TextBox9_TextChanged, writes Label36, and
    ''' requires TextBox14 to be nonblank before updating the total.
    ''' </summary>
    Private Sub TextBox13_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox13.TextChanged
        Dim dAmount, dPrice, dQty As Double

        If Not IsNumeric(TextBox13.Text) And Not TextBox13.Text = "" Then TextBox13.Text = 0
        If Not TextBox13.Text = "" Then dPrice = TextBox13.Text Else dPrice = 0
        If Not TextBox14.Text = "" And Not TextBox13.Text = "" And Not TextBox13.Text = "0" Then dQty = TextBox14.Text Else dQty = 0

        dAmount = dPrice * dQty
        Label36.Text = Format(dAmount, "#,###")

        Dim dOtherQty1, dOtherQty2, dTotalQty As Double
        If Not TextBox10.Text = "" And Not TextBox9.Text = "" And Not TextBox9.Text = "0" Then dOtherQty1 = TextBox10.Text Else dOtherQty1 = 0
        If Not TextBox12.Text = "" And Not TextBox11.Text = "" And Not TextBox11.Text = "0" Then dOtherQty2 = TextBox12.Text Else dOtherQty2 = 0

        If Not TextBox14.Text = "" Then
            dTotalQty = dOtherQty1 + dOtherQty2 + dQty
            TextBox38.Text = Format(dTotalQty, "#,###")
        End If

    End Sub

    ''' <summary>
    ''' Writes the grand total of the three row amounts to Label39. The labels hold grouped text
    ''' such as "4,500", which the implicit conversion turns back into a number, and an empty label
    ''' counts as 0. For example, "4,500" and "4,000" with an empty third row give "8,500".
    ''' </summary>
    Private Sub Label34_TextChanged(sender As Object, e As System.EventArgs) Handles Label34.TextChanged
        Dim dTotalAmount, dAmount1, dAmount2, dAmount3 As Double

        If Label34.Text <> "" Then dAmount1 = Label34.Text Else dAmount1 = 0
        If Label36.Text <> "" Then dAmount3 = Label36.Text Else dAmount3 = 0
        If Label35.Text <> "" Then dAmount2 = Label35.Text Else dAmount2 = 0

        dTotalAmount = dAmount1 + dAmount2 + dAmount3
        Label39.Text = Format(dTotalAmount, "#,###")
    End Sub

    ''' <summary>
    ''' Runs the same sum as Label34_TextChanged, so a change in the second row's amount also
    ''' updates Label39.
    ''' </summary>
    Private Sub Label35_TextChanged(sender As Object, e As System.EventArgs) Handles Label35.TextChanged
        Dim dTotalAmount, dAmount1, dAmount2, dAmount3 As Double

        If Label34.Text <> "" Then dAmount1 = Label34.Text Else dAmount1 = 0
        If Label36.Text <> "" Then dAmount3 = Label36.Text Else dAmount3 = 0
        If Label35.Text <> "" Then dAmount2 = Label35.Text Else dAmount2 = 0

        dTotalAmount = dAmount1 + dAmount2 + dAmount3
        Label39.Text = Format(dTotalAmount, "#,###")
    End Sub

    ''' <summary>
    ''' Runs the same sum again for the third row's amount.
    ''' </summary>
    Private Sub Label36_TextChanged(sender As Object, e As System.EventArgs) Handles Label36.TextChanged
        Dim dTotalAmount, dAmount1, dAmount2, dAmount3 As Double

        If Label34.Text <> "" Then dAmount1 = Label34.Text Else dAmount1 = 0
        If Label36.Text <> "" Then dAmount3 = Label36.Text Else dAmount3 = 0
        If Label35.Text <> "" Then dAmount2 = Label35.Text Else dAmount2 = 0

        dTotalAmount = dAmount1 + dAmount2 + dAmount3
        Label39.Text = Format(dTotalAmount, "#,###")
    End Sub
End Class
