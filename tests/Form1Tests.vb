''' <summary>
''' Exercises Form1, a flag quiz, by finding its controls by name, clicking buttons with
''' PerformClick, setting the ComboBox pick and reading back labels, tally text boxes, picture
''' visibility and the player's URL. Each test gets its own shown form from the constructor, because
''' xUnit builds a new class instance per test. FlagName learns the current flag's answer by making
''' a check and reading the message. That check may change a tally, so tests read the tallies only
''' after calling it.
''' </summary>
Public Class Form1Tests
    Const Prompt = "إختر اسم الدولة التى ظهر علمها بالأعلى"
    Const ListPrompt = "إختر إحدى الدول"
    Const Wrong = "الإجابة خاطئة الدولة الصحيحة هى "
    Const RightSound = "C:\Program Files\Microsoft Office\MEDIA\CAGCAT10\J0214098.WAV"
    Const WrongSound = "C:\Program Files\Windows NT\Pinball\SOUND25.WAV"

    Private ReadOnly Form As New Form1()

    Public Sub New()
        ' Showing the form raises its Load event before any test reads a control.
        Form.Show()
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Looks only at the form's own Controls collection. CType throws if the named control has
        ' another type.
        Return CType(Form.Controls(name), T)
    End Function

    Private Function List() As ComboBox
        Return Find(Of ComboBox)("ComboBox1")
    End Function

    Private Function Text(ByVal name As String) As String
        Return Form.Controls(name).Text
    End Function

    Private Function Sound() As String
        Return Find(Of AxWMPLib.AxWindowsMediaPlayer)("AxWindowsMediaPlayer1").URL
    End Function

    Private Sub Click(ByVal name As String)
        Find(Of Button)(name).PerformClick()
    End Sub

    ' Picks the first name and checks it; the message then names the flag's country.
    Private Function FlagName() As String
        List.SelectedIndex = 0
        Click("Button2")
        ' A wrong answer's message is the Wrong prefix plus the country, so with a label of Wrong
        ' & "X" the Substring yields "X". Otherwise item 0 was already right.
        If Text("Label1").StartsWith(Wrong) Then Return Text("Label1").Substring(Wrong.Length)
        ' Items holds Objects, so this relies on implicit conversion to String.
        Return List.Items(0)
    End Function

    ' A new flag brings back both prompts, hides both result pictures and silences the player.
    Private Sub AssertPrompts()
        Assert.Equal(Prompt, Text("Label1"))
        Assert.Equal(ListPrompt, List.Text)
        Assert.False(Form.Controls("PictureBox2").Visible)
        Assert.False(Form.Controls("PictureBox3").Visible)
        Assert.Equal("", Sound)
    End Sub

    ' After each new flag a check with no pick counts as wrong, and picking the flag's name
    ' then counts as right, even when it was the last pick too.
    Private Sub AssertEachNewFlagNeedsAPick(ByVal button As String)
        ' Many rounds let random flags repeat, including a new flag whose name matches the
        ' previous pick.
        For i = 1 To 500
            Click(button)
            Dim right = Text("TextBox1")
            ' With nothing picked, this check must leave the right tally unchanged and put the
            ' answer into the wrong message.
            Click("Button2")
            Assert.Equal(right, Text("TextBox1"))
            ' Reads the answer out of the wrong message just produced.
            List.SelectedItem = Text("Label1").Substring(Wrong.Length)
            Click("Button2")
            Assert.Equal("الإجابة صحيحة", Text("Label1"))
        Next
    End Sub

    <Fact>
    Public Sub StartShowsAFlagAndThePrompts()
        Assert.NotNull(Find(Of PictureBox)("PictureBox1").Image)
        AssertPrompts()
        Assert.Equal("0", Text("TextBox1"))
        Assert.Equal("0", Text("TextBox2"))
    End Sub

    <Fact>
    Public Sub CheckTalliesAWrongThenARightAnswer()
        Dim name = FlagName()
        Dim right = CInt(Text("TextBox1")), wrongs = CInt(Text("TextBox2"))
        ' Chooses item 1, or item 2 when item 1 is the answer, so the pick is wrong as long as the
        ' list has at least three names.
        List.SelectedItem = If(name = List.Items(1), List.Items(2), List.Items(1))
        Click("Button2")
        Assert.Equal(Wrong & name, Text("Label1"))
        Assert.Equal(CStr(wrongs + 1), Text("TextBox2"))
        Assert.True(Form.Controls("PictureBox3").Visible)
        Assert.False(Form.Controls("PictureBox2").Visible)
        Assert.Equal(WrongSound, Sound)

        List.SelectedItem = name
        Click("Button2")
        Assert.Equal("الإجابة صحيحة", Text("Label1"))
        Assert.Equal(CStr(right + 1), Text("TextBox1"))
        Assert.Equal(CStr(wrongs + 1), Text("TextBox2"))
        Assert.True(Form.Controls("PictureBox2").Visible)
        Assert.False(Form.Controls("PictureBox3").Visible)
        Assert.Equal(RightSound, Sound)
    End Sub

    <Fact>
    Public Sub TextThatNamesNoCountryKeepsTheLastPick()
        Dim name = FlagName()
        List.SelectedItem = name
        Dim right = CInt(Text("TextBox1"))
        ' Text that names no item clears the pick (under Mono only SelectedIndex does).
        List.SelectedIndex = -1
        ' The form must fall back to the earlier right pick here, so the right tally rises by one.
        List.Text = "فرنسا"
        Click("Button2")
        Assert.Equal(CStr(right + 1), Text("TextBox1"))
    End Sub

    <Fact>
    Public Sub NextFlagKeepsTheTallies()
        FlagName()
        Dim right = Text("TextBox1"), wrongs = Text("TextBox2")
        ' Button3 is expected to change only the flag and prompts, never the tallies.
        Click("Button3")
        Assert.Equal(right, Text("TextBox1"))
        Assert.Equal(wrongs, Text("TextBox2"))
        AssertPrompts()
        AssertEachNewFlagNeedsAPick("Button3")
    End Sub

    <Fact>
    Public Sub NewGameClearsTheTallies()
        FlagName()
        ' Button1 starts over, unlike Button3, and zeroes both tallies.
        Click("Button1")
        Assert.Equal("0", Text("TextBox1"))
        Assert.Equal("0", Text("TextBox2"))
        AssertEachNewFlagNeedsAPick("Button1")
    End Sub

    <Fact>
    Public Sub ButtonsLightUpUnderTheMouse()
        ' OnMouseMove and OnMouseLeave are protected, so reflection calls them to raise the
        ' MouseMove and MouseLeave events without a real mouse.
        Dim raise = Function(method As String, b As Button, args As EventArgs) GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {args})
        For Each name In {"Button1", "Button2", "Button3"}
            Dim b = Find(Of Button)(name)
            raise("OnMouseMove", b, New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
            Assert.Equal(Drawing.Color.LightYellow, b.BackColor)
            Assert.Equal(Drawing.Color.Brown, b.ForeColor)
            raise("OnMouseLeave", b, EventArgs.Empty)
            Assert.Equal(Drawing.Color.Honeydew, b.BackColor)
            Assert.Equal(Drawing.Color.SeaGreen, b.ForeColor)
        Next
    End Sub
End Class
