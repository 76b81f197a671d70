Public Class Form1
    ''' <summary>
    ''' x holds the index of the chosen name, x1 the index of the shown flag, y the correct tally
    ''' and z the wrong tally; x is -1 until a name is picked for the shown flag.
    ''' </summary>
    Dim x, x1, y, z As Integer


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run draws a different flag sequence.
        Randomize()
        ' Rnd is in [0,1), so CInt rounds 30*Rnd into 0..30, the ImageList range; 0.99 gives 29.7,
        ' which becomes 30. Indices 0 and 30 come up about half as often as the rest.
        x1 = CInt(30 * Rnd())
        PictureBox1.Image = ImageList1.Images.Item(x1)
        Label1.Text = "إختر اسم الدولة التى ظهر علمها بالأعلى"
        ComboBox1.Text = "إختر إحدى الدول"
        x = -1
        y = 0
        z = 0
        TextBox1.Text = Format(y)
        TextBox2.Text = Format(z)
        PictureBox2.Hide()
        PictureBox3.Hide()
        AxWindowsMediaPlayer1.URL = ""

    End Sub


    ''' <summary>
    ''' The index for each name must match its position in ComboBox1.Items and in ImageList1. Text
    ''' that matches no name leaves x unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "أسبانيا" Then
            x = 0
        ElseIf ComboBox1.Text = "أستراليا" Then
            x = 1
        ElseIf ComboBox1.Text = "أفريقيا_الجنوبية" Then
            x = 2
        ElseIf ComboBox1.Text = "الأردن" Then
            x = 3
        ElseIf ComboBox1.Text = "الإمارات" Then
            x = 4
        ElseIf ComboBox1.Text = "البرازيل" Then
            x = 5
        ElseIf ComboBox1.Text = "الجزائر" Then
            x = 6
        ElseIf ComboBox1.Text = "السودان" Then
            x = 7
        ElseIf ComboBox1.Text = "الصين" Then
            x = 8
        ElseIf ComboBox1.Text = "العراق" Then
            x = 9
        ElseIf ComboBox1.Text = "الكويت" Then
            x = 10
        ElseIf ComboBox1.Text = "المجر" Then
            x = 11
        ElseIf ComboBox1.Text = "المغرب" Then
            x = 12
        ElseIf ComboBox1.Text = "الهند" Then
            x = 13
        ElseIf ComboBox1.Text = "الولايات_المتحدة" Then
            x = 14
        ElseIf ComboBox1.Text = "اليابان" Then
            x = 15
        ElseIf ComboBox1.Text = "اليمن" Then
            x = 16
        ElseIf ComboBox1.Text = "إيران" Then
            x = 17
        ElseIf ComboBox1.Text = "أيرلندا" Then
            x = 18
        ElseIf ComboBox1.Text = "أيسلندا" Then
            x = 19
        ElseIf ComboBox1.Text = "ايطاليا" Then
            x = 20
        ElseIf ComboBox1.Text = "تونس" Then
            x = 21
        ElseIf ComboBox1.Text = "روسيا" Then
            x = 22
        ElseIf ComboBox1.Text = "سوريا" Then
            x = 23
        ElseIf ComboBox1.Text = "عمان" Then
            x = 24
        ElseIf ComboBox1.Text = "فلسطين" Then
            x = 25
        ElseIf ComboBox1.Text = "قطر" Then
            x = 26
        ElseIf ComboBox1.Text = "كوريا_الجنوبية" Then
            x = 27
        ElseIf ComboBox1.Text = "لبنان" Then
            x = 28
        ElseIf ComboBox1.Text = "ليبريا" Then
            x = 29
        ElseIf ComboBox1.Text = "مصر" Then
            x = 30
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Randomize()
        x1 = CInt(30 * Rnd())
        PictureBox1.Image = ImageList1.Images.Item(x1)
        Label1.Text = "إختر اسم الدولة التى ظهر علمها بالأعلى"
        ComboBox1.SelectedIndex = -1
        ComboBox1.Text = "إختر إحدى الدول"
        x = -1
        ' A new game clears both tallies; the next-flag button keeps them.
        y = 0
        z = 0
        TextBox1.Text = Format(y)
        TextBox2.Text = Format(z)
        Label1.ForeColor = Color.SeaGreen
        PictureBox2.Hide()
        PictureBox3.Hide()
        AxWindowsMediaPlayer1.URL = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Both branches show one result picture and hide the other, so at most one is visible.
        If x1 = x Then
            y = y + 1
            TextBox1.Text = Format(y)
            Label1.Text = "الإجابة صحيحة"
            Label1.ForeColor = Color.Red
            PictureBox2.Show()
            PictureBox3.Hide()
            AxWindowsMediaPlayer1.URL = "C:\Program Files\Microsoft Office\MEDIA\CAGCAT10\J0214098.WAV"
        Else
            z = z + 1
            TextBox2.Text = Format(z)
            ' Reads the correct name by the flag's index, so this also relies on Items and
            ' ImageList1 sharing one order.
            Label1.Text = "الإجابة خاطئة الدولة الصحيحة هى " + ComboBox1.Items.Item(x1)
            Label1.ForeColor = Color.Blue
            PictureBox3.Show()
            PictureBox2.Hide()
            AxWindowsMediaPlayer1.URL = "C:\Program Files\Windows NT\Pinball\SOUND25.WAV"
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Randomize()
        x1 = CInt(30 * Rnd())
        PictureBox1.Image = ImageList1.Images.Item(x1)
        Label1.Text = "إختر اسم الدولة التى ظهر علمها بالأعلى"
        ' Clears the pick, so a check before a new pick counts as wrong.
        ComboBox1.SelectedIndex = -1
        ComboBox1.Text = "إختر إحدى الدول"
        x = -1
        Label1.ForeColor = Color.SeaGreen
        PictureBox2.Hide()
        PictureBox3.Hide()
        AxWindowsMediaPlayer1.URL = ""
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.Honeydew
        Button1.ForeColor = Color.SeaGreen
    End Sub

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

    Private Sub Button3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        Button3.BackColor = Color.LightYellow
        Button3.ForeColor = Color.Brown
    End Sub
End Class
