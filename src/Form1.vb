' Calculates prices offset by a percentage from a base price typed into TextBox1, showing each
' result in its own label: MediumBlue when it falls below the base, Crimson otherwise. A change to
' TextBox1 runs one pass that turns blank or non-numeric input into "0" and refreshes every row. A
' change to a single percent box recomputes only its own label from the current base. The two
' paths share only the controls' text, and each write of "0" into a box re-enters that box's
' TextChanged handler before the pass goes on. The window also keeps its own size between
' MinimumSize and MaximumSize, applying the limits again whenever either property is set.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim sStatus As String = "READY"

    Dim b사칙 As Boolean = False

    Dim num1 As Double = 0
    Dim num2 As Double = 0
    Dim dMem As Double = 0

    Dim b호가변경 As Boolean = False

    Dim bLostFocus As Boolean = False
    Dim strControlName As String = "TextBox1"
    Dim 시장구분 As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each layout is chosen by setting MaximumSize and MinimumSize, and .NET's Windows Forms keeps
    ''' the window's bounds inside them. Mono's Form only hands them to the window manager, so the
    ''' two properties and SetBoundsCore below keep the bounds inside them here.
    ''' </summary>
    Public Overrides Property MaximumSize As Size
        Get
            Return MyBase.MaximumSize
        End Get
        Set(value As Size)
            ' The base value is stored first so that SetBoundsCore, which reads the limit back
            ' through the getter, clamps against the new size and not the old one.
            MyBase.MaximumSize = value
            ' Passes the current bounds back in unchanged, so a window already larger than the new
            ' limit shrinks at once rather than on its next resize.
            SetBoundsCore(Left, Top, Width, Height, BoundsSpecified.Size)
        End Set
    End Property

    Public Overrides Property MinimumSize As Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(value As Size)
            ' Stored before the call below for the same reason as in MaximumSize: the clamp reads
            ' the limit through the property.
            MyBase.MinimumSize = value
            ' Current bounds are passed again, so a window smaller than the new minimum grows
            ' straight away.
            SetBoundsCore(Left, Top, Width, Height, BoundsSpecified.Size)
        End Set
    End Property

    ''' <summary>
    ''' Clamps every bounds change, whether it comes from the user, from layout code or from the two
    ''' setters above. For example, with MaximumSize 400x300 and MinimumSize 200x100, a request for
    ''' 500x50 becomes 400x100, while x, y and specified pass through untouched.
    ''' </summary>
    Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
        ' A maximum component of 0 means no limit in that direction, so the request is only capped
        ' when the component is positive.
        If MaximumSize.Width > 0 Then width = Math.Min(width, MaximumSize.Width)
        If MaximumSize.Height > 0 Then height = Math.Min(height, MaximumSize.Height)
        ' The minimum is applied after the maximum, so if a minimum is ever larger than the
        ' maximum the minimum wins; a minimum width of 500 with a maximum of 400 gives 500.
        MyBase.SetBoundsCore(x, y, Math.Max(width, MinimumSize.Width), Math.Max(height, MinimumSize.Height), specified)
    End Sub

    ''' <summary>
    ''' Refreshes every row when the base price changes, applying each percent field to the base in
    ''' turn. The per-field handlers further down do the same sum for one row each, so a change to
    ''' the formula or colours has to be made in both places to keep them in step.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim 기준가 As Double
        Dim num상0 As Double
        Dim num상1 As Double
        Dim num상2 As Double
        Dim num상3 As Double
        Dim num상4 As Double
        Dim num상5 As Double
        Dim num상6 As Double
        Dim num상7 As Double
        Dim num상8 As Double
        Dim num상9 As Double
        Dim num상10 As Double
        Dim num상11 As Double
        Dim num상12 As Double
        Dim num상13 As Double
        Dim num상14 As Double
        Dim num상15 As Double
        Dim num상16 As Double


        ' Writing "0" raises TextChanged again, so this call returns and the nested call does the
        ' real work with a base of 0. Because "0" is numeric and not empty, the nested call passes
        ' this test and does not loop.
        If TextBox1.Text = "" Or Not IsNumeric(TextBox1.Text) Then
            TextBox1.Text = 0
            Return
        End If

        ' IsNumeric("") is False, so an empty TextBox2 is also set to "0" here. That fires
        ' TextBox2_TextChanged, which recomputes Label3, and this call then goes on to refresh
        ' every row from the new base.
        If Not IsNumeric(TextBox2.Text) Then
            TextBox2.Text = 0
        End If

        ' As with TextBox2, the write of "0" runs TextBox3's own handler for Label4 first; this
        ' pass then overwrites Label4 from the same values.
        If Not IsNumeric(TextBox3.Text) Then
            TextBox3.Text = 0
        End If

        ' Same coercion for TextBox4 and Label6.
        If Not IsNumeric(TextBox4.Text) Then
            TextBox4.Text = 0
        End If

        ' The string is converted to Double for the comparison, so "10000000000" and above count
        ' as too large. The reset re-enters this handler with "0", as the empty case does.
        If TextBox1.Text >= 10000000000 Then
            TextBox1.Text = 0
            Return
        End If

        기준가 = TextBox1.Text
        ' After the coercion above, TextBox2 holds a number, so the test is always true here.
        ' num상1 is then reused for the second row's result, so its value as a percent only lasts
        ' until the next line.
        If Not TextBox2.Text = "" Then num상1 = TextBox2.Text '상
        ' Adds the percent of the base to the base. For example, base 10000 with 5 gives 10000 +
        ' 10000 * 0.05 = 10500, and -3 gives 9700.
        num상0 = 기준가 + ((기준가) * (num상1 / 100))
        ' Only a strictly lower result is blue, so a 0 percent row, which equals the base, shows
        ' in Crimson.
        If num상0 < 기준가 Then
            Label3.ForeColor = Color.MediumBlue
            Label8.ForeColor = Color.MediumBlue
        Else
            Label3.ForeColor = Color.Crimson
            Label8.ForeColor = Color.Crimson
        End If
        ' "#,###" groups thousands and rounds to a whole number, so 10500 shows as "10,500" and
        ' 12345.6 as "12,346". A result of 0, as with a base of 0, formats as an empty string.
        Label3.Text = Format(num상0, "#,###")

        Dim dTmp As Double = 0
        ' dTmp is assigned in both branches for every row, so no percent carries over from the
        ' field before. An empty or non-numeric field counts as 0% and shows the base price.
        If Not TextBox3.Text = "" Then dTmp = TextBox3.Text Else dTmp = 0
        num상1 = 기준가 + ((기준가) * (dTmp / 100))
        If num상1 < 기준가 Then
            Label4.ForeColor = Color.MediumBlue
            Label9.ForeColor = Color.MediumBlue
        Else
            Label4.ForeColor = Color.Crimson
            Label9.ForeColor = Color.Crimson
        End If
        Label4.Text = Format(num상1, "#,###")

        ' The third row has no companion label, so only Label6 changes colour.
        If Not TextBox4.Text = "" Then dTmp = TextBox4.Text Else dTmp = 0
        num상2 = 기준가 + ((기준가) * (dTmp / 100))

        If num상2 < 기준가 Then
            Label6.ForeColor = Color.MediumBlue
        Else
            Label6.ForeColor = Color.Crimson
        End If
        Label6.Text = Format(num상2, "#,###")


        ' These fields are not coerced above, so IsNumeric guards the conversion, and anything
        ' non-numeric, such as "abc" or a blank, is treated as 0 percent and shows the base price.
        If IsNumeric(TextBox50.Text) Then dTmp = TextBox50.Text Else dTmp = 0
        num상3 = 기준가 + ((기준가) * (dTmp / 100))
        If num상3 < 기준가 Then
            Label90.ForeColor = Color.MediumBlue
        Else
            Label90.ForeColor = Color.Crimson
        End If
        Label90.Text = Format(num상3, "#,###")

        If IsNumeric(TextBox51.Text) Then dTmp = TextBox51.Text Else dTmp = 0
        num상4 = 기준가 + ((기준가) * (dTmp / 100))
        If num상4 < 기준가 Then
            Label91.ForeColor = Color.MediumBlue
        Else
            Label91.ForeColor = Color.Crimson
        End If
        Label91.Text = Format(num상4, "#,###")


        If IsNumeric(TextBox52.Text) Then dTmp = TextBox52.Text Else dTmp = 0
        num상5 = 기준가 + ((기준가) * (dTmp / 100))
        If num상5 < 기준가 Then
            Label92.ForeColor = Color.MediumBlue
        Else
            Label92.ForeColor = Color.Crimson
        End If
        Label92.Text = Format(num상5, "#,###")

        If IsNumeric(TextBox53.Text) Then dTmp = TextBox53.Text Else dTmp = 0
        num상6 = 기준가 + ((기준가) * (dTmp / 100))
        If num상6 < 기준가 Then
            Label93.ForeColor = Color.MediumBlue
        Else
            Label93.ForeColor = Color.Crimson
        End If
        Label93.Text = Format(num상6, "#,###")


        If IsNumeric(TextBox54.Text) Then dTmp = TextBox54.Text Else dTmp = 0
        num상7 = 기준가 + ((기준가) * (dTmp / 100))
        If num상7 < 기준가 Then
            Label94.ForeColor = Color.MediumBlue
        Else
            Label94.ForeColor = Color.Crimson
        End If
        Label94.Text = Format(num상7, "#,###")

        If IsNumeric(TextBox55.Text) Then dTmp = TextBox55.Text Else dTmp = 0
        num상8 = 기준가 + ((기준가) * (dTmp / 100))
        If num상8 < 기준가 Then
            Label95.ForeColor = Color.MediumBlue
        Else
            Label95.ForeColor = Color.Crimson
        End If
        Label95.Text = Format(num상8, "#,###")

        If IsNumeric(TextBox56.Text) Then dTmp = TextBox56.Text Else dTmp = 0
        num상9 = 기준가 + ((기준가) * (dTmp / 100))
        If num상9 < 기준가 Then
            Label96.ForeColor = Color.MediumBlue
        Else
            Label96.ForeColor = Color.Crimson
        End If
        Label96.Text = Format(num상9, "#,###")

        If IsNumeric(TextBox57.Text) Then dTmp = TextBox57.Text Else dTmp = 0
        num상10 = 기준가 + ((기준가) * (dTmp / 100))
        If num상10 < 기준가 Then
            Label97.ForeColor = Color.MediumBlue
        Else
            Label97.ForeColor = Color.Crimson
        End If
        Label97.Text = Format(num상10, "#,###")

        If IsNumeric(TextBox58.Text) Then dTmp = TextBox58.Text Else dTmp = 0
        num상11 = 기준가 + ((기준가) * (dTmp / 100))
        If num상11 < 기준가 Then
            Label98.ForeColor = Color.MediumBlue
        Else
            Label98.ForeColor = Color.Crimson
        End If
        Label98.Text = Format(num상11, "#,###")

        If IsNumeric(TextBox59.Text) Then dTmp = TextBox59.Text Else dTmp = 0
        num상12 = 기준가 + ((기준가) * (dTmp / 100))
        If num상12 < 기준가 Then
            Label99.ForeColor = Color.MediumBlue
        Else
            Label99.ForeColor = Color.Crimson
        End If
        Label99.Text = Format(num상12, "#,###")

        If IsNumeric(TextBox60.Text) Then dTmp = TextBox60.Text Else dTmp = 0
        num상13 = 기준가 + ((기준가) * (dTmp / 100))
        If num상13 < 기준가 Then
            Label100.ForeColor = Color.MediumBlue
        Else
            Label100.ForeColor = Color.Crimson
        End If
        Label100.Text = Format(num상13, "#,###")

        If IsNumeric(TextBox61.Text) Then dTmp = TextBox61.Text Else dTmp = 0
        num상14 = 기준가 + ((기준가) * (dTmp / 100))
        If num상14 < 기준가 Then
            Label101.ForeColor = Color.MediumBlue
        Else
            Label101.ForeColor = Color.Crimson
        End If
        Label101.Text = Format(num상14, "#,###")

        If IsNumeric(TextBox62.Text) Then dTmp = TextBox62.Text Else dTmp = 0
        num상15 = 기준가 + ((기준가) * (dTmp / 100))
        If num상15 < 기준가 Then
            Label102.ForeColor = Color.MediumBlue
        Else
            Label102.ForeColor = Color.Crimson
        End If
        Label102.Text = Format(num상15, "#,###")

        If IsNumeric(TextBox63.Text) Then dTmp = TextBox63.Text Else dTmp = 0
        num상16 = 기준가 + ((기준가) * (dTmp / 100))
        If num상16 < 기준가 Then
            Label103.ForeColor = Color.MediumBlue
        Else
            Label103.ForeColor = Color.Crimson
        End If
        Label103.Text = Format(num상16, "#,###")

        ' num상16 is assigned again here after Label103 has already been written, so the value it
        ' held before has been used and the last row can overwrite it.
        If IsNumeric(TextBox64.Text) Then dTmp = TextBox64.Text Else dTmp = 0
        num상16 = 기준가 + ((기준가) * (dTmp / 100))
        If num상16 < 기준가 Then
            Label104.ForeColor = Color.MediumBlue
        Else
            Label104.ForeColor = Color.Crimson
        End If
        Label104.Text = Format(num상16, "#,###")

    End Sub

    ''' <summary>
    ''' Recomputes only Label3 when the first percent field changes, reading the base straight from
    ''' TextBox1. Clearing TextBox2 blanks Label3 until the base next changes; the TextBox1 handler
    ''' then writes "0" here and the label shows the base price.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        ' With no base there is nothing to offset, so the label is emptied rather than showing a
        ' stale price.
        If TextBox1.Text = "" Then
            Label3.Text = ""
            Return
        End If

        ' An empty percent clears the label here, while the TextBox1 pass treats the same box as 0
        ' and shows the base; which of the two ran last decides what Label3 holds.
        If TextBox2.Text = "" Then
            Label3.Text = ""
            Return
        End If

        ' The base text is converted to Double by the assignment, so the number comes from the
        ' text as it stands now, not from any earlier pass.
        num기준가 = TextBox1.Text
        If Not TextBox2.Text = "" Then
            ' Text such as "abc" leaves num상1 at its default of 0, so the label shows the base
            ' price unchanged; the string copy takes no part in the sum.
            If Not IsNumeric(TextBox2.Text) Then
                str상1 = TextBox2.Text
            Else
                num상1 = TextBox2.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        ' Label8 follows Label3's colour, matching the pair coloured together in the TextBox1
        ' pass.
        If num상0 < num기준가 Then
            Label3.ForeColor = Color.MediumBlue
            Label8.ForeColor = Color.MediumBlue
        Else
            Label3.ForeColor = Color.Crimson
            Label8.ForeColor = Color.Crimson
        End If
        Label3.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' Same single-row recompute as TextBox2's handler, for TextBox3 into Label4, with Label9
    ''' taking the same colour. A base of 10000 and 10 gives 11000 in Crimson.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label4.Text = ""
            Return
        End If

        If TextBox3.Text = "" Then
            Label4.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox3.Text = "" Then
            ' Non-numeric text again falls through with num상1 at 0, giving the base price in
            ' Crimson.
            If Not IsNumeric(TextBox3.Text) Then
                str상1 = TextBox3.Text
            Else
                num상1 = TextBox3.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label4.ForeColor = Color.MediumBlue
            Label9.ForeColor = Color.MediumBlue
        Else
            Label4.ForeColor = Color.Crimson
            Label9.ForeColor = Color.Crimson
        End If
        Label4.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' Single-row recompute for TextBox4 into Label6; unlike the two rows above, no second label is
    ''' recoloured.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label6.Text = ""
            Return
        End If

        If TextBox4.Text = "" Then
            Label6.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox4.Text = "" Then
            If Not IsNumeric(TextBox4.Text) Then
                str상1 = TextBox4.Text
            Else
                num상1 = TextBox4.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        ' A base of 0 gives 0 whatever the percent, and "#,###" then leaves Label6 empty even
        ' though the base box is not blank.
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label6.ForeColor = Color.MediumBlue
        Else
            Label6.ForeColor = Color.Crimson
        End If
        Label6.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' Recomputes Label90 from TextBox50 alone. The same pattern repeats for TextBox51 through
    ''' TextBox60, each paired with the label whose number is 40 higher, Label91 through Label100.
    ''' </summary>
    Private Sub TextBox50_TextChanged(sender As Object, e As EventArgs) Handles TextBox50.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label90.Text = ""
            Return
        End If

        If TextBox50.Text = "" Then
            Label90.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox50.Text = "" Then
            If Not IsNumeric(TextBox50.Text) Then
                str상1 = TextBox50.Text
            Else
                num상1 = TextBox50.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        ' For example, base 20000 with -2.5 gives 20000 - 500 = 19500, shown as "19,500" in
        ' MediumBlue.
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label90.ForeColor = Color.MediumBlue
        Else
            Label90.ForeColor = Color.Crimson
        End If
        Label90.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox51 drives Label91 in the same way; a blank base or blank field empties the label and
    ''' returns early.
    ''' </summary>
    Private Sub TextBox51_TextChanged(sender As Object, e As EventArgs) Handles TextBox51.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label91.Text = ""
            Return
        End If

        If TextBox51.Text = "" Then
            Label91.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox51.Text = "" Then
            If Not IsNumeric(TextBox51.Text) Then
                str상1 = TextBox51.Text
            Else
                num상1 = TextBox51.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        ' A percent of -100 gives exactly 0, which is not below a base of 0 but is below any
        ' positive base, so it shows blue and empty.
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label91.ForeColor = Color.MediumBlue
        Else
            Label91.ForeColor = Color.Crimson
        End If
        Label91.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox52 drives Label92; the TextBox1 pass writes the same value, so the two stay equal
    ''' until one of the inputs changes.
    ''' </summary>
    Private Sub TextBox52_TextChanged(sender As Object, e As EventArgs) Handles TextBox52.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label92.Text = ""
            Return
        End If

        If TextBox52.Text = "" Then
            Label92.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox52.Text = "" Then
            If Not IsNumeric(TextBox52.Text) Then
                str상1 = TextBox52.Text
            Else
                num상1 = TextBox52.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label92.ForeColor = Color.MediumBlue
        Else
            Label92.ForeColor = Color.Crimson
        End If
        Label92.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox53 drives Label93 with the same blank and non-numeric handling as the other rows.
    ''' </summary>
    Private Sub TextBox53_TextChanged(sender As Object, e As EventArgs) Handles TextBox53.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label93.Text = ""
            Return
        End If

        If TextBox53.Text = "" Then
            Label93.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox53.Text = "" Then
            If Not IsNumeric(TextBox53.Text) Then
                str상1 = TextBox53.Text
            Else
                num상1 = TextBox53.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label93.ForeColor = Color.MediumBlue
        Else
            Label93.ForeColor = Color.Crimson
        End If
        Label93.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox54 drives Label94; large percents are not limited, so 150 on a base of 1000 gives
    ''' 2500.
    ''' </summary>
    Private Sub TextBox54_TextChanged(sender As Object, e As EventArgs) Handles TextBox54.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label94.Text = ""
            Return
        End If

        If TextBox54.Text = "" Then
            Label94.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox54.Text = "" Then
            If Not IsNumeric(TextBox54.Text) Then
                str상1 = TextBox54.Text
            Else
                num상1 = TextBox54.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label94.ForeColor = Color.MediumBlue
        Else
            Label94.ForeColor = Color.Crimson
        End If
        Label94.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox55 drives Label95 from the current base text.
    ''' </summary>
    Private Sub TextBox55_TextChanged(sender As Object, e As EventArgs) Handles TextBox55.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label95.Text = ""
            Return
        End If

        If TextBox55.Text = "" Then
            Label95.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox55.Text = "" Then
            If Not IsNumeric(TextBox55.Text) Then
                str상1 = TextBox55.Text
            Else
                num상1 = TextBox55.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label95.ForeColor = Color.MediumBlue
        Else
            Label95.ForeColor = Color.Crimson
        End If
        Label95.Text = Format(num상0, "#,###")
    End Sub
    ''' <summary>
    ''' TextBox56 drives Label96; a percent of "1e2" passes IsNumeric and counts as 100, doubling
    ''' the base.
    ''' </summary>
    Private Sub TextBox56_TextChanged(sender As Object, e As EventArgs) Handles TextBox56.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label96.Text = ""
            Return
        End If

        If TextBox56.Text = "" Then
            Label96.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox56.Text = "" Then
            If Not IsNumeric(TextBox56.Text) Then
                str상1 = TextBox56.Text
            Else
                num상1 = TextBox56.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label96.ForeColor = Color.MediumBlue
        Else
            Label96.ForeColor = Color.Crimson
        End If
        Label96.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox57 drives Label97; fractional results are rounded only for display, so 0.5 percent of
    ''' 999 shows 1,004 from 1003.995.
    ''' </summary>
    Private Sub TextBox57_TextChanged(sender As Object, e As EventArgs) Handles TextBox57.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label97.Text = ""
            Return
        End If

        If TextBox57.Text = "" Then
            Label97.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox57.Text = "" Then
            If Not IsNumeric(TextBox57.Text) Then
                str상1 = TextBox57.Text
            Else
                num상1 = TextBox57.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label97.ForeColor = Color.MediumBlue
        Else
            Label97.ForeColor = Color.Crimson
        End If
        Label97.Text = Format(num상0, "#,###")
    End Sub
    ''' <summary>
    ''' TextBox58 drives Label98 in the same way as the rows before it.
    ''' </summary>
    Private Sub TextBox58_TextChanged(sender As Object, e As EventArgs) Handles TextBox58.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label98.Text = ""
            Return
        End If

        If TextBox58.Text = "" Then
            Label98.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox58.Text = "" Then
            If Not IsNumeric(TextBox58.Text) Then
                str상1 = TextBox58.Text
            Else
                num상1 = TextBox58.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label98.ForeColor = Color.MediumBlue
        Else
            Label98.ForeColor = Color.Crimson
        End If
        Label98.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox59 drives Label99; a result equal to the base is coloured Crimson, as in every other
    ''' row.
    ''' </summary>
    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label99.Text = ""
            Return
        End If

        If TextBox59.Text = "" Then
            Label99.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox59.Text = "" Then
            If Not IsNumeric(TextBox59.Text) Then
                str상1 = TextBox59.Text
            Else
                num상1 = TextBox59.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label99.ForeColor = Color.MediumBlue
        Else
            Label99.ForeColor = Color.Crimson
        End If
        Label99.Text = Format(num상0, "#,###")
    End Sub

    ''' <summary>
    ''' TextBox60 drives Label100, the last row handled on its own; rows from TextBox61 onward are
    ''' refreshed by the TextBox1 pass.
    ''' </summary>
    Private Sub TextBox60_TextChanged(sender As Object, e As EventArgs) Handles TextBox60.TextChanged
        Dim num상0 As Double
        Dim num기준가 As Double
        Dim num상1 As Double
        Dim str상1 As String

        If TextBox1.Text = "" Then
            Label100.Text = ""
            Return
        End If

        If TextBox60.Text = "" Then
            Label100.Text = ""
            Return
        End If

        num기준가 = TextBox1.Text
        If Not TextBox60.Text = "" Then
            If Not IsNumeric(TextBox60.Text) Then
                str상1 = TextBox60.Text
            Else
                num상1 = TextBox60.Text '상
            End If
        Else
            num상1 = 0 '상
        End If
        ' Same percent sum as every row: base plus base times percent over 100, so 5000 with 20
        ' gives 6000.
        num상0 = num기준가 + ((num기준가) * (num상1 / 100))
        If num상0 < num기준가 Then
            Label100.ForeColor = Color.MediumBlue
        Else
            Label100.ForeColor = Color.Crimson
        End If
        Label100.Text = Format(num상0, "#,###")
    End Sub
End Class
