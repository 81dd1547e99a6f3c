''' <summary>
''' Checks the menu form and the language flags that the screens read. At startup the menu must
''' become the main form with Italian on. Each of its picture buttons must open one screen as a
''' modal dialog, and the two language buttons must switch the flags. The about panel must open and
''' close, and the exit button must dispose the menu. Every test goes through Ui.Run, so all tests
''' share the program's default form instances on one thread.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub StartsOnTheMenuInItalian()
        Ui.Run(Sub()
                   Dim app = Global.TotalColor.My.MyProject.Application
                   Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                   ' The protected OnCreateMainForm is called by reflection, as the application
                   ' framework does at startup, so MainForm is set without starting a message
                   ' loop.
                   GetType(Global.TotalColor.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim main = app.GetType().GetProperty("MainForm", flags).GetValue(app)
                   Assert.Same(Ui.Menu, main)
                   ' Italian starts at 1 and English at 0; the menu's Load sets these flags when
                   ' Ui.Run shows it.
                   Assert.Equal(1, Ui.Menu.it)
                   Assert.Equal(0, Ui.Menu.ing)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsScreenAsADialog()
        Ui.Run(Sub()
                   Dim screens As New Dictionary(Of Control, Form) From {
                       {Ui.Menu.PictureBox1, Ui.Forms.Form1}, {Ui.Menu.PictureBox4, Ui.Forms.Form2},
                       {Ui.Menu.PictureBox2, Ui.Forms.Form3}, {Ui.Menu.PictureBox5, Ui.Forms.Form5}}
                   For Each button In screens.Keys
                       Dim modal As Boolean
                       ' Modals records each new visible form, reads Modal while that form is
                       ' still open, and then closes it. The one-element array therefore proves
                       ' that only the expected screen opened.
                       Dim shown = Ui.Modals(Sub() Ui.Raise(button, "OnMouseUp"), Sub(f) modal = f.Modal)
                       Assert.Equal(New Form() {screens(button)}, shown)
                       Assert.True(modal)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub LanguageSwitchReachesTheScreens()
        Ui.Run(Sub()
                   Ui.Raise(Ui.Menu.PictureBox16, "OnClick")
                   Assert.Equal({0, 1}, {Ui.Menu.it, Ui.Menu.ing})
                   Dim ral = Ui.Open(Ui.Forms.Form1)
                   ral.ComboBox2.SelectedIndex = 26
                   ' In English, index 26 gives code 2000 with the English name.
                   Assert.Equal({"2000", "Yellow orange"}, {ral.ral, ral.TextBox5.Text})
                   Dim html = Ui.Open(Ui.Forms.Form3)
                   Assert.Equal({"#ForeCol.", "#BakCol."}, {html.Label2.Text, html.Label1.Text})

                   Ui.Raise(Ui.Menu.PictureBox15, "OnClick")
                   Assert.Equal({1, 0}, {Ui.Menu.it, Ui.Menu.ing})
                   ' Closing disposes the default instance, so the next access through Forms
                   ' builds a fresh RAL screen for the Italian check.
                   ral.Close()
                   ral = Ui.Open(Ui.Forms.Form1)
                   ral.ComboBox2.SelectedIndex = 26
                   Assert.Equal("Arancio giallo", ral.TextBox5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutPanelOpensAndAnyClickOnItCloses()
        Ui.Run(Sub()
                   ' Before each closer is tried, the panel is reopened with PictureBox7, so each
                   ' of the four controls is tested on its own.
                   For Each closer As Control In {Ui.Menu.Panel1, Ui.Menu.Label2, Ui.Menu.Label3, Ui.Menu.PictureBox17}
                       Ui.Raise(Ui.Menu.PictureBox7, "OnClick")
                       Assert.True(Ui.Menu.Panel1.Visible)
                       Ui.Raise(closer, "OnClick")
                       Assert.False(Ui.Menu.Panel1.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMenu()
        Ui.Run(Sub()
                   Dim menu = Ui.Menu
                   Ui.Raise(menu.PictureBox6, "OnClick")
                   ' Later runs reach a new menu, because the VB default instance is recreated
                   ' once the old one is disposed.
                   Assert.True(menu.IsDisposed)
               End Sub)
    End Sub
End Class
