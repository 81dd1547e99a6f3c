<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.TextBox2 = New System.Windows.Forms.TextBox
    Me.TextBox3 = New System.Windows.Forms.TextBox
    Me.TextBox4 = New System.Windows.Forms.TextBox
    Me.TextBox5 = New System.Windows.Forms.TextBox
    Me.Label3 = New System.Windows.Forms.Label
    Me.PictureBox3 = New System.Windows.Forms.PictureBox
    Me.PictureBox4 = New System.Windows.Forms.PictureBox
    Me.PictureBox5 = New System.Windows.Forms.PictureBox
    Me.PictureBox6 = New System.Windows.Forms.PictureBox
    Me.PictureBox7 = New System.Windows.Forms.PictureBox
    Me.PictureBox8 = New System.Windows.Forms.PictureBox
    Me.mainMenu1 = New System.Windows.Forms.MainMenu
    Me.SuspendLayout()
    '
    'TextBox1
    '
    Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TextBox1.Location = New System.Drawing.Point(1, 1)
    Me.TextBox1.Multiline = True
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(238, 120)
    Me.TextBox1.TabIndex = 0
    '
    'PictureBox1
    '
    Me.PictureBox1.BackColor = System.Drawing.Color.Silver
    Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(232, 114)
    '
    'PictureBox2
    '
    Me.PictureBox2.BackColor = System.Drawing.Color.Black
    Me.PictureBox2.Location = New System.Drawing.Point(66, 32)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(100, 50)
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.Label1.Location = New System.Drawing.Point(148, 125)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(60, 16)
    Me.Label1.Text = "# Sfondo"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.Label2.Location = New System.Drawing.Point(32, 124)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(60, 16)
    Me.Label2.Text = "# 1°piano"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'TextBox2
    '
    Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.TextBox2.Location = New System.Drawing.Point(179, 144)
    Me.TextBox2.MaxLength = 6
    Me.TextBox2.Multiline = True
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(57, 20)
    Me.TextBox2.TabIndex = 33
    Me.TextBox2.Text = "000000"
    Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox3
    '
    Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.TextBox3.Location = New System.Drawing.Point(4, 144)
    Me.TextBox3.MaxLength = 6
    Me.TextBox3.Multiline = True
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New System.Drawing.Size(57, 20)
    Me.TextBox3.TabIndex = 42
    Me.TextBox3.Text = "000000"
    Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox4
    '
    Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
    Me.TextBox4.Location = New System.Drawing.Point(27, 168)
    Me.TextBox4.MaxLength = 6
    Me.TextBox4.Multiline = True
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.ReadOnly = True
    Me.TextBox4.Size = New System.Drawing.Size(70, 18)
    Me.TextBox4.TabIndex = 44
    Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox5
    '
    Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
    Me.TextBox5.Location = New System.Drawing.Point(143, 168)
    Me.TextBox5.MaxLength = 6
    Me.TextBox5.Multiline = True
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.ReadOnly = True
    Me.TextBox5.Size = New System.Drawing.Size(70, 18)
    Me.TextBox5.TabIndex = 45
    Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.Label3.Location = New System.Drawing.Point(100, 168)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(40, 18)
    Me.Label3.Text = "R G B"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'PictureBox3
    '
    Me.PictureBox3.BackColor = System.Drawing.Color.Silver
    Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
    Me.PictureBox3.Location = New System.Drawing.Point(124, 144)
    Me.PictureBox3.Name = "PictureBox3"
    Me.PictureBox3.Size = New System.Drawing.Size(53, 20)
    Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    '
    'PictureBox4
    '
    Me.PictureBox4.BackColor = System.Drawing.Color.Silver
    Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
    Me.PictureBox4.Location = New System.Drawing.Point(124, 144)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(53, 20)
    Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox4.Visible = False
    '
    'PictureBox5
    '
    Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
    Me.PictureBox5.Location = New System.Drawing.Point(63, 144)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(53, 20)
    Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox5.Visible = False
    '
    'PictureBox6
    '
    Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
    Me.PictureBox6.Location = New System.Drawing.Point(63, 144)
    Me.PictureBox6.Name = "PictureBox6"
    Me.PictureBox6.Size = New System.Drawing.Size(53, 20)
    Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    '
    'PictureBox7
    '
    Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
    Me.PictureBox7.Location = New System.Drawing.Point(13, 230)
    Me.PictureBox7.Name = "PictureBox7"
    Me.PictureBox7.Size = New System.Drawing.Size(26, 26)
    Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    '
    'PictureBox8
    '
    Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
    Me.PictureBox8.Location = New System.Drawing.Point(203, 230)
    Me.PictureBox8.Name = "PictureBox8"
    Me.PictureBox8.Size = New System.Drawing.Size(26, 26)
    Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    '
    'Form3
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.AutoScroll = True
    Me.BackColor = System.Drawing.Color.Silver
    Me.ClientSize = New System.Drawing.Size(240, 268)
    Me.ControlBox = False
    Me.Controls.Add(Me.PictureBox8)
    Me.Controls.Add(Me.PictureBox7)
    Me.Controls.Add(Me.PictureBox6)
    Me.Controls.Add(Me.PictureBox5)
    Me.Controls.Add(Me.PictureBox4)
    Me.Controls.Add(Me.PictureBox3)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.TextBox5)
    Me.Controls.Add(Me.TextBox4)
    Me.Controls.Add(Me.TextBox3)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.PictureBox2)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.TextBox1)
    Me.KeyPreview = True
    Me.Menu = Me.mainMenu1
    Me.MinimizeBox = False
    Me.Name = "Form3"
    Me.Text = "#HTML"
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
End Class
