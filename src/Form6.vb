''' <summary>
''' A menu form: four image buttons each open another form as a modal dialog, two image buttons
''' switch between an Italian and an English state, one button closes the form and one shows an
''' information panel. Each button has a twin picture box at the same spot; a handler shows one twin
''' and hides the other to show a pressed image or the current language choice. Positions are
''' recomputed on every resize, and the public it and ing flags record the chosen language.
''' </summary>
Public Class Form6
    Public it, ing As Integer

    Private Sub Form6_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        Dim width As Integer = Me.Width
        Dim height As Integer = Me.Height
        ' Scale factors come from the form size divided by the reference layout size. VB's / gives
        ' a Double that is rounded on assignment, for example a width of 480 gives 480 / 240 = 2,
        ' and 360 gives 1.5, which rounds to 2. A form narrower than half the reference gives 0,
        ' which puts every button at the left edge.
        Dim x1 As Integer = width / 240
        Dim y1 As Integer = height / 268
        Dim x2 As Integer = width / 320
        Dim y2 As Integer = height / 188


        ' Orientation is taken from the primary screen, not from the form's own size, so a tall
        ' screen always uses the vertical layout.
        If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width() Then
            'Verticale tipo HTC P3700

            PictureBox1.Location = New Point(62 * x1, 25 * y1)
            ' Each twin must get the same point as its partner; otherwise the image jumps when the
            ' two are swapped.
            PictureBox10.Location = New Point(62 * x1, 25 * y1)

            PictureBox4.Location = New Point(62 * x1, 61 * y1)
            PictureBox11.Location = New Point(62 * x1, 61 * y1)

            PictureBox2.Location = New Point(62 * x1, 97 * y1)
            PictureBox12.Location = New Point(62 * x1, 97 * y1)

            PictureBox5.Location = New Point(62 * x1, 133 * y1)
            PictureBox14.Location = New Point(62 * x1, 133 * y1)

            PictureBox9.Location = New Point(124 * x1, 240 * y1)
            PictureBox16.Location = New Point(124 * x1, 240 * y1)

            PictureBox8.Location = New Point(78 * x1, 240 * y1)
            PictureBox15.Location = New Point(78 * x1, 240 * y1)

            PictureBox7.Location = New Point(197 * x1, 230 * y1)

            PictureBox6.Location = New Point(14 * x1, 230 * y1)

        Else
            'Orizzontale tipo Nokia
            PictureBox1.Location = New Point(19 * x2, 13 * y2)
            ' The horizontal layout uses its own reference size (320 by 188), so x2 and y2 are
            ' used here, not x1 and y1.
            PictureBox10.Location = New Point(19 * x2, 13 * y2)

            PictureBox4.Location = New Point(194 * x2, 13 * y2)
            PictureBox11.Location = New Point(194 * x2, 13 * y2)

            PictureBox2.Location = New Point(20 * x2, 49 * y2)
            PictureBox12.Location = New Point(20 * x2, 49 * y2)

            PictureBox5.Location = New Point(194 * x2, 49 * y2)
            PictureBox14.Location = New Point(194 * x2, 49 * y2)

            PictureBox9.Location = New Point(183 * x2, 124 * y2)
            PictureBox16.Location = New Point(183 * x2, 124 * y2)

            PictureBox8.Location = New Point(108 * x2, 124 * y2)
            PictureBox15.Location = New Point(108 * x2, 124 * y2)

            PictureBox7.Location = New Point(282 * x2, 149 * y2)

            PictureBox6.Location = New Point(8 * x2, 149 * y2)

        End If
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox6.Click
        'Chiudo esco 
        Me.Close()
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseDown
        ' The pressed image replaces the normal one only while the button is held down.
        PictureBox10.Visible = True
        PictureBox1.Visible = False
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseUp
        ' The normal image is restored before ShowDialog, because ShowDialog blocks until the
        ' opened form closes.
        PictureBox1.Visible = True
        PictureBox10.Visible = False
        ' The other menu buttons below follow this same press and release pattern, each opening a
        ' different form.
        Form1.ShowDialog()
    End Sub


    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox4.MouseDown
        PictureBox11.Visible = True
        PictureBox4.Visible = False
    End Sub


    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox4.MouseUp
        PictureBox4.Visible = True
        PictureBox11.Visible = False
        Form2.ShowDialog()
    End Sub


    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox12.Visible = True
        PictureBox2.Visible = False
    End Sub


    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.Visible = True
        PictureBox12.Visible = False
        Form3.ShowDialog()
    End Sub


    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox5.MouseDown
        PictureBox14.Visible = True
        PictureBox5.Visible = False
    End Sub


    Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox5.MouseUp
        PictureBox5.Visible = True
        PictureBox14.Visible = False
        Form5.ShowDialog()
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox15.Click
        ' Selecting Italian hides this button and shows the English one, so only the option not in
        ' use can be clicked.
        PictureBox15.Visible = False
        PictureBox16.Visible = True
        PictureBox8.Visible = True

        Label3.Text = "Toccate lo schermo per chiudere"
        ' it = 1 and ing = 0 mark Italian as the current language; the English handler below sets
        ' the reverse pair.
        it = 1
        ing = 0
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox16.Click
        PictureBox16.Visible = False
        PictureBox15.Visible = True
        PictureBox9.Visible = True

        Label3.Text = "Tap the screen to close"
        it = 0
        ing = 1
    End Sub

    Private Sub Form6_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PictureBox15.Visible = False
        PictureBox16.Visible = True
        ' The form opens in the same state as after the Italian button is clicked.
        it = 1
        ing = 0
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox7.Click
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' A click on the panel or on any control listed in this handler hides the panel, which matches
    ''' the label's instruction to tap the screen to close.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox17.Click, Panel1.Click, Label3.Click, Label2.Click
        Panel1.Visible = False
    End Sub
End Class
