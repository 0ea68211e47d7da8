''' <summary>Jobs 1 and 2: the start, and the settings kept in conf.ini between runs.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartWithoutSettingsOpensCompactLayout()
        ' Window deletes conf.ini first, so this is a start with no saved settings.
        Using w As New Window()
            Assert.Equal("주식계산기", w.Form.Text)
            Assert.False(w("GroupBox4").Visible)
            ' A hidden GroupBox4 and a height under 200 are what mark the compact layout.
            Assert.True(w.Form.Height < 200)
            Assert.Equal("TextBox1", w.Focused)
            Assert.Equal("백만원", w("Label16").Text)
            Assert.True(w("CheckBox1").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWritesSettingsThatTheNextStartReads()
        Using w As New Window()
            w("TextBox2").Text = "-3"
            w("TextBox64").Text = "12"
            w("TextBox24").Text = "0.015"
            w("TextBox25").Text = "0.2"
            w("CheckBox1").Checked = False
            w("CheckBox2").Checked = False
            ' Button4 sets the amount unit to 천만원, which the restart must keep.
            w("Button4").PerformClick()
            w("TextBox8").Text = "3"
            w.Form.Location = New Point(40, 50)
        End Using
        ' Closing the form at the end of the Using block writes conf.ini; its text is handed back
        ' so the second start reads exactly that file.
        Dim saved As String = IO.File.ReadAllText(Window.IniPath)
        Assert.Contains("[RATE]", saved)
        Using w As New Window(saved)
            Assert.Equal("-3", w("TextBox2").Text)
            Assert.Equal("12", w("TextBox64").Text)
            Assert.Equal("0.015", w("TextBox24").Text)
            Assert.Equal("0.2", w("TextBox25").Text)
            Assert.False(w("CheckBox1").Checked)
            ' TopMost must follow the restored, unchecked CheckBox1 at start.
            Assert.False(w.Form.TopMost)
            Assert.False(w("CheckBox2").Checked)
            Assert.Equal("천만원", w("Label16").Text)
            Assert.Equal("3", w("TextBox8").Text)
            Assert.Equal(New Point(40, 50), w.Form.Location)
        End Using
    End Sub
End Class
