''' <summary>
''' Lets the user type two six-digit hexadecimal colour codes, a background in TextBox2 and a
''' foreground in TextBox3. Each code is shown as a swatch (PictureBox1 and PictureBox2) with its
''' decimal RGB values (TextBox5 and TextBox4). Every path that updates the display ends in
''' converti, which rereads both text boxes, stores them in tsfondo and tprimo and redraws both
''' swatches. Load picks label texts from Form6's language flags and applies black on white. Two
''' picture-box pairs act as press-style apply buttons, and each validates one code before calling
''' converti. Resize moves every control according to the screen's orientation.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Background (tsfondo) and foreground (tprimo) codes as converti last read them. Each MouseUp
    ''' handler writes one of them back into the other box when that box holds no valid code.
    ''' </summary>
    Public tsfondo As String
    Public tprimo As String

    ''' <summary>
    ''' Hex digits of each channel, one or two characters long. converti drops a leading "0", so
    ''' "0A" is kept as "A", and base-16 parsing gives 10 either way.
    ''' </summary>
    Public esaRsfondo As String
    Public esaGsfondo As String
    Public esaBsfondo As String
    Public esaRprimo As String
    Public esaGprimo As String
    Public esaBprimo As String

    ''' <summary>
    ''' Decimal channel values from 0 to 255, since each comes from at most two hex digits; this
    ''' keeps them within the range Color.FromArgb accepts.
    ''' </summary>
    Public Rsf As Integer
    Public Gsf As Integer
    Public Bsf As Integer
    Public Rpr As Integer
    Public Bpr As Integer
    Public Gpr As Integer

    ''' <summary>
    ''' Splits each code into character pairs at offsets 0, 2 and 4 and parses each pair in base 16,
    ''' then paints both swatches and writes the RGB triples. Both texts need at least six
    ''' characters or Substring throws, and characters after the sixth are ignored. A non-hex
    ''' character makes Convert.ToInt32 throw a FormatException. Example: "1E90FF" gives the pairs
    ''' "1E", "90" and "FF", which are 30, 144 and 255.
    ''' </summary>
    Private Sub converti()
        tsfondo = TextBox2.Text
        tprimo = TextBox3.Text

        ' The two tests on each pair are complementary, so exactly one of them assigns the channel
        ' string; for example "05" becomes "5" and "A5" stays "A5".
        If tsfondo.Substring(0, 1) = "0" Then
            esaRsfondo = tsfondo.Substring(1, 1)
        End If

        If tsfondo.Substring(0, 1) <> "0" Then
            esaRsfondo = tsfondo.Substring(0, 2)
        End If

        If tsfondo.Substring(2, 1) = "0" Then
            esaGsfondo = tsfondo.Substring(3, 1)
        End If

        If tsfondo.Substring(2, 1) <> "0" Then
            esaGsfondo = tsfondo.Substring(2, 2)
        End If

        If tsfondo.Substring(4, 1) = "0" Then
            esaBsfondo = tsfondo.Substring(5, 1)
        End If

        If tsfondo.Substring(4, 1) <> "0" Then
            esaBsfondo = tsfondo.Substring(4, 2)
        End If

        If tprimo.Substring(0, 1) = "0" Then
            esaRprimo = tprimo.Substring(1, 1)
        End If

        If tprimo.Substring(0, 1) <> "0" Then
            esaRprimo = tprimo.Substring(0, 2)
        End If

        If tprimo.Substring(2, 1) = "0" Then
            esaGprimo = tprimo.Substring(3, 1)
        End If

        If tprimo.Substring(2, 1) <> "0" Then
            esaGprimo = tprimo.Substring(2, 2)
        End If

        If tprimo.Substring(4, 1) = "0" Then
            esaBprimo = tprimo.Substring(5, 1)
        End If

        If tprimo.Substring(4, 1) <> "0" Then
            esaBprimo = tprimo.Substring(4, 2)
        End If

        ' Base-16 conversion accepts upper- and lower-case digits, so "ff" and "FF" both give 255.
        Rsf = Convert.ToInt32(esaRsfondo, 16)
        Gsf = Convert.ToInt32(esaGsfondo, 16)
        Bsf = Convert.ToInt32(esaBsfondo, 16)

        Rpr = Convert.ToInt32(esaRprimo, 16)
        Gpr = Convert.ToInt32(esaGprimo, 16)
        Bpr = Convert.ToInt32(esaBprimo, 16)


        PictureBox1.BackColor = Color.FromArgb(Rsf, Gsf, Bsf)
        PictureBox2.BackColor = Color.FromArgb(Rpr, Gpr, Bpr)

        ' The foreground triple goes to TextBox4 and the background triple to TextBox5, separated
        ' by spaces, for example "255 255 255".
        TextBox4.Text = Rpr & " " & Gpr & " " & Bpr
        TextBox5.Text = Rsf & " " & Gsf & " " & Bsf

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Italian checks run after the English ones, so if both Form6.ing and Form6.it are 1
        ' the Italian labels win. If neither flag is 1, the labels keep their current text.
        If Form6.ing = 1 Then
            Label2.Text = "#ForeCol."
        End If
        If Form6.ing = 1 Then
            Label1.Text = "#BakCol."
        End If
        If Form6.it = 1 Then
            Label2.Text = "#1°Piano"
        End If
        If Form6.it = 1 Then
            Label1.Text = "#Sfondo"
        End If
        ' Sets the defaults to a black background and a white foreground. converti then fills
        ' tsfondo and tprimo, which the MouseUp handlers later use as fallbacks, and shows "0 0 0"
        ' and "255 255 255".
        TextBox2.Text = "000000"
        TextBox3.Text = "FFFFFF"

        converti()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        converti()
    End Sub

    ''' <summary>
    ''' Each layout position is multiplied by a scale factor computed from the current size.
    ''' Assigning the Double result of "/" to an Integer rounds it. For example, width 480 gives
    ''' ratioX 2, width 300 gives 1, and width 240 gives ratioXv = 0.75, which rounds to 1. Widths
    ''' below 120 give ratioX 0.
    ''' </summary>
    Private Sub Form3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim ratioX As Integer, ratioY As Integer, ratioYv As Integer
        Dim ratioXv As Integer, larghezza As Integer, altezza As Integer
        larghezza = Me.Width
        altezza = Me.Height
        ratioX = larghezza / 240
        ' Converting the Double to Integer rounds halves to even. Height 402 is 1.5 times 268 and
        ' gives 2, and height 670 is 2.5 times 268 and also gives 2.
        ratioY = altezza / 268
        ratioXv = larghezza / 320
        ratioYv = altezza / 188
        ' The layout follows the primary screen, not the form. A screen taller than wide uses the
        ' first set of coordinates with ratioX and ratioY; any other screen uses the second set
        ' with ratioXv and ratioYv. For example, height 536 gives ratioY 2, and height 376 gives
        ' ratioYv 2.
        If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
            '" Misure orizzontali "
            TextBox1.Location = New Point(1 * ratioX, 1 * ratioY)
            PictureBox1.Location = New Point(4 * ratioX, 4 * ratioY)
            PictureBox2.Location = New Point(66 * ratioX, 32 * ratioY)
            PictureBox7.Location = New Point(13 * ratioX, 230 * ratioY)
            PictureBox8.Location = New Point(203 * ratioX, 230 * ratioY)
            Label2.Location = New Point(32 * ratioX, 124 * ratioY)
            Label1.Location = New Point(148 * ratioX, 125 * ratioY)
            Label3.Location = New Point(100 * ratioX, 168 * ratioY)
            TextBox3.Location = New Point(4 * ratioX, 144 * ratioY)
            TextBox2.Location = New Point(179 * ratioX, 144 * ratioY)
            TextBox4.Location = New Point(27 * ratioX, 168 * ratioY)
            TextBox5.Location = New Point(143 * ratioX, 168 * ratioY)
            ' PictureBox3 and PictureBox4 share one position, as do PictureBox5 and PictureBox6.
            ' Swapping their visibility on mouse down and up therefore shows one in place of the
            ' other.
            PictureBox3.Location = New Point(124 * ratioX, 144 * ratioY)
            PictureBox4.Location = New Point(124 * ratioX, 144 * ratioY)
            PictureBox5.Location = New Point(63 * ratioX, 144 * ratioY)
            PictureBox6.Location = New Point(63 * ratioX, 144 * ratioY)

        Else

            '" Misure verticali "
            TextBox1.Location = New Point(43 * ratioXv, 3 * ratioYv)
            PictureBox1.Location = New Point(46 * ratioXv, 6 * ratioYv)
            PictureBox2.Location = New Point(111 * ratioXv, 38 * ratioYv)
            PictureBox7.Location = New Point(4 * ratioXv, 4 * ratioYv)
            PictureBox8.Location = New Point(291 * ratioXv, 4 * ratioYv)
            Label2.Location = New Point(40 * ratioXv, 125 * ratioYv)
            Label1.Location = New Point(221 * ratioXv, 126 * ratioYv)
            Label3.Location = New Point(141 * ratioXv, 167 * ratioYv)
            TextBox3.Location = New Point(40 * ratioXv, 144 * ratioYv)
            TextBox2.Location = New Point(224 * ratioXv, 144 * ratioYv)
            TextBox4.Location = New Point(34 * ratioXv, 167 * ratioYv)
            TextBox5.Location = New Point(217 * ratioXv, 167 * ratioYv)
            PictureBox3.Location = New Point(164 * ratioXv, 144 * ratioYv)
            PictureBox4.Location = New Point(164 * ratioXv, 144 * ratioYv)
            PictureBox5.Location = New Point(105 * ratioXv, 144 * ratioYv)
            PictureBox6.Location = New Point(105 * ratioXv, 144 * ratioYv)

        End If
    End Sub

    ''' <summary>
    ''' Pressing the background apply button hides PictureBox3 and shows PictureBox4 in the same
    ''' spot; MouseUp swaps them back.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Visible = False
        PictureBox4.Visible = True
    End Sub

    ''' <summary>
    ''' Checks the background code before applying it: the code must have exactly six characters,
    ''' each a hex digit in either case. Each check exits only together with a message in the
    ''' language set by Form6.it or Form6.ing.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        Dim test As Integer = 0
        PictureBox3.Visible = True
        PictureBox4.Visible = False
        If Len(TextBox2.Text) <> 6 And Form6.it = 1 Then
            MessageBox.Show("Il valore digitato deve essere formato da 3 coppie di numeri esadecimali.", "Errore")
            Exit Sub
        End If
        If Len(TextBox2.Text) <> 6 And Form6.ing = 1 Then
            MessageBox.Show("The input value needs to be composed by three pairs of hexadecimal numbers.", "Error")
            Exit Sub
        End If
        ' Any non-hex character sets test to 1. The loop does not stop early, so the flag only
        ' records that at least one character failed; for example, "12G4AB" fails at index 2.
        For c As Integer = 0 To 5
            If TextBox2.Text.Substring(c, 1) <> "0" And TextBox2.Text.Substring(c, 1) <> "1" And TextBox2.Text.Substring(c, 1) <> "2" And TextBox2.Text.Substring(c, 1) <> "3" And TextBox2.Text.Substring(c, 1) <> "4" And TextBox2.Text.Substring(c, 1) <> "5" And TextBox2.Text.Substring(c, 1) <> "6" And TextBox2.Text.Substring(c, 1) <> "7" And TextBox2.Text.Substring(c, 1) <> "8" And TextBox2.Text.Substring(c, 1) <> "9" And TextBox2.Text.Substring(c, 1) <> "A" And TextBox2.Text.Substring(c, 1) <> "B" And TextBox2.Text.Substring(c, 1) <> "C" And TextBox2.Text.Substring(c, 1) <> "D" And TextBox2.Text.Substring(c, 1) <> "E" And TextBox2.Text.Substring(c, 1) <> "F" And TextBox2.Text.Substring(c, 1) <> "a" And TextBox2.Text.Substring(c, 1) <> "b" And TextBox2.Text.Substring(c, 1) <> "c" And TextBox2.Text.Substring(c, 1) <> "d" And TextBox2.Text.Substring(c, 1) <> "e" And TextBox2.Text.Substring(c, 1) <> "f" Then
                test = 1
            End If
        Next
        If test = 1 And Form6.it = 1 Then
            MessageBox.Show("Il valore digitato deve essere formato da numeri esadecimali validi", "Errore")
            Exit Sub
        End If
        If test = 1 And Form6.ing = 1 Then
            MessageBox.Show("The input value needs to be composed by valid, hexadecimal numbers.", "Error")
            Exit Sub
        End If
        ' converti parses TextBox3 (foreground) as well. If it holds no valid code, it goes back to
        ' the last one applied, so that only the background changes.
        If Not TextBox3.Text Like "[0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f]" Then TextBox3.Text = tprimo
        ' converti rereads both boxes, so tsfondo now holds the accepted background code.
        converti()
    End Sub

    Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        PictureBox6.Visible = False
        PictureBox5.Visible = True
    End Sub

    ''' <summary>
    ''' Works like the background handler, but for the foreground code in TextBox3, with PictureBox6
    ''' and PictureBox5 as the button pair. Here TextBox2 is the box restored from its stored code.
    ''' </summary>
    Private Sub PictureBox6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseUp
        Dim test As Integer = 0
        PictureBox6.Visible = True
        PictureBox5.Visible = False
        If Len(TextBox3.Text) <> 6 And Form6.it = 1 Then
            MessageBox.Show("Il valore digitato deve essere formato da 3 coppie di numeri esadecimali.", "Errore")
            Exit Sub
        End If
        If Len(TextBox3.Text) <> 6 And Form6.ing = 1 Then
            MessageBox.Show("The input value needs to be composed by three pairs of hexadecimal numbers.", "Error")
            Exit Sub
        End If
        ' Runs the same per-character test. Lower-case letters pass, which matches converti's
        ' base-16 parse.
        For c As Integer = 0 To 5
            If TextBox3.Text.Substring(c, 1) <> "0" And TextBox3.Text.Substring(c, 1) <> "1" And TextBox3.Text.Substring(c, 1) <> "2" And TextBox3.Text.Substring(c, 1) <> "3" And TextBox3.Text.Substring(c, 1) <> "4" And TextBox3.Text.Substring(c, 1) <> "5" And TextBox3.Text.Substring(c, 1) <> "6" And TextBox3.Text.Substring(c, 1) <> "7" And TextBox3.Text.Substring(c, 1) <> "8" And TextBox3.Text.Substring(c, 1) <> "9" And TextBox3.Text.Substring(c, 1) <> "A" And TextBox3.Text.Substring(c, 1) <> "B" And TextBox3.Text.Substring(c, 1) <> "C" And TextBox3.Text.Substring(c, 1) <> "D" And TextBox3.Text.Substring(c, 1) <> "E" And TextBox3.Text.Substring(c, 1) <> "F" And TextBox3.Text.Substring(c, 1) <> "a" And TextBox3.Text.Substring(c, 1) <> "b" And TextBox3.Text.Substring(c, 1) <> "c" And TextBox3.Text.Substring(c, 1) <> "d" And TextBox3.Text.Substring(c, 1) <> "e" And TextBox3.Text.Substring(c, 1) <> "f" Then
                test = 1
            End If
        Next
        If test = 1 And Form6.it = 1 Then
            MessageBox.Show("Il valore digitato deve essere formato da numeri esadecimali validi", "Errore")
            Exit Sub
        End If
        If test = 1 And Form6.ing = 1 Then
            MessageBox.Show("The input value needs to be composed by valid, hexadecimal numbers.", "Error")
            Exit Sub
        End If
        ' The same for TextBox2 (background), so that only the foreground changes.
        If Not TextBox2.Text Like "[0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f][0-9A-Fa-f]" Then TextBox2.Text = tsfondo
        ' After this call, tprimo holds the accepted foreground code.
        converti()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Close()
    End Sub

    ''' <summary>
    ''' Shows help text in the selected language. Both messages appear if both flags are 1, and none
    ''' appears if neither is 1.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        If Form6.it = 1 Then
            MessageBox.Show("In questa sessione è possibile inserire i codici HTML, visualizzare il rispettivo colore e i valori RGB. L'inserimento è previsto con due colori per confrontare tra loro sfondo e primo piano.", "#HTML")
        End If
        If Form6.ing = 1 Then
            MessageBox.Show("In this session, you can input the HTML value and view the corresponding colours and RGB values. The input has been preset for two colours in order to allow a comparison between the corresponding background and foreground views.", "#HTML")
        End If
    End Sub
End Class
