''' <summary>
''' Drives the four colour screens through their default instances: RAL, the RGB/CMY mixer, HTML
''' codes and Pantone. Setting SelectedIndex, Value or Text directly fires each screen's change
''' handlers. Picture-box buttons are fired through Ui.Raise, because their handlers hang on mouse
''' or click events. The menu's language flags decide which captions and names are expected, and
''' each screen reads them when its handler runs. Help and close are checked on every screen in both
''' languages.
''' </summary>
Public Class ScreenTests

    <Fact>
    Public Sub RalListAndScrollBarShowTheSameColour()
        Ui.Run(Sub()
                   Dim ral = Ui.Open(Ui.Forms.Form1)
                   ral.ComboBox2.SelectedIndex = 26
                   ' The channel boxes hold a leading space. The hex box is 221, 113, 0 written as
                   ' DD, 71, 00.
                   Assert.Equal({"2000", " 221", " 113", " 0", "#DD7100", "Arancio giallo"},
                                {ral.ral, ral.TextBox1.Text, ral.TextBox2.Text, ral.TextBox3.Text, ral.TextBox4.Text, ral.TextBox5.Text})
                   Assert.Equal(Color.FromArgb(221, 113, 0), ral.PictureBox1.BackColor)
                   ' The scroll bar runs one ahead of the list index: index 26 is Value 27, and
                   ' Value 68 selects index 67.
                   Assert.Equal(27, ral.HScrollBar1.Value)

                   ral.HScrollBar1.Value = 68
                   Assert.Equal({"5001", "#044662"}, {ral.ral, ral.TextBox4.Text})
                   Assert.Equal(67, ral.ComboBox2.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub MixerShowsTheCodeAndSwapsRgbWithCmy()
        Ui.Run(Sub()
                   Dim mixer = Ui.Open(Ui.Forms.Form2)
                   mixer.TrackBar1.Value = 255
                   mixer.TrackBar2.Value = 10
                   ' 255, 10 and 0 become FF, 0A and 00.
                   Assert.Equal("#FF0A00", mixer.TextBox8.Text)
                   Assert.Equal(Color.FromArgb(255, 10, 0), mixer.PictureBox1.BackColor)
                   Dim upper = Function() {mixer.TextBox1.Text, mixer.TextBox2.Text, mixer.TextBox3.Text, mixer.Label1.Text}
                   Dim lower = Function() {mixer.TextBox7.Text, mixer.TextBox6.Text, mixer.TextBox5.Text, mixer.Label4.Text}
                   Dim rgb = {"255", "10", "0"}
                   ' CMY is the percentage complement of RGB: for the value 10 it is (1 - 10/255)
                   ' * 100, about 96.08. The same expression and CStr are used so that the string
                   ' matches the screen's formatting exactly.
                   Dim cmy = {"0", CStr((1 - 10 / 255) * 100), "100"}

                   ' RadioButton2 moves the CMY values into the upper boxes and RGB into the lower
                   ' ones; RadioButton1 swaps them back.
                   mixer.RadioButton2.PerformClick()
                   Assert.Equal(cmy.Concat({"C%"}), upper())
                   Assert.Equal(rgb.Concat({"R"}), lower())
                   mixer.RadioButton1.PerformClick()
                   Assert.Equal(rgb.Concat({"R"}), upper())
                   Assert.Equal(cmy.Concat({"C%"}), lower())
               End Sub)
    End Sub

    <Fact>
    Public Sub HtmlCodesColourTheSwatches()
        Ui.Run(Sub()
                   Dim html = Ui.Open(Ui.Forms.Form3)
                   html.TextBox3.Text = "FF8000"
                   ' PictureBox6 applies TextBox3 to PictureBox2, with the decimal values shown in
                   ' TextBox4. PictureBox3 applies TextBox2 to PictureBox1, with the values in
                   ' TextBox5.
                   Ui.Raise(html.PictureBox6, "OnMouseUp")
                   Assert.Equal(Color.FromArgb(255, 128, 0), html.PictureBox2.BackColor)
                   html.TextBox2.Text = "00FF80"
                   Ui.Raise(html.PictureBox3, "OnMouseUp")
                   Assert.Equal(Color.FromArgb(0, 255, 128), html.PictureBox1.BackColor)
                   Assert.Equal({"255 128 0", "0 255 128"}, {html.TextBox4.Text, html.TextBox5.Text})

                   ' Each box is applied while the other holds an invalid code, so this shows that
                   ' an apply button reads only its own box.
                   html.TextBox3.Text = "FF80"
                   html.TextBox2.Text = "0000FF"
                   Ui.Raise(html.PictureBox3, "OnMouseUp")
                   html.TextBox2.Text = "FF800G"
                   html.TextBox3.Text = "00FF00"
                   Ui.Raise(html.PictureBox6, "OnMouseUp")
                   ' ToArgb is compared because a named Color such as Blue is not equal to the
                   ' same value built with FromArgb.
                   Assert.Equal({Color.Blue.ToArgb(), Color.Lime.ToArgb()}, {html.PictureBox1.BackColor.ToArgb(), html.PictureBox2.BackColor.ToArgb()})
                   ' TextBox2 is expected to show the last applied code again, not the "FF800G"
                   ' typed after it.
                   Assert.Equal({"0000FF", "0 0 255"}, {html.TextBox2.Text, html.TextBox5.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub HtmlRejectsAWrongCodeAndChangesNothing()
        Ui.Run(Sub()
                   Dim html = Ui.Open(Ui.Forms.Form3)
                   ' "FF80" is too short and "FF800G" is not hex. Each is tried with both apply
                   ' buttons, and the Black and White defaults must survive.
                   For Each bad In {"FF80", "FF800G"}
                       For Each apply As Control In {html.PictureBox3, html.PictureBox6}
                           html.TextBox2.Text = bad
                           html.TextBox3.Text = bad
                           Dim boxes = Ui.Modals(Sub() Ui.Raise(apply, "OnMouseUp"))
                           Assert.Equal({"Errore"}, boxes.Select(Function(f) f.Text))
                           Assert.Equal({Color.Black.ToArgb(), Color.White.ToArgb()}, {html.PictureBox1.BackColor.ToArgb(), html.PictureBox2.BackColor.ToArgb()})
                           Assert.Equal("255 255 255", html.TextBox4.Text)
                       Next
                   Next
                   ' Switching to English around a single bad apply shows that the error caption
                   ' follows the flags at the moment of the click.
                   Ui.Raise(Ui.Menu.PictureBox16, "OnClick")
                   Dim english = Ui.Modals(Sub() Ui.Raise(html.PictureBox3, "OnMouseUp"))
                   Ui.Raise(Ui.Menu.PictureBox15, "OnClick")
                   Assert.Equal({"Error"}, english.Select(Function(f) f.Text))
               End Sub)
    End Sub

    <Fact>
    Public Sub PantoneListAndScrollBarAgree()
        Ui.Run(Sub()
                   Dim pantone = Ui.Open(Ui.Forms.Form5)
                   pantone.ComboBox1.SelectedItem = "186"
                   ' Item "186" gives 206, 17, 38, shown as #CE1126.
                   Assert.Equal({"206", "17", "38", "#CE1126"}, {pantone.TextBox2.Text, pantone.TextBox3.Text, pantone.TextBox4.Text, pantone.TextBox5.Text})
                   Assert.Equal(Color.FromArgb(206, 17, 38), pantone.PictureBox1.BackColor)
                   Assert.Equal(pantone.ComboBox1.SelectedIndex + 1, pantone.HScrollBar1.Value)

                   pantone.HScrollBar1.Value = 1
                   Assert.Equal({"80", "#F4ED7C"}, {pantone.ComboBox1.SelectedItem, pantone.TextBox5.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub PantoneEntriesWithNearLabelsKeepTheirOwnColour()
        Ui.Run(Sub()
                   Dim pantone = Ui.Open(Ui.Forms.Form5)
                   ' The keys are list indexes of labels where one is a prefix of the other, 328
                   ' and 3285, or 136 and 1365. Each pick must keep its own RGB values whether it
                   ' is reached from the list or from the scroll bar.
                   Dim picks As New Dictionary(Of Integer, String) From {
                       {385, "328 0 119 112"}, {387, "3285 0 153 135"}, {47, "136 252 191 73"}, {48, "1365 252 186 94"}}
                   Dim shown = Function() String.Join(" ", pantone.pan, pantone.TextBox2.Text, pantone.TextBox3.Text, pantone.TextBox4.Text)
                   For Each index In picks.Keys
                       pantone.ComboBox1.SelectedIndex = index
                       Assert.Equal(picks(index), shown())
                       Assert.Equal(index + 1, pantone.HScrollBar1.Value)
                       ' Value is moved to 1 first so that setting index + 1 is a real change and
                       ' the scroll handler runs again.
                       pantone.HScrollBar1.Value = 1
                       pantone.HScrollBar1.Value = index + 1
                       Assert.Equal(picks(index), shown())
                       Assert.Equal(index, pantone.ComboBox1.SelectedIndex)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpSpeaksTheChosenLanguageAndCloseClosesTheScreen()
        Ui.Run(Sub()
                   Dim captions As New Dictionary(Of Form, String) From {
                       {Ui.Forms.Form1, "RAL"}, {Ui.Forms.Form2, "RGB - CMY"}, {Ui.Forms.Form3, "#HTML"}, {Ui.Forms.Form5, "Pantone"}}
                   For Each screen In captions.Keys
                       ' The HTML screen uses PictureBox8 and PictureBox7 for help and close,
                       ' while the other screens use PictureBox3 and PictureBox2.
                       Dim help = screen.Controls(If(TypeOf screen Is Global.TotalColor.Form3, "PictureBox8", "PictureBox3"))
                       Dim close = screen.Controls(If(TypeOf screen Is Global.TotalColor.Form3, "PictureBox7", "PictureBox2"))
                       Ui.Open(screen)
                       For Each language In {Ui.Menu.PictureBox16, Ui.Menu.PictureBox15}
                           Ui.Raise(language, "OnClick")
                           Dim text As String = Nothing
                           Dim boxes = Ui.Modals(Sub() Ui.Raise(help, "OnClick"), Sub(f) text = Ui.MessageText(f))
                           Assert.Equal({captions(screen)}, boxes.Select(Function(f) f.Text))
                           ' Ing = 1 means English is on, so the help text must be in the language
                           ' just chosen.
                           Assert.Contains(If(Ui.Menu.ing = 1, "In this session", "In questa sessione"), text)
                       Next
                       Ui.Raise(close, "OnClick")
                       Assert.True(screen.IsDisposed)
                   Next
               End Sub)
    End Sub
End Class
