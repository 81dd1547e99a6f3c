<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Richiesto da Progettazione Windows Form.
    Private components As System.ComponentModel.IContainer

    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(137, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.Text = "RAL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = "1"
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ComboBox2.Items.Add("1000")
        Me.ComboBox2.Items.Add("1001")
        Me.ComboBox2.Items.Add("1002")
        Me.ComboBox2.Items.Add("1003")
        Me.ComboBox2.Items.Add("1004")
        Me.ComboBox2.Items.Add("1005")
        Me.ComboBox2.Items.Add("1006")
        Me.ComboBox2.Items.Add("1007")
        Me.ComboBox2.Items.Add("1011")
        Me.ComboBox2.Items.Add("1012")
        Me.ComboBox2.Items.Add("1013")
        Me.ComboBox2.Items.Add("1014")
        Me.ComboBox2.Items.Add("1015")
        Me.ComboBox2.Items.Add("1016")
        Me.ComboBox2.Items.Add("1017")
        Me.ComboBox2.Items.Add("1018")
        Me.ComboBox2.Items.Add("1019")
        Me.ComboBox2.Items.Add("1020")
        Me.ComboBox2.Items.Add("1021")
        Me.ComboBox2.Items.Add("1023")
        Me.ComboBox2.Items.Add("1024")
        Me.ComboBox2.Items.Add("1027")
        Me.ComboBox2.Items.Add("1028")
        Me.ComboBox2.Items.Add("1032")
        Me.ComboBox2.Items.Add("1033")
        Me.ComboBox2.Items.Add("1034")
        Me.ComboBox2.Items.Add("2000")
        Me.ComboBox2.Items.Add("2001")
        Me.ComboBox2.Items.Add("2002")
        Me.ComboBox2.Items.Add("2003")
        Me.ComboBox2.Items.Add("2004")
        Me.ComboBox2.Items.Add("2008")
        Me.ComboBox2.Items.Add("2009")
        Me.ComboBox2.Items.Add("2010")
        Me.ComboBox2.Items.Add("2011")
        Me.ComboBox2.Items.Add("2012")
        Me.ComboBox2.Items.Add("3000")
        Me.ComboBox2.Items.Add("3001")
        Me.ComboBox2.Items.Add("3002")
        Me.ComboBox2.Items.Add("3003")
        Me.ComboBox2.Items.Add("3004")
        Me.ComboBox2.Items.Add("3005")
        Me.ComboBox2.Items.Add("3007")
        Me.ComboBox2.Items.Add("3009")
        Me.ComboBox2.Items.Add("3011")
        Me.ComboBox2.Items.Add("3012")
        Me.ComboBox2.Items.Add("3013")
        Me.ComboBox2.Items.Add("3014")
        Me.ComboBox2.Items.Add("3015")
        Me.ComboBox2.Items.Add("3016")
        Me.ComboBox2.Items.Add("3017")
        Me.ComboBox2.Items.Add("3018")
        Me.ComboBox2.Items.Add("3020")
        Me.ComboBox2.Items.Add("3022")
        Me.ComboBox2.Items.Add("3027")
        Me.ComboBox2.Items.Add("3031")
        Me.ComboBox2.Items.Add("4001")
        Me.ComboBox2.Items.Add("4002")
        Me.ComboBox2.Items.Add("4003")
        Me.ComboBox2.Items.Add("4004")
        Me.ComboBox2.Items.Add("4005")
        Me.ComboBox2.Items.Add("4006")
        Me.ComboBox2.Items.Add("4007")
        Me.ComboBox2.Items.Add("4008")
        Me.ComboBox2.Items.Add("4009")
        Me.ComboBox2.Items.Add("4010")
        Me.ComboBox2.Items.Add("5000")
        Me.ComboBox2.Items.Add("5001")
        Me.ComboBox2.Items.Add("5002")
        Me.ComboBox2.Items.Add("5003")
        Me.ComboBox2.Items.Add("5004")
        Me.ComboBox2.Items.Add("5005")
        Me.ComboBox2.Items.Add("5007")
        Me.ComboBox2.Items.Add("5008")
        Me.ComboBox2.Items.Add("5009")
        Me.ComboBox2.Items.Add("5010")
        Me.ComboBox2.Items.Add("5011")
        Me.ComboBox2.Items.Add("5012")
        Me.ComboBox2.Items.Add("5013")
        Me.ComboBox2.Items.Add("5014")
        Me.ComboBox2.Items.Add("5015")
        Me.ComboBox2.Items.Add("5017")
        Me.ComboBox2.Items.Add("5018")
        Me.ComboBox2.Items.Add("5019")
        Me.ComboBox2.Items.Add("5020")
        Me.ComboBox2.Items.Add("5021")
        Me.ComboBox2.Items.Add("5022")
        Me.ComboBox2.Items.Add("5023")
        Me.ComboBox2.Items.Add("5024")
        Me.ComboBox2.Items.Add("6000")
        Me.ComboBox2.Items.Add("6001")
        Me.ComboBox2.Items.Add("6002")
        Me.ComboBox2.Items.Add("6003")
        Me.ComboBox2.Items.Add("6004")
        Me.ComboBox2.Items.Add("6005")
        Me.ComboBox2.Items.Add("6006")
        Me.ComboBox2.Items.Add("6007")
        Me.ComboBox2.Items.Add("6008")
        Me.ComboBox2.Items.Add("6009")
        Me.ComboBox2.Items.Add("6010")
        Me.ComboBox2.Items.Add("6011")
        Me.ComboBox2.Items.Add("6012")
        Me.ComboBox2.Items.Add("6013")
        Me.ComboBox2.Items.Add("6014")
        Me.ComboBox2.Items.Add("6015")
        Me.ComboBox2.Items.Add("6016")
        Me.ComboBox2.Items.Add("6017")
        Me.ComboBox2.Items.Add("6018")
        Me.ComboBox2.Items.Add("6019")
        Me.ComboBox2.Items.Add("6020")
        Me.ComboBox2.Items.Add("6021")
        Me.ComboBox2.Items.Add("6022")
        Me.ComboBox2.Items.Add("6024")
        Me.ComboBox2.Items.Add("6025")
        Me.ComboBox2.Items.Add("6026")
        Me.ComboBox2.Items.Add("6027")
        Me.ComboBox2.Items.Add("6028")
        Me.ComboBox2.Items.Add("6029")
        Me.ComboBox2.Items.Add("6032")
        Me.ComboBox2.Items.Add("6033")
        Me.ComboBox2.Items.Add("6034")
        Me.ComboBox2.Items.Add("7000")
        Me.ComboBox2.Items.Add("7001")
        Me.ComboBox2.Items.Add("7002")
        Me.ComboBox2.Items.Add("7003")
        Me.ComboBox2.Items.Add("7004")
        Me.ComboBox2.Items.Add("7005")
        Me.ComboBox2.Items.Add("7006")
        Me.ComboBox2.Items.Add("7008")
        Me.ComboBox2.Items.Add("7009")
        Me.ComboBox2.Items.Add("7010")
        Me.ComboBox2.Items.Add("7011")
        Me.ComboBox2.Items.Add("7012")
        Me.ComboBox2.Items.Add("7013")
        Me.ComboBox2.Items.Add("7015")
        Me.ComboBox2.Items.Add("7016")
        Me.ComboBox2.Items.Add("7021")
        Me.ComboBox2.Items.Add("7022")
        Me.ComboBox2.Items.Add("7023")
        Me.ComboBox2.Items.Add("7024")
        Me.ComboBox2.Items.Add("7026")
        Me.ComboBox2.Items.Add("7030")
        Me.ComboBox2.Items.Add("7031")
        Me.ComboBox2.Items.Add("7032")
        Me.ComboBox2.Items.Add("7033")
        Me.ComboBox2.Items.Add("7034")
        Me.ComboBox2.Items.Add("7035")
        Me.ComboBox2.Items.Add("7036")
        Me.ComboBox2.Items.Add("7037")
        Me.ComboBox2.Items.Add("7038")
        Me.ComboBox2.Items.Add("7039")
        Me.ComboBox2.Items.Add("7040")
        Me.ComboBox2.Items.Add("7042")
        Me.ComboBox2.Items.Add("7043")
        Me.ComboBox2.Items.Add("7044")
        Me.ComboBox2.Items.Add("7045")
        Me.ComboBox2.Items.Add("7046")
        Me.ComboBox2.Items.Add("7047")
        Me.ComboBox2.Items.Add("8000")
        Me.ComboBox2.Items.Add("8001")
        Me.ComboBox2.Items.Add("8002")
        Me.ComboBox2.Items.Add("8003")
        Me.ComboBox2.Items.Add("8004")
        Me.ComboBox2.Items.Add("8007")
        Me.ComboBox2.Items.Add("8008")
        Me.ComboBox2.Items.Add("8011")
        Me.ComboBox2.Items.Add("8012")
        Me.ComboBox2.Items.Add("8014")
        Me.ComboBox2.Items.Add("8015")
        Me.ComboBox2.Items.Add("8016")
        Me.ComboBox2.Items.Add("8017")
        Me.ComboBox2.Items.Add("8019")
        Me.ComboBox2.Items.Add("8022")
        Me.ComboBox2.Items.Add("8023")
        Me.ComboBox2.Items.Add("8024")
        Me.ComboBox2.Items.Add("8025")
        Me.ComboBox2.Items.Add("8028")
        Me.ComboBox2.Items.Add("9001")
        Me.ComboBox2.Items.Add("9002")
        Me.ComboBox2.Items.Add("9003")
        Me.ComboBox2.Items.Add("9004")
        Me.ComboBox2.Items.Add("9005")
        Me.ComboBox2.Items.Add("9006")
        Me.ComboBox2.Items.Add("9007")
        Me.ComboBox2.Items.Add("9010")
        Me.ComboBox2.Items.Add("9011")
        Me.ComboBox2.Items.Add("9016")
        Me.ComboBox2.Items.Add("9017")
        Me.ComboBox2.Items.Add("9018")
        Me.ComboBox2.Location = New System.Drawing.Point(137, 104)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox2.TabIndex = 7
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(137, 127)
        Me.HScrollBar1.Maximum = 198
        Me.HScrollBar1.Minimum = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(100, 19)
        Me.HScrollBar1.TabIndex = 8
        Me.HScrollBar1.Value = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(4, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 14)
        Me.Label3.Text = "R G B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.Location = New System.Drawing.Point(4, 102)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(29, 19)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox2.Location = New System.Drawing.Point(39, 102)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(29, 19)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox3.Location = New System.Drawing.Point(74, 102)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(29, 19)
        Me.TextBox3.TabIndex = 12
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox4.Location = New System.Drawing.Point(3, 144)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(100, 19)
        Me.TextBox4.TabIndex = 13
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(4, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 14)
        Me.Label4.Text = "HTML"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox5.Location = New System.Drawing.Point(4, 183)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(232, 19)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(234, 14)
        Me.Label5.Text = "Colore"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBox6.Location = New System.Drawing.Point(1, 1)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(238, 79)
        Me.TextBox6.TabIndex = 19
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(232, 73)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(4, 230)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(210, 230)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "RAL"
        Me.ResumeLayout(False)

    End Sub

End Class
