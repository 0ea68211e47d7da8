' Keeps the form's percentage fields, checkbox states, window position, unit label and rate
' settings in conf.ini beside the executable. Form1_Load reads the values and Form1_Closed writes
' the same keys back. Four TextChanged handlers apply the percentages in TextBox61 to TextBox64 to
' the base price in TextBox1 and show the results in Label101 to Label104. KeyPress handlers move
' focus on Enter around two rings of boxes, TextBox1 to TextBox4 and TextBox50 to TextBox64, and a
' shared handler swallows three character codes in the entry boxes. The implicit text-to-number
' conversions throughout rely on Option Strict Off.
Option Strict Off
Option Explicit On
Imports System.Text
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes Label101 whenever TextBox61 changes, including when Form1_Load assigns the saved
    ''' percentage, by applying that percentage to the base price in TextBox1.
    ''' </summary>
    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        Dim num기준가 As Double
        Dim num상0 As Double
        Dim num상1 As Double
        Dim str상1 As String

        ' Either input being empty clears the label and jumps to A1, so no stale result is left
        ' showing and no conversion of empty text is attempted.
        If TextBox1.Text = "" Then
            Label101.Text = ""
            GoTo A1
        End If

        If TextBox61.Text = "" Then
            Label101.Text = ""
            GoTo A1
        End If

        ' The string is converted to Double implicitly, which Option Strict Off allows, so
        ' TextBox1 must hold numeric text whenever it is not empty.
        num기준가 = TextBox1.Text

        If TextBox61.Text <> "" Then
            ' A non-numeric percentage leaves num상1 at its default of 0, so the label shows the
            ' base price unchanged.
            If IsNumeric(TextBox61.Text) = False Then
                str상1 = TextBox61.Text
            Else
                num상1 = TextBox61.Text
            End If
        Else
            num상1 = 0
        End If

        ' Adds the percentage of the base price to the base price. For example, base 10000 with -5
        ' gives 10000 + 10000 * (-0.05) = 9500 (blue), and with 3.5 it gives 10350 (crimson).
        num상0 = num기준가 + num기준가 * (num상1 / 100)

        ' A result below the base price is shown in blue and anything else in crimson. A
        ' percentage of 0 leaves num상0 equal to num기준가, so it shows crimson.
        If num상0 < num기준가 Then
            Label101.ForeColor = System.Drawing.Color.MediumBlue
        Else
            Label101.ForeColor = System.Drawing.Color.Crimson
        End If

        ' The "#,###" pattern adds group separators and shows no decimals, so 10350 shows as
        ' "10,350" and any fractional part is rounded away.
        Label101.Text = Format(num상0, "#,###")
A1:
    End Sub

    ''' <summary>
    ''' Same calculation as the TextBox61 handler, applied to TextBox62 and shown in Label102; for
    ''' example, base 20000 with 10 shows "22,000" in crimson.
    ''' </summary>
    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        Dim num기준가 As Double
        Dim num상0 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label102.Text = ""
            GoTo A1
        End If

        If TextBox62.Text = "" Then
            Label102.Text = ""
            GoTo A1
        End If

        num기준가 = TextBox1.Text

        If TextBox62.Text <> "" Then
            If IsNumeric(TextBox62.Text) = False Then
                str상1 = TextBox62.Text
            Else
                num상1 = TextBox62.Text
            End If
        Else
            num상1 = 0
        End If

        num상0 = num기준가 + num기준가 * (num상1 / 100)

        ' As in the TextBox61 handler, a negative percentage is the only way to get the blue
        ' colour.
        If num상0 < num기준가 Then
            Label102.ForeColor = System.Drawing.Color.MediumBlue
        Else
            Label102.ForeColor = System.Drawing.Color.Crimson
        End If

        Label102.Text = Format(num상0, "#,###")
A1:
    End Sub

    ''' <summary>
    ''' Same calculation as the TextBox61 handler, applied to TextBox63 and shown in Label103.
    ''' </summary>
    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        Dim num기준가 As Double
        Dim num상0 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label103.Text = ""
            GoTo A1
        End If

        If TextBox63.Text = "" Then
            Label103.Text = ""
            GoTo A1
        End If

        num기준가 = TextBox1.Text

        If TextBox63.Text <> "" Then
            If IsNumeric(TextBox63.Text) = False Then
                str상1 = TextBox63.Text
            Else
                num상1 = TextBox63.Text
            End If
        Else
            num상1 = 0
        End If

        num상0 = num기준가 + num기준가 * (num상1 / 100)

        If num상0 < num기준가 Then
            Label103.ForeColor = System.Drawing.Color.MediumBlue
        Else
            Label103.ForeColor = System.Drawing.Color.Crimson
        End If

        Label103.Text = Format(num상0, "#,###")
A1:
    End Sub

    ''' <summary>
    ''' Same calculation as the TextBox61 handler, applied to TextBox64 and shown in Label104.
    ''' </summary>
    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        Dim num기준가 As Double
        Dim num상0 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label104.Text = ""
            GoTo A1
        End If

        If TextBox64.Text = "" Then
            Label104.Text = ""
            GoTo A1
        End If

        num기준가 = TextBox1.Text

        If TextBox64.Text <> "" Then
            If IsNumeric(TextBox64.Text) = False Then
                str상1 = TextBox64.Text
            Else
                num상1 = TextBox64.Text
            End If
        Else
            num상1 = 0
        End If

        num상0 = num기준가 + num기준가 * (num상1 / 100)

        If num상0 < num기준가 Then
            Label104.ForeColor = System.Drawing.Color.MediumBlue
        Else
            Label104.ForeColor = System.Drawing.Color.Crimson
        End If

        Label104.Text = Format(num상0, "#,###")
A1:
    End Sub

    ''' <summary>
    ''' Enter in TextBox1 moves focus to TextBox2. TextBox1 to TextBox4 form a ring: 1 to 2 to 3 to
    ''' 4 and back to 1.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox2.Select()
            ' Selecting all text in the next box lets the next keystroke replace the old value
            ' instead of appending to it.
            TextBox2.SelectAll()
            ' Marking the key as handled keeps the Enter character from being processed by the box
            ' it was typed in.
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox3.Select()
            TextBox3.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox4.Select()
            TextBox4.SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the first ring by sending focus from TextBox4 back to TextBox1.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox1.Select()
            TextBox1.SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the second Enter ring, which runs TextBox50, 51 and so on in order through TextBox64.
    ''' </summary>
    Private Sub TextBox50_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox50.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox51.Select()
            TextBox51.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox51_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox51.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox52.Select()
            TextBox52.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox52.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox53.Select()
            TextBox53.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox53_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox53.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox54.Select()
            TextBox54.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox54_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox54.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox55.Select()
            TextBox55.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox55_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox55.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox56.Select()
            TextBox56.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox56_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox56.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox57.Select()
            TextBox57.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox57_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox57.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox58.Select()
            TextBox58.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox58_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox58.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox59.Select()
            TextBox59.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox59_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox59.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox60.Select()
            TextBox60.SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox60 hands focus to TextBox61, the first of the four boxes whose TextChanged handlers
    ''' drive Label101 to Label104.
    ''' </summary>
    Private Sub TextBox60_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox60.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox61.Select()
            TextBox61.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox61_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox61.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox62.Select()
            TextBox62.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox62_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox62.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox63.Select()
            TextBox63.SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox63_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox63.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox64.Select()
            TextBox64.SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the second ring by sending focus from TextBox64 back to TextBox50.
    ''' </summary>
    Private Sub TextBox64_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox64.KeyPress
        If VB.Asc(e.KeyChar) = Keys.Enter Then
            TextBox50.Select()
            TextBox50.SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shared filter for the entry boxes. TextBox1 to TextBox4 also have their own Enter handlers
    ''' above, so two KeyPress handlers run for each of those boxes.
    ''' </summary>
    Private Sub TextBox_Value_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress, TextBox3.KeyPress, TextBox4.KeyPress, TextBox1.KeyPress, TextBox5.KeyPress, TextBox6.KeyPress, TextBox7.KeyPress, TextBox8.KeyPress, TextBox_Value.KeyPress
        ' Any of these three character codes is marked handled, so it never appears in the box.
        ' Every other character, including Enter, passes through unchanged.
        If VB.Asc(e.KeyChar) = 27 Or VB.Asc(e.KeyChar) = 34 Or VB.Asc(e.KeyChar) = 33 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the saved state from conf.ini, then sets up tooltips, fixes the window size and
    ''' trims the entry boxes. Control assignments here raise the same change events as user edits.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One 500-character buffer per ini key. GetPrivateProfileString is given each buffer's
        ' capacity as its size limit, so longer stored values come back truncated.
        Dim buffer1 As New StringBuilder(500)
        Dim buffer2 As New StringBuilder(500)
        Dim buffer3 As New StringBuilder(500)
        Dim buffer4 As New StringBuilder(500)
        Dim buffer5 As New StringBuilder(500)
        Dim buffer6 As New StringBuilder(500)
        Dim buffer7 As New StringBuilder(500)
        Dim buffer8 As New StringBuilder(500)
        Dim buffer9 As New StringBuilder(500)
        Dim buffer10 As New StringBuilder(500)
        Dim buffer11 As New StringBuilder(500)
        Dim buffer12 As New StringBuilder(500)
        Dim buffer13 As New StringBuilder(500)
        Dim buffer14 As New StringBuilder(500)
        Dim buffer15 As New StringBuilder(500)
        Dim buffer16 As New StringBuilder(500)
        Dim buffer17 As New StringBuilder(500)
        Dim buffer18 As New StringBuilder(500)
        Dim buffer19 As New StringBuilder(500)
        Dim buffer20 As New StringBuilder(500)
        Dim buffer21 As New StringBuilder(500)
        Dim buffer22 As New StringBuilder(500)
        Dim buffer23 As New StringBuilder(500)
        Dim buffer24 As New StringBuilder(500)
        Dim buffer25 As New StringBuilder(500)
        Dim buffer26 As New StringBuilder(500)
        Dim iniFile As String
        ' The ini path is built from the executable's folder, so the settings travel with the
        ' program rather than with the user.
        iniFile = Application.StartupPath & "\conf.ini"

        ' Dir returns an empty string when the file is missing. Its length is then 0, which the If
        ' treats as False, so the defaults branch runs.
        If Len(VB.Dir(iniFile, vbNormal)) Then
            ' An empty default is passed for every key, so a key missing from the file yields an
            ' empty string and leaves the matching field blank.
            GetPrivateProfileString("PERCENT", "FIRST", "", buffer1, buffer1.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "SECOND", "", buffer2, buffer2.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "THIRD", "", buffer3, buffer3.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA50", "", buffer4, buffer4.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA51", "", buffer5, buffer5.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA52", "", buffer6, buffer6.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA53", "", buffer7, buffer7.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA54", "", buffer8, buffer8.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA55", "", buffer9, buffer9.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA56", "", buffer10, buffer10.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA57", "", buffer11, buffer11.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA58", "", buffer12, buffer12.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA59", "", buffer13, buffer13.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA60", "", buffer14, buffer14.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA61", "", buffer15, buffer15.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA62", "", buffer16, buffer16.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA63", "", buffer17, buffer17.Capacity, iniFile)
            GetPrivateProfileString("PERCENT", "EXTRA64", "", buffer18, buffer18.Capacity, iniFile)
            GetPrivateProfileString("TOPMOST", "CHECKED", "", buffer19, buffer19.Capacity, iniFile)
            GetPrivateProfileString("MARKET", "CHECKED", "", buffer20, buffer20.Capacity, iniFile)
            GetPrivateProfileString("WINLOCATION", "X", "", buffer21, buffer21.Capacity, iniFile)
            GetPrivateProfileString("WINLOCATION", "Y", "", buffer22, buffer22.Capacity, iniFile)
            GetPrivateProfileString("UOM", "UNIT", "", buffer23, buffer23.Capacity, iniFile)
            GetPrivateProfileString("UOM", "MONEY", "", buffer24, buffer24.Capacity, iniFile)
            GetPrivateProfileString("RATE", "COMMISSION", "", buffer25, buffer25.Capacity, iniFile)
            GetPrivateProfileString("RATE", "TAX", "", buffer26, buffer26.Capacity, iniFile)

            ' Assigning TextBox61 to TextBox64 below raises their TextChanged handlers. Those
            ' handlers clear or recompute Label101 to Label104 depending on whether TextBox1
            ' already has text.
            TextBox2.Text = buffer1.ToString     '첫번째 퍼센트 읽어오기
            TextBox3.Text = buffer2.ToString     '두번째 퍼센트 읽어오기
            TextBox4.Text = buffer3.ToString     '세번째 퍼센트 읽어오기
            TextBox50.Text = buffer4.ToString    '추가 퍼센트 50 읽어오기
            TextBox51.Text = buffer5.ToString    '추가 퍼센트 51 읽어오기
            TextBox52.Text = buffer6.ToString    '추가 퍼센트 52 읽어오기
            TextBox53.Text = buffer7.ToString    '추가 퍼센트 53 읽어오기
            TextBox54.Text = buffer8.ToString    '추가 퍼센트 54 읽어오기
            TextBox55.Text = buffer9.ToString    '추가 퍼센트 55 읽어오기
            TextBox56.Text = buffer10.ToString    '추가 퍼센트 56 읽어오기
            TextBox57.Text = buffer11.ToString    '추가 퍼센트 57 읽어오기
            TextBox58.Text = buffer12.ToString    '추가 퍼센트 58 읽어오기
            TextBox59.Text = buffer13.ToString    '추가 퍼센트 59 읽어오기
            TextBox60.Text = buffer14.ToString    '추가 퍼센트 60 읽어오기
            TextBox61.Text = buffer15.ToString    '추가 퍼센트 61 읽어오기
            TextBox62.Text = buffer16.ToString    '추가 퍼센트 62 읽어오기
            TextBox63.Text = buffer17.ToString    '추가 퍼센트 63 읽어오기
            TextBox64.Text = buffer18.ToString    '추가 퍼센트 64 읽어오기
            ' The stored text is converted implicitly to a CheckState number, so these keys need
            ' numeric values such as "1" for Checked. Changing CheckBox1 also raises its
            ' CheckedChanged handler, which applies TopMost.
            CheckBox1.CheckState = buffer19.ToString  '체크박스 체크 항상위1 상태 읽어오기
            CheckBox2.CheckState = buffer20.ToString  '체크박스 체크 주식시장 1 상태 읽어오기
            ' When the stored X or Y is negative, the window is placed at the screen origin.
            ' Otherwise both X and Y are converted from text and must be numeric.
            If Val(buffer21.ToString) < 0 Or Val(buffer22.ToString) < 0 Then
                Me.Location = New Size(0, 0)
            Else
                ' The two strings are converted to numbers to build the Size, which is then used
                ' as the window's location.
                Me.Location = New Size(buffer21.ToString, buffer22.ToString)  '창의 위치 읽어오기
            End If
            ' Label16 and TextBox8 are restored from the UOM section, and TextBox24 and TextBox25
            ' from the RATE section, matching the keys written in Form1_Closed.
            Label16.Text = buffer23.ToString   '호가단위에 사용할 단위 읽기
            TextBox8.Text = buffer24.ToString   '호가단위 계산에 사용할 한도금액 읽기
            TextBox24.Text = buffer25.ToString   '손익계산시의 수수료율 설정 읽기
            TextBox25.Text = buffer26.ToString   '손익계산시의 세금 요율 설정 읽기
        Else
            ' Without the file, only Label16 gets a value here. Every other field keeps the value
            ' set in the designer until Form1_Closed creates the file.
            Label16.Text = "백만원"
        End If

        ' Two ToolTip instances are used so the rate boxes can have their own, shorter delays,
        ' which are set below.
        Dim toolTip1 As New System.Windows.Forms.ToolTip()
        Dim toolTip2 As New System.Windows.Forms.ToolTip()
        toolTip1.SetToolTip(Button1, "왼쪽 상단의 값을 오른쪽으로 복사")
        toolTip1.SetToolTip(Button2, "우측 상단의 값를 왼쪽으로 복사")
        toolTip1.SetToolTip(Button9, "왼쪽 값을 오른쪽으로 복사")
        toolTip1.SetToolTip(Button10, "왼쪽 값을 오른쪽으로 복사")
        toolTip1.SetToolTip(Button11, "왼쪽 값을 오른쪽으로 복사")
        toolTip1.SetToolTip(Button18, "호가단위로 증가")
        toolTip1.SetToolTip(Button19, "호가단위로 감소")
        toolTip1.SetToolTip(Button13, "커서위치의 값을 위 창제목에 저장하기 F5")
        toolTip1.SetToolTip(Button14, "창제목에 저장된 값을 커서위치로 꺼내오기 F6")
        toolTip1.SetToolTip(Button7, "노란항목의 값을 호가단위의 값으로 변환 F7")
        toolTip1.SetToolTip(Label19, "코스닥/코스피 호가 단위")
        toolTip1.SetToolTip(Button12, "사칙계산기 Clear (Esc 또는 PgDn)")

        toolTip1.SetToolTip(TextBox1, "단가와 %를 입력하면 %에 대한 손익금 계산 F1")
        toolTip1.SetToolTip(TextBox5, "매수가, 매도가를 입력하면 수익률을(%) 계산 F2")
        toolTip1.SetToolTip(TextBox6, "매수가, 매도가를 입력하면 수익률을(%) 계산 F2")
        toolTip1.SetToolTip(TextBox7, "매수 가능한 주식 수량 산출 F3")
        toolTip1.SetToolTip(TextBox8, "매수 가능한 주식 수량 산출 F3")
        toolTip1.SetToolTip(Label24, "사칙계산기, Enter를 쳐서 나온 계산값에 연속계산 가능")
        toolTip1.SetToolTip(TextBox_Value, "사칙계산기, Enter를 쳐서 나온 계산값에 연속계산 가능")
        toolTip1.SetToolTip(CheckBox1, "창 위에 항상 고정")
        toolTip1.SetToolTip(CheckBox2, "호가변환할 때 사용, 체크는 코스닥, 체크해제는 코스피의 호가단위 (십만원 이상부터 단위다름)")
        toolTip1.SetToolTip(Button6, "매수, 매도 평단가 계산 F8")
        toolTip1.SetToolTip(Button17, "%에 대한 손익금 일괄계산(확장), F4 또는 PgUp")
        toolTip1.SetToolTip(Button15, "매수 단가,수량 Clear")
        toolTip1.SetToolTip(Button16, "매도 단가,수량 Clear")

        toolTip2.SetToolTip(TextBox24, "수수료율 설정")
        toolTip2.SetToolTip(TextBox25, "세금요율 설정")

        ' Delays are in milliseconds. The main tooltips appear after 0.2 s and stay for 4 s, while
        ' the rate-box tooltips appear after 0.03 s and stay for 3 s.
        toolTip1.InitialDelay = 200
        toolTip1.AutoPopDelay = 4000
        toolTip1.ReshowDelay = 500

        toolTip2.InitialDelay = 30
        toolTip2.AutoPopDelay = 3000
        toolTip2.ReshowDelay = 500

        ' Setting the maximum and minimum to the same size locks the window at 405 by 176, so it
        ' cannot be resized.
        Me.MaximumSize = New Size(405, 176)
        Me.MinimumSize = New Size(405, 176)
        GroupBox4.Visible = False

        ' Focus starts in the base-price box, so the user can type a value straight after launch.
        TextBox1.Select()
        ' Trimming strips spaces that came from the ini values or designer text. Changing
        ' TextBox61 to TextBox64 this way can raise their TextChanged handlers again.
        TextBox5.Text = Trim(TextBox5.Text)
        TextBox6.Text = Trim(TextBox6.Text)
        TextBox7.Text = Trim(TextBox7.Text)
        TextBox8.Text = Trim(TextBox8.Text)

        TextBox50.Text = Trim(TextBox50.Text)
        TextBox51.Text = Trim(TextBox51.Text)
        TextBox52.Text = Trim(TextBox52.Text)
        TextBox53.Text = Trim(TextBox53.Text)
        TextBox54.Text = Trim(TextBox54.Text)
        TextBox55.Text = Trim(TextBox55.Text)
        TextBox56.Text = Trim(TextBox56.Text)
        TextBox57.Text = Trim(TextBox57.Text)
        TextBox58.Text = Trim(TextBox58.Text)
        TextBox59.Text = Trim(TextBox59.Text)
        TextBox60.Text = Trim(TextBox60.Text)
        TextBox61.Text = Trim(TextBox61.Text)
        TextBox62.Text = Trim(TextBox62.Text)
        TextBox63.Text = Trim(TextBox63.Text)
        TextBox64.Text = Trim(TextBox64.Text)

    End Sub

    ''' <summary>
    ''' Writes every field that Form1_Load reads back to conf.ini, under the same sections and keys.
    ''' WritePrivateProfileString creates the file if it does not exist, so the next load takes the
    ''' restore branch.
    ''' </summary>
    Private Sub Form1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        Dim iniFile As String = Application.StartupPath & "\conf.ini"
        ' Text is stored exactly as it appears in the box, so an empty box saves an empty value,
        ' and that value loads back as empty.
        WritePrivateProfileString("PERCENT", "FIRST", TextBox2.Text, iniFile)
        WritePrivateProfileString("PERCENT", "SECOND", TextBox3.Text, iniFile)
        WritePrivateProfileString("PERCENT", "THIRD", TextBox4.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA50", TextBox50.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA51", TextBox51.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA52", TextBox52.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA53", TextBox53.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA54", TextBox54.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA55", TextBox55.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA56", TextBox56.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA57", TextBox57.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA58", TextBox58.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA59", TextBox59.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA60", TextBox60.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA61", TextBox61.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA62", TextBox62.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA63", TextBox63.Text, iniFile)
        WritePrivateProfileString("PERCENT", "EXTRA64", TextBox64.Text, iniFile)
        ' CStr on a CheckState yields its number, such as "1" for Checked or "0" for Unchecked.
        ' That is the numeric form Form1_Load converts back.
        WritePrivateProfileString("TOPMOST", "CHECKED", CStr(CheckBox1.CheckState), iniFile)
        WritePrivateProfileString("MARKET", "CHECKED", CStr(CheckBox2.CheckState), iniFile)
        ' A window moved past the left or top screen edge saves a negative coordinate. On the next
        ' load that resets the window to (0, 0).
        WritePrivateProfileString("WINLOCATION", "X", CStr(Me.Location.X), iniFile)
        WritePrivateProfileString("WINLOCATION", "Y", CStr(Me.Location.Y), iniFile)
        ' The unit label's current caption is saved, so the default set when no file exists
        ' becomes the stored value after the first close.
        WritePrivateProfileString("UOM", "UNIT", Label16.Text, iniFile)
        WritePrivateProfileString("UOM", "MONEY", TextBox8.Text, iniFile)
        WritePrivateProfileString("RATE", "COMMISSION", TextBox24.Text, iniFile)
        WritePrivateProfileString("RATE", "TAX", TextBox25.Text, iniFile)

    End Sub

    ''' <summary>
    ''' Runs both on user clicks and when Form1_Load restores CheckBox1 from the file.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        '체크박스1이 체크되면 ON_TOP 시키고 아니면 빼줌
        If CheckBox1.CheckState = CheckState.Checked Then TopMost = True Else TopMost = False
        ' Focus goes back to the base-price box, so clicking the checkbox does not leave keyboard
        ' input on it.
        TextBox1.Select()
    End Sub

    ''' <summary>
    ''' Copies the base price from TextBox1 into TextBox5 only when it is numeric, then moves focus
    ''' to TextBox6 for the next price. Empty or non-numeric text leaves both boxes untouched.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '왼쪽상단의 레이블 15를 누르면 실행, 단가입력창 1의 내용을 매수 매도가에 복사
        If TextBox1.Text = "" Then GoTo A1
        If IsNumeric(TextBox1.Text) = False Then GoTo A1
        TextBox5.Text = TextBox1.Text
        TextBox6.Select()
A1:
    End Sub

    ''' <summary>
    ''' The reverse copy: a numeric value in TextBox5 is written into TextBox1, which lets the
    ''' percentage handlers recompute, and focus moves to TextBox2. Empty or non-numeric text
    ''' changes nothing.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '우측상단의 레이블 16 클릭시, 매수가를 단가계산창으로 복사
        If TextBox5.Text = "" Then GoTo A1
        If IsNumeric(TextBox5.Text) = False Then GoTo A1
        TextBox1.Text = TextBox5.Text
        TextBox2.Select()
A1:
    End Sub

End Class
