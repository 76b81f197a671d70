''' <summary>
''' A flag quiz form. A random index picks a flag image from ImageList1, and the user picks a name
''' in ComboBox1, whose handler turns that name into chosenIndex. Button2 compares the two indices
''' and updates the right and wrong tallies, the label, the pictures and the sound. Button3 draws
''' the next flag and clears the pick while keeping the tallies; Button1 does the same and also
''' zeroes the tallies, and the load handler sets up the first round. All of this relies on
''' ComboBox1.Items, ImageList1 and the name-to-index chain sharing one order for indices 0 to 30.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The indices of the chosen name and the shown flag, and the right and wrong tallies;
    ''' chosenIndex is -1 until a name is picked for the shown flag.
    ''' </summary>
    Dim chosenIndex, flagIndex, rightCount, wrongCount As Integer


    ''' <summary>
    ''' Seeds Rnd from the system timer so each run starts on a different flag.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        ' Rnd returns a value in [0, 1), so 30 * Rnd() lies in [0, 30) and CInt rounds it to a
        ' whole number from 0 to 30, e.g. 0.99 gives 29.7 and then 30. ImageList1 therefore needs
        ' at least 31 images, and 0 and 30 each come up about half as often as the other indices.
        flagIndex = CInt(30 * Rnd())
        PictureBox1.Image = ImageList1.Images.Item(flagIndex)
        Label1.Text = "إختر اسم الدولة التى ظهر علمها بالأعلى"
        ComboBox1.Text = "إختر إحدى الدول"
        ' -1 matches no flag index, so a check before any pick counts as wrong.
        chosenIndex = -1
        rightCount = 0
        wrongCount = 0
        ' Format turns the integer tallies into text for the two boxes.
        TextBox1.Text = Format(rightCount)
        TextBox2.Text = Format(wrongCount)
        PictureBox2.Hide()
        PictureBox3.Hide()
        ' An empty URL gives the player no sound file, so no sound from an earlier check carries
        ' into the new round.
        AxWindowsMediaPlayer1.URL = ""

    End Sub


    ''' <summary>
    ''' The index for each name must match its position in ComboBox1.Items and in ImageList1. Text
    ''' that matches no name leaves chosenIndex unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "أسبانيا" Then
            chosenIndex = 0
        ElseIf ComboBox1.Text = "أستراليا" Then
            chosenIndex = 1
        ElseIf ComboBox1.Text = "أفريقيا_الجنوبية" Then
            chosenIndex = 2
        ElseIf ComboBox1.Text = "الأردن" Then
            chosenIndex = 3
        ElseIf ComboBox1.Text = "الإمارات" Then
            chosenIndex = 4
        ElseIf ComboBox1.Text = "البرازيل" Then
            chosenIndex = 5
        ElseIf ComboBox1.Text = "الجزائر" Then
            chosenIndex = 6
        ElseIf ComboBox1.Text = "السودان" Then
            chosenIndex = 7
        ElseIf ComboBox1.Text = "الصين" Then
            chosenIndex = 8
        ElseIf ComboBox1.Text = "العراق" Then
            chosenIndex = 9
        ElseIf ComboBox1.Text = "الكويت" Then
            chosenIndex = 10
        ElseIf ComboBox1.Text = "المجر" Then
            chosenIndex = 11
        ElseIf ComboBox1.Text = "المغرب" Then
            chosenIndex = 12
        ElseIf ComboBox1.Text = "الهند" Then
            chosenIndex = 13
        ElseIf ComboBox1.Text = "الولايات_المتحدة" Then
            chosenIndex = 14
        ElseIf ComboBox1.Text = "اليابان" Then
            chosenIndex = 15
        ElseIf ComboBox1.Text = "اليمن" Then
            chosenIndex = 16
        ElseIf ComboBox1.Text = "إيران" Then
            chosenIndex = 17
        ElseIf ComboBox1.Text = "أيرلندا" Then
            chosenIndex = 18
        ElseIf ComboBox1.Text = "أيسلندا" Then
            chosenIndex = 19
        ElseIf ComboBox1.Text = "ايطاليا" Then
            chosenIndex = 20
        ElseIf ComboBox1.Text = "تونس" Then
            chosenIndex = 21
        ElseIf ComboBox1.Text = "روسيا" Then
            chosenIndex = 22
        ElseIf ComboBox1.Text = "سوريا" Then
            chosenIndex = 23
        ElseIf ComboBox1.Text = "عمان" Then
            chosenIndex = 24
        ElseIf ComboBox1.Text = "فلسطين" Then
            chosenIndex = 25
        ElseIf ComboBox1.Text = "قطر" Then
            chosenIndex = 26
        ElseIf ComboBox1.Text = "كوريا_الجنوبية" Then
            chosenIndex = 27
        ElseIf ComboBox1.Text = "لبنان" Then
            chosenIndex = 28
        ElseIf ComboBox1.Text = "ليبريا" Then
            chosenIndex = 29
        ElseIf ComboBox1.Text = "مصر" Then
            chosenIndex = 30
        End If
    End Sub


    ''' <summary>
    ''' Starts a new game: the same steps as Button3, plus zeroing both tallies.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Randomize()
        flagIndex = CInt(30 * Rnd())
        PictureBox1.Image = ImageList1.Images.Item(flagIndex)
        Label1.Text = "إختر اسم الدولة التى ظهر علمها بالأعلى"
        ComboBox1.SelectedIndex = -1
        ComboBox1.Text = "إختر إحدى الدول"
        ' Set after the combo is reset, so chosenIndex ends at -1 whatever the selection handler
        ' did while the combo was being cleared.
        chosenIndex = -1
        rightCount = 0
        wrongCount = 0
        TextBox1.Text = Format(rightCount)
        TextBox2.Text = Format(wrongCount)
        ' Restores the prompt colour that a check changes to red or blue; the load handler leaves
        ' the designer's colour in place.
        Label1.ForeColor = Color.SeaGreen
        PictureBox2.Hide()
        PictureBox3.Hide()
        AxWindowsMediaPlayer1.URL = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Each press adds to exactly one tally, so checking the same flag twice counts that answer
        ' twice.
        If flagIndex = chosenIndex Then
            rightCount = rightCount + 1
            TextBox1.Text = Format(rightCount)
            Label1.Text = "الإجابة صحيحة"
            Label1.ForeColor = Color.Red
            PictureBox2.Show()
            PictureBox3.Hide()
            ' Each branch shows its own picture, hides the other branch's picture, and points the
            ' player at a fixed sound file path.
            AxWindowsMediaPlayer1.URL = "C:\Program Files\Microsoft Office\MEDIA\CAGCAT10\J0214098.WAV"
        Else
            wrongCount = wrongCount + 1
            TextBox2.Text = Format(wrongCount)
            ' Reads the correct name from ComboBox1.Items at flagIndex, so the combo's item order
            ' must match the image list's order; + joins the prompt text with the item.
            Label1.Text = "الإجابة خاطئة الدولة الصحيحة هى " + ComboBox1.Items.Item(flagIndex)
            Label1.ForeColor = Color.Blue
            PictureBox3.Show()
            PictureBox2.Hide()
            AxWindowsMediaPlayer1.URL = "C:\Program Files\Windows NT\Pinball\SOUND25.WAV"
        End If
    End Sub

    ''' <summary>
    ''' Next round: a new flag and a cleared pick, with the tallies kept so they add up across
    ''' rounds.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Randomize()
        flagIndex = CInt(30 * Rnd())
        PictureBox1.Image = ImageList1.Images.Item(flagIndex)
        Label1.Text = "إختر اسم الدولة التى ظهر علمها بالأعلى"
        ' Clears the pick, so a check before a new pick counts as wrong.
        ComboBox1.SelectedIndex = -1
        ComboBox1.Text = "إختر إحدى الدول"
        chosenIndex = -1
        Label1.ForeColor = Color.SeaGreen
        PictureBox2.Hide()
        PictureBox3.Hide()
        AxWindowsMediaPlayer1.URL = ""
    End Sub

    ''' <summary>
    ''' MouseMove sets the hover colours and MouseLeave restores Honeydew and SeaGreen; the same
    ''' pair of handlers is repeated for each of the three buttons.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.Honeydew
        Button1.ForeColor = Color.SeaGreen
    End Sub

    ''' <summary>
    ''' Runs on every pointer move over the button and sets the same colours each time.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.BackColor = Color.LightYellow
        Button1.ForeColor = Color.Brown
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackColor = Color.Honeydew
        Button2.ForeColor = Color.SeaGreen
    End Sub

    Private Sub Button2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove
        Button2.BackColor = Color.LightYellow
        Button2.ForeColor = Color.Brown
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackColor = Color.Honeydew
        Button3.ForeColor = Color.SeaGreen
    End Sub

    ''' <summary>
    ''' Uses the same hover colours as the other two buttons, so a colour change must be made in all
    ''' three MouseMove handlers to keep them alike.
    ''' </summary>
    Private Sub Button3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        Button3.BackColor = Color.LightYellow
        Button3.ForeColor = Color.Brown
    End Sub
End Class
