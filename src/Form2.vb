''' <summary>
''' Implements an RGB/CMY colour mixer form. Three track bars set the red, green and blue channels,
''' and each change runs colora. colora derives the CMY percentages and the hex code from those
''' channels, fills the text boxes according to the selected radio button, and paints the preview
''' box. The two radio buttons only swap labels and box roles before calling colora again. The
''' resize handler repositions every control, with one layout for a portrait screen and another for
''' a landscape one.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Current channel values taken from the track bars; colora passes them to Color.FromArgb,
    ''' which accepts only 0 to 255.
    ''' </summary>
    Public R1 As Integer
    Public G1 As Integer
    Public B1 As Integer

    ''' <summary>
    ''' CMY percentages derived in colora. R1 = 0 gives 100 and R1 = 255 gives 0.
    ''' </summary>
    Public C1 As Double
    Public M1 As Double
    Public Y1 As Double

    ''' <summary>
    ''' Two-digit uppercase hex strings for each channel, concatenated into the #RRGGBB code.
    ''' </summary>
    Public XR As String
    Public XG As String
    Public XB As String

    Private Sub colora()
        ' Each CMY component is the inverse of its RGB channel scaled to a percentage. For
        ' example, R1 = 128 gives (1 - 0.50196) * 100, about 49.8. The Double is shown unrounded.
        C1 = (1 - R1 / 255) * 100
        M1 = (1 - G1 / 255) * 100
        Y1 = (1 - B1 / 255) * 100
        'RGB
        If RadioButton1.Checked = True Then TextBox1.Text = R1
        If RadioButton1.Checked = True Then TextBox2.Text = G1
        If RadioButton1.Checked = True Then TextBox3.Text = B1
        'CMY
        If RadioButton1.Checked = True Then TextBox7.Text = C1
        If RadioButton1.Checked = True Then TextBox6.Text = M1
        If RadioButton1.Checked = True Then TextBox5.Text = Y1

        ' In CMY mode the two groups trade places, so boxes 1 to 3 show the percentages and boxes
        ' 7, 6 and 5 show R, G and B.
        If RadioButton2.Checked = True Then TextBox1.Text = C1
        If RadioButton2.Checked = True Then TextBox2.Text = M1
        If RadioButton2.Checked = True Then TextBox3.Text = Y1
        If RadioButton2.Checked = True Then TextBox7.Text = R1
        If RadioButton2.Checked = True Then TextBox6.Text = G1
        If RadioButton2.Checked = True Then TextBox5.Text = B1

        ' Hex gives one digit for values below 16, so a leading zero is added. For example, R1 =
        ' 10 gives "A" and then "0A", while 255 gives "FF" unchanged.
        If Len(Hex(R1)) = 1 Then XR = "0" + Hex(R1)
        If Len(Hex(R1)) = 2 Then XR = Hex(R1)
        If Len(Hex(G1)) = 1 Then XG = "0" + Hex(G1)
        If Len(Hex(G1)) = 2 Then XG = Hex(G1)
        If Len(Hex(B1)) = 1 Then XB = "0" + Hex(B1)
        If Len(Hex(B1)) = 2 Then XB = Hex(B1)

        ' Builds the HTML colour code, for example "#0A80FF".
        TextBox8.Text = "#" + XR + XG + XB
        Me.PictureBox1.BackColor = Color.FromArgb(R1, G1, B1)

    End Sub
    ''' <summary>
    ''' Each track bar updates only its own channel, then recomputes everything from all three
    ''' stored channels.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        R1 = TrackBar1.Value
        colora()
    End Sub
    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        G1 = TrackBar2.Value
        colora()
    End Sub
    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        B1 = TrackBar3.Value
        colora()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        ' Clears the other option so the two modes stay exclusive, then recolours and relabels the
        ' rows for RGB before refreshing the values.
        RadioButton2.Checked = False
        Me.Label1.BackColor = Color.FromArgb(255, 128, 128)
        Me.Label2.BackColor = Color.FromArgb(128, 255, 128)
        Me.Label3.BackColor = Color.FromArgb(128, 128, 255)
        Me.Label1.Text = "R"
        Me.Label2.Text = "G"
        Me.Label3.Text = "B"
        Me.Label4.Text = "C%"
        Me.Label5.Text = "M%"
        Me.Label6.Text = "Y%"
        colora()
    End Sub
    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        ' Mirror of the RGB handler: the first rows get cyan, magenta and yellow tints and the "%"
        ' labels, while the lower labels become R, G and B.
        RadioButton1.Checked = False
        Me.Label1.BackColor = Color.FromArgb(128, 255, 255)
        Me.Label2.BackColor = Color.FromArgb(255, 128, 255)
        Me.Label3.BackColor = Color.FromArgb(255, 255, 128)
        Me.Label1.Text = "C%"
        Me.Label2.Text = "M%"
        Me.Label3.Text = "Y%"
        Me.Label4.Text = "R"
        Me.Label5.Text = "G"
        Me.Label6.Text = "B"
        colora()
    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts at black with RGB mode selected.
        R1 = 0
        G1 = 0
        B1 = 0

        Me.PictureBox1.BackColor = Color.FromArgb(R1, G1, B1)
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        Me.Label1.BackColor = Color.FromArgb(255, 128, 128)
        Me.Label2.BackColor = Color.FromArgb(128, 255, 128)
        Me.Label3.BackColor = Color.FromArgb(128, 128, 255)
        Me.Label1.Text = "R"
        Me.Label2.Text = "G"
        Me.Label3.Text = "B"
        Me.Label3.Text = "B"
        Me.Label4.Text = "C%"
        Me.Label5.Text = "M%"
        Me.Label6.Text = "Y%"

        ' The boxes are filled by hand to match black (RGB 0, CMY 100). Setting the track bars to
        ' 0 below raises ValueChanged only if their values actually change, so colora may not run
        ' here.
        Me.TextBox1.Text = "0"
        Me.TextBox2.Text = "0"
        Me.TextBox3.Text = "0"
        Me.TextBox5.Text = "100"
        Me.TextBox6.Text = "100"
        Me.TextBox7.Text = "100"

        Me.TrackBar1.Value = 0
        Me.TrackBar2.Value = 0
        Me.TrackBar3.Value = 0
    End Sub
    Private Sub Form2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim W As Integer
        Dim H As Integer
        Dim portraitY As Integer
        Dim landscapeX As Integer
        Dim portraitX As Integer
        ' The form size is divided by a reference size, 240 by 268 for portrait and 320 by 188 for
        ' landscape. The result is then multiplied into fixed design coordinates.
        W = Me.Width
        H = Me.Height
        ' Assigning the Double quotient to an Integer rounds it. For example, W = 480 gives 2, W =
        ' 300 gives 1 (from 1.25), and anything under half the reference gives 0, which stacks the
        ' controls at the origin.
        portraitX = W / 240
        portraitY = H / 268
        landscapeX = W / 320
        Dim landscapeY As Integer
        landscapeY = H / 188
        ' The orientation comes from the primary screen's bounds, not from the form's own shape.
        If (Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width) Then
            ' In portrait, the CMY/hex row sits below the sliders and the two mode buttons sit
            ' under it.
            TextBox4.Location = New Point(1 * portraitX, 1 * portraitY)
            PictureBox1.Location = New Point(4 * portraitX, 4 * portraitY)
            Label1.Location = New Point(3 * portraitX, 98 * portraitY)
            Label2.Location = New Point(3 * portraitX, 130 * portraitY)
            Label3.Location = New Point(3 * portraitX, 164 * portraitY)
            Label4.Location = New Point(4 * portraitX, 186 * portraitY)
            Label5.Location = New Point(44 * portraitX, 186 * portraitY)
            Label6.Location = New Point(84 * portraitX, 186 * portraitY)
            Label7.Location = New Point(166 * portraitX, 186 * portraitY)
            TextBox1.Location = New Point(32 * portraitX, 96 * portraitY)
            TextBox2.Location = New Point(32 * portraitX, 128 * portraitY)
            TextBox3.Location = New Point(32 * portraitX, 162 * portraitY)
            TextBox7.Location = New Point(4 * portraitX, 203 * portraitY)
            TextBox6.Location = New Point(44 * portraitX, 203 * portraitY)
            TextBox5.Location = New Point(84 * portraitX, 203 * portraitY)
            TextBox8.Location = New Point(166 * portraitX, 203 * portraitY)
            RadioButton1.Location = New Point(9 * portraitX, 227 * portraitY)
            RadioButton2.Location = New Point(71 * portraitX, 227 * portraitY)
            TrackBar1.Location = New Point(71 * portraitX, 86 * portraitY)
            TrackBar2.Location = New Point(71 * portraitX, 118 * portraitY)
            TrackBar3.Location = New Point(71 * portraitX, 152 * portraitY)
            PictureBox2.Location = New Point(166 * portraitX, 227 * portraitY)
            PictureBox3.Location = New Point(210 * portraitX, 227 * portraitY)
        Else
            ' In landscape, the secondary value boxes, labels, mode buttons, hex box and the two
            ' picture buttons move to a column on the right.
            TextBox4.Location = New Point(1 * landscapeX, 1 * landscapeY)
            PictureBox1.Location = New Point(4 * landscapeX, 4 * landscapeY)
            Label1.Location = New Point(3 * landscapeX, 96 * landscapeY)
            Label2.Location = New Point(3 * landscapeX, 128 * landscapeY)
            Label3.Location = New Point(3 * landscapeX, 162 * landscapeY)
            Label4.Location = New Point(242 * landscapeX, 6 * landscapeY)
            Label5.Location = New Point(242 * landscapeX, 30 * landscapeY)
            Label6.Location = New Point(242 * landscapeX, 56 * landscapeY)
            Label7.Location = New Point(240 * landscapeX, 118 * landscapeY)
            TextBox1.Location = New Point(32 * landscapeX, 94 * landscapeY)
            TextBox2.Location = New Point(32 * landscapeX, 126 * landscapeY)
            TextBox3.Location = New Point(32 * landscapeX, 160 * landscapeY)
            TextBox7.Location = New Point(282 * landscapeX, 2 * landscapeY)
            TextBox6.Location = New Point(282 * landscapeX, 26 * landscapeY)
            TextBox5.Location = New Point(282 * landscapeX, 50 * landscapeY)
            TextBox8.Location = New Point(240 * landscapeX, 137 * landscapeY)
            RadioButton1.Location = New Point(258 * landscapeX, 74 * landscapeY)
            RadioButton2.Location = New Point(258 * landscapeX, 96 * landscapeY)
            TrackBar1.Location = New Point(71 * landscapeX, 84 * landscapeY)
            TrackBar2.Location = New Point(71 * landscapeX, 116 * landscapeY)
            TrackBar3.Location = New Point(71 * landscapeX, 150 * landscapeY)
            PictureBox2.Location = New Point(249 * landscapeX, 160 * landscapeY)
            PictureBox3.Location = New Point(282 * landscapeX, 160 * landscapeY)
        End If
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The first picture box acts as the close button.
        Me.Close()
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' The help text is chosen by flags on Form6. Form6.it = 1 shows the Italian message and
        ' Form6.ing = 1 the English one. Both are shown in turn if both flags are 1, and nothing
        ' is shown if neither is.
        If Form6.it = 1 Then
            MessageBox.Show("In questa sessione, dopo aver scelto la tipologia di visualizzazione,è possibile miscelare i colori RGB o CMY. Oltre al colore viene visualizzato anche il codice #HTML.", "RGB - CMY")
        End If
        If Form6.ing = 1 Then
            MessageBox.Show("In this session, after having selected the type of screen view, it is possible to blend the colours RGB or CMY. Together with the colour, also the #HTML code will be displayed.", "RGB - CMY")
        End If
    End Sub
End Class
