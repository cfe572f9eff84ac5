<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AiEncryptor1 = New AcceleratedIdeas.AIEncryptor(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GraphicsButton23 = New GraphicsButton()
        Me.GraphicsButton22 = New GraphicsButton()
        Me.GraphicsButton21 = New GraphicsButton()
        Me.GraphicsButton18 = New GraphicsButton()
        Me.GraphicsButton19 = New GraphicsButton()
        Me.GraphicsButton8 = New GraphicsButton()
        Me.GraphicsButton16 = New GraphicsButton()
        Me.GraphicsButton20 = New GraphicsButton()
        Me.GraphicsButton14 = New GraphicsButton()
        Me.GraphicsButton17 = New GraphicsButton()
        Me.GraphicsButton15 = New GraphicsButton()
        Me.GraphicsButton11 = New GraphicsButton()
        Me.GraphicsButton1 = New GraphicsButton()
        Me.GraphicsButton12 = New GraphicsButton()
        Me.GraphicsButton2 = New GraphicsButton()
        Me.GraphicsButton10 = New GraphicsButton()
        Me.GraphicsButton4 = New GraphicsButton()
        Me.GraphicsButton9 = New GraphicsButton()
        Me.GraphicsButton3 = New GraphicsButton()
        Me.GraphicsButton13 = New GraphicsButton()
        Me.GraphicsButton6 = New GraphicsButton()
        Me.GraphicsButton5 = New GraphicsButton()
        Me.GraphicsButton7 = New GraphicsButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog5 = New System.Windows.Forms.OpenFileDialog()
        Me.GraphicsButton24 = New GraphicsButton()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox2.Location = New System.Drawing.Point(108, 44)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(581, 66)
        Me.TextBox2.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox1.Location = New System.Drawing.Point(109, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(581, 22)
        Me.TextBox1.TabIndex = 10
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(5, 71)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Enable License"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Black
        Me.TextBox9.Enabled = False
        Me.TextBox9.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox9.Location = New System.Drawing.Point(641, 119)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(10, 22)
        Me.TextBox9.TabIndex = 28
        Me.TextBox9.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Black
        Me.TextBox10.Enabled = False
        Me.TextBox10.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox10.Location = New System.Drawing.Point(625, 119)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(10, 22)
        Me.TextBox10.TabIndex = 27
        Me.TextBox10.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Black
        Me.TextBox6.Enabled = False
        Me.TextBox6.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox6.Location = New System.Drawing.Point(609, 119)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(10, 22)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Black
        Me.TextBox7.Enabled = False
        Me.TextBox7.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox7.Location = New System.Drawing.Point(593, 119)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(10, 22)
        Me.TextBox7.TabIndex = 25
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Black
        Me.TextBox8.Enabled = False
        Me.TextBox8.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox8.Location = New System.Drawing.Point(577, 119)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(10, 22)
        Me.TextBox8.TabIndex = 24
        Me.TextBox8.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Black
        Me.TextBox5.Enabled = False
        Me.TextBox5.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox5.Location = New System.Drawing.Point(561, 119)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(10, 22)
        Me.TextBox5.TabIndex = 23
        Me.TextBox5.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Black
        Me.TextBox4.Enabled = False
        Me.TextBox4.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox4.Location = New System.Drawing.Point(545, 119)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(10, 22)
        Me.TextBox4.TabIndex = 22
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Black
        Me.TextBox3.Enabled = False
        Me.TextBox3.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox3.Location = New System.Drawing.Point(529, 119)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(10, 22)
        Me.TextBox3.TabIndex = 21
        Me.TextBox3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "L&icense Agreement:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "&Title Of Software:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(287, 340)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(39, 33)
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.m
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(649, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 19)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.x
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(688, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 34)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg, png, bmp|*.jpg;*.bmp;*.png"
        Me.OpenFileDialog1.Title = "Select Images"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select Folder Of Your Files"
        '
        'AiEncryptor1
        '
        Me.AiEncryptor1.FileDecryptExtension = "sbf"
        Me.AiEncryptor1.FileEncryptExtension = "sbfe"
        Me.AiEncryptor1.HashType = AcceleratedIdeas.AIEncryptor.AIHashTypes.HashSHA512
        Me.AiEncryptor1.InitVector = "@1B2c3D4e5F6g7H8"
        Me.AiEncryptor1.PassPhrase = "YOUR_PASSPHRASE"
        Me.AiEncryptor1.PassPhraseStrength = 5
        Me.AiEncryptor1.SaltValue = "SetupBox"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "mp3|*.mp3"
        Me.OpenFileDialog2.Title = "Select Music"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(11, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Background Images-->"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(11, 268)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Background Images Examples-->"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.GraphicsButton24)
        Me.Panel1.Controls.Add(Me.GraphicsButton23)
        Me.Panel1.Controls.Add(Me.GraphicsButton22)
        Me.Panel1.Controls.Add(Me.GraphicsButton21)
        Me.Panel1.Controls.Add(Me.GraphicsButton18)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.GraphicsButton19)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.GraphicsButton8)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.GraphicsButton16)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.GraphicsButton20)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.GraphicsButton14)
        Me.Panel1.Controls.Add(Me.GraphicsButton17)
        Me.Panel1.Controls.Add(Me.GraphicsButton15)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.GraphicsButton11)
        Me.Panel1.Controls.Add(Me.GraphicsButton1)
        Me.Panel1.Controls.Add(Me.GraphicsButton12)
        Me.Panel1.Controls.Add(Me.GraphicsButton2)
        Me.Panel1.Controls.Add(Me.GraphicsButton10)
        Me.Panel1.Controls.Add(Me.GraphicsButton4)
        Me.Panel1.Controls.Add(Me.GraphicsButton9)
        Me.Panel1.Controls.Add(Me.GraphicsButton3)
        Me.Panel1.Controls.Add(Me.GraphicsButton13)
        Me.Panel1.Controls.Add(Me.GraphicsButton6)
        Me.Panel1.Controls.Add(Me.GraphicsButton5)
        Me.Panel1.Controls.Add(Me.GraphicsButton7)
        Me.Panel1.Location = New System.Drawing.Point(19, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(696, 387)
        Me.Panel1.TabIndex = 31
        '
        'GraphicsButton23
        '
        Me.GraphicsButton23.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton23.BackgroundImage = CType(resources.GetObject("GraphicsButton23.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton23.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton23.FlatAppearance.BorderSize = 0
        Me.GraphicsButton23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton23.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton23.Location = New System.Drawing.Point(202, 147)
        Me.GraphicsButton23.Name = "GraphicsButton23"
        Me.GraphicsButton23.Size = New System.Drawing.Size(202, 38)
        Me.GraphicsButton23.TabIndex = 33
        Me.GraphicsButton23.Text = "Add Aditional file(*.exe) to open automaticlly at install"
        Me.GraphicsButton23.UseVisualStyleBackColor = False
        '
        'GraphicsButton22
        '
        Me.GraphicsButton22.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton22.BackgroundImage = CType(resources.GetObject("GraphicsButton22.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton22.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton22.FlatAppearance.BorderSize = 0
        Me.GraphicsButton22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton22.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton22.Location = New System.Drawing.Point(410, 147)
        Me.GraphicsButton22.Name = "GraphicsButton22"
        Me.GraphicsButton22.Size = New System.Drawing.Size(197, 38)
        Me.GraphicsButton22.TabIndex = 32
        Me.GraphicsButton22.Text = "Add Aditional file(*.bat) to open automaticlly at install"
        Me.GraphicsButton22.UseVisualStyleBackColor = False
        '
        'GraphicsButton21
        '
        Me.GraphicsButton21.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton21.BackgroundImage = CType(resources.GetObject("GraphicsButton21.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton21.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton21.FlatAppearance.BorderSize = 0
        Me.GraphicsButton21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton21.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton21.Location = New System.Drawing.Point(109, 147)
        Me.GraphicsButton21.Name = "GraphicsButton21"
        Me.GraphicsButton21.Size = New System.Drawing.Size(87, 38)
        Me.GraphicsButton21.TabIndex = 31
        Me.GraphicsButton21.Text = "Add Registry"
        Me.GraphicsButton21.UseVisualStyleBackColor = False
        '
        'GraphicsButton18
        '
        Me.GraphicsButton18.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton18.BackgroundImage = CType(resources.GetObject("GraphicsButton18.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton18.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton18.FlatAppearance.BorderSize = 0
        Me.GraphicsButton18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton18.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton18.Location = New System.Drawing.Point(8, 348)
        Me.GraphicsButton18.Name = "GraphicsButton18"
        Me.GraphicsButton18.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton18.TabIndex = 22
        Me.GraphicsButton18.Text = "New"
        Me.GraphicsButton18.UseVisualStyleBackColor = False
        '
        'GraphicsButton19
        '
        Me.GraphicsButton19.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton19.BackgroundImage = CType(resources.GetObject("GraphicsButton19.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton19.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton19.FlatAppearance.BorderSize = 0
        Me.GraphicsButton19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton19.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton19.Location = New System.Drawing.Point(358, 116)
        Me.GraphicsButton19.Name = "GraphicsButton19"
        Me.GraphicsButton19.Size = New System.Drawing.Size(165, 25)
        Me.GraphicsButton19.TabIndex = 20
        Me.GraphicsButton19.Text = "Select Your Folder Of Files"
        Me.GraphicsButton19.UseVisualStyleBackColor = False
        '
        'GraphicsButton8
        '
        Me.GraphicsButton8.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton8.BackgroundImage = CType(resources.GetObject("GraphicsButton8.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton8.FlatAppearance.BorderSize = 0
        Me.GraphicsButton8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton8.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton8.Location = New System.Drawing.Point(596, 224)
        Me.GraphicsButton8.Name = "GraphicsButton8"
        Me.GraphicsButton8.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton8.TabIndex = 24
        Me.GraphicsButton8.Text = "Finish"
        Me.GraphicsButton8.UseVisualStyleBackColor = False
        '
        'GraphicsButton16
        '
        Me.GraphicsButton16.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton16.BackgroundImage = CType(resources.GetObject("GraphicsButton16.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton16.FlatAppearance.BorderSize = 0
        Me.GraphicsButton16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton16.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton16.Location = New System.Drawing.Point(101, 348)
        Me.GraphicsButton16.Name = "GraphicsButton16"
        Me.GraphicsButton16.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton16.TabIndex = 21
        Me.GraphicsButton16.Text = "Build"
        Me.GraphicsButton16.UseVisualStyleBackColor = False
        '
        'GraphicsButton20
        '
        Me.GraphicsButton20.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton20.BackgroundImage = CType(resources.GetObject("GraphicsButton20.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton20.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton20.FlatAppearance.BorderSize = 0
        Me.GraphicsButton20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton20.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton20.Location = New System.Drawing.Point(109, 116)
        Me.GraphicsButton20.Name = "GraphicsButton20"
        Me.GraphicsButton20.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton20.TabIndex = 18
        Me.GraphicsButton20.Text = "Add Music"
        Me.GraphicsButton20.UseVisualStyleBackColor = False
        '
        'GraphicsButton14
        '
        Me.GraphicsButton14.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton14.BackgroundImage = CType(resources.GetObject("GraphicsButton14.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton14.FlatAppearance.BorderSize = 0
        Me.GraphicsButton14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton14.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton14.Location = New System.Drawing.Point(38, 224)
        Me.GraphicsButton14.Name = "GraphicsButton14"
        Me.GraphicsButton14.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton14.TabIndex = 18
        Me.GraphicsButton14.Text = "Welcome"
        Me.GraphicsButton14.UseVisualStyleBackColor = False
        '
        'GraphicsButton17
        '
        Me.GraphicsButton17.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton17.BackgroundImage = CType(resources.GetObject("GraphicsButton17.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton17.FlatAppearance.BorderSize = 0
        Me.GraphicsButton17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton17.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton17.Location = New System.Drawing.Point(202, 116)
        Me.GraphicsButton17.Name = "GraphicsButton17"
        Me.GraphicsButton17.Size = New System.Drawing.Size(150, 25)
        Me.GraphicsButton17.TabIndex = 17
        Me.GraphicsButton17.Text = "Launch License Manager"
        Me.GraphicsButton17.UseVisualStyleBackColor = False
        '
        'GraphicsButton15
        '
        Me.GraphicsButton15.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton15.BackgroundImage = CType(resources.GetObject("GraphicsButton15.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton15.FlatAppearance.BorderSize = 0
        Me.GraphicsButton15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton15.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton15.Location = New System.Drawing.Point(194, 348)
        Me.GraphicsButton15.Name = "GraphicsButton15"
        Me.GraphicsButton15.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton15.TabIndex = 20
        Me.GraphicsButton15.Text = "About"
        Me.GraphicsButton15.UseVisualStyleBackColor = False
        '
        'GraphicsButton11
        '
        Me.GraphicsButton11.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton11.BackgroundImage = CType(resources.GetObject("GraphicsButton11.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton11.FlatAppearance.BorderSize = 0
        Me.GraphicsButton11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton11.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton11.Location = New System.Drawing.Point(317, 224)
        Me.GraphicsButton11.Name = "GraphicsButton11"
        Me.GraphicsButton11.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton11.TabIndex = 21
        Me.GraphicsButton11.Text = "Installation"
        Me.GraphicsButton11.UseVisualStyleBackColor = False
        '
        'GraphicsButton1
        '
        Me.GraphicsButton1.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton1.BackgroundImage = CType(resources.GetObject("GraphicsButton1.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton1.FlatAppearance.BorderSize = 0
        Me.GraphicsButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton1.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton1.Location = New System.Drawing.Point(38, 292)
        Me.GraphicsButton1.Name = "GraphicsButton1"
        Me.GraphicsButton1.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton1.TabIndex = 10
        Me.GraphicsButton1.Text = "Welcome"
        Me.GraphicsButton1.UseVisualStyleBackColor = False
        '
        'GraphicsButton12
        '
        Me.GraphicsButton12.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton12.BackgroundImage = CType(resources.GetObject("GraphicsButton12.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton12.FlatAppearance.BorderSize = 0
        Me.GraphicsButton12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton12.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton12.Location = New System.Drawing.Point(224, 224)
        Me.GraphicsButton12.Name = "GraphicsButton12"
        Me.GraphicsButton12.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton12.TabIndex = 20
        Me.GraphicsButton12.Text = "License No"
        Me.GraphicsButton12.UseVisualStyleBackColor = False
        '
        'GraphicsButton2
        '
        Me.GraphicsButton2.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton2.BackgroundImage = CType(resources.GetObject("GraphicsButton2.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton2.FlatAppearance.BorderSize = 0
        Me.GraphicsButton2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton2.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton2.Location = New System.Drawing.Point(131, 292)
        Me.GraphicsButton2.Name = "GraphicsButton2"
        Me.GraphicsButton2.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton2.TabIndex = 11
        Me.GraphicsButton2.Text = "License Yes"
        Me.GraphicsButton2.UseVisualStyleBackColor = False
        '
        'GraphicsButton10
        '
        Me.GraphicsButton10.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton10.BackgroundImage = CType(resources.GetObject("GraphicsButton10.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton10.FlatAppearance.BorderSize = 0
        Me.GraphicsButton10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton10.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton10.Location = New System.Drawing.Point(410, 224)
        Me.GraphicsButton10.Name = "GraphicsButton10"
        Me.GraphicsButton10.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton10.TabIndex = 22
        Me.GraphicsButton10.Text = "Confirmation"
        Me.GraphicsButton10.UseVisualStyleBackColor = False
        '
        'GraphicsButton4
        '
        Me.GraphicsButton4.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton4.BackgroundImage = CType(resources.GetObject("GraphicsButton4.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton4.FlatAppearance.BorderSize = 0
        Me.GraphicsButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton4.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton4.Location = New System.Drawing.Point(224, 292)
        Me.GraphicsButton4.Name = "GraphicsButton4"
        Me.GraphicsButton4.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton4.TabIndex = 12
        Me.GraphicsButton4.Text = "License No"
        Me.GraphicsButton4.UseVisualStyleBackColor = False
        '
        'GraphicsButton9
        '
        Me.GraphicsButton9.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton9.BackgroundImage = CType(resources.GetObject("GraphicsButton9.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton9.FlatAppearance.BorderSize = 0
        Me.GraphicsButton9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton9.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton9.Location = New System.Drawing.Point(503, 224)
        Me.GraphicsButton9.Name = "GraphicsButton9"
        Me.GraphicsButton9.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton9.TabIndex = 23
        Me.GraphicsButton9.Text = "Installing"
        Me.GraphicsButton9.UseVisualStyleBackColor = False
        '
        'GraphicsButton3
        '
        Me.GraphicsButton3.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton3.BackgroundImage = CType(resources.GetObject("GraphicsButton3.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton3.FlatAppearance.BorderSize = 0
        Me.GraphicsButton3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton3.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton3.Location = New System.Drawing.Point(317, 292)
        Me.GraphicsButton3.Name = "GraphicsButton3"
        Me.GraphicsButton3.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton3.TabIndex = 13
        Me.GraphicsButton3.Text = "Installation"
        Me.GraphicsButton3.UseVisualStyleBackColor = False
        '
        'GraphicsButton13
        '
        Me.GraphicsButton13.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton13.BackgroundImage = CType(resources.GetObject("GraphicsButton13.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton13.FlatAppearance.BorderSize = 0
        Me.GraphicsButton13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton13.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton13.Location = New System.Drawing.Point(131, 224)
        Me.GraphicsButton13.Name = "GraphicsButton13"
        Me.GraphicsButton13.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton13.TabIndex = 19
        Me.GraphicsButton13.Text = "License Yes"
        Me.GraphicsButton13.UseVisualStyleBackColor = False
        '
        'GraphicsButton6
        '
        Me.GraphicsButton6.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton6.BackgroundImage = CType(resources.GetObject("GraphicsButton6.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton6.FlatAppearance.BorderSize = 0
        Me.GraphicsButton6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton6.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton6.Location = New System.Drawing.Point(410, 292)
        Me.GraphicsButton6.Name = "GraphicsButton6"
        Me.GraphicsButton6.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton6.TabIndex = 14
        Me.GraphicsButton6.Text = "Confirmation"
        Me.GraphicsButton6.UseVisualStyleBackColor = False
        '
        'GraphicsButton5
        '
        Me.GraphicsButton5.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton5.BackgroundImage = CType(resources.GetObject("GraphicsButton5.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton5.FlatAppearance.BorderSize = 0
        Me.GraphicsButton5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton5.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton5.Location = New System.Drawing.Point(503, 292)
        Me.GraphicsButton5.Name = "GraphicsButton5"
        Me.GraphicsButton5.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton5.TabIndex = 15
        Me.GraphicsButton5.Text = "Installing"
        Me.GraphicsButton5.UseVisualStyleBackColor = False
        '
        'GraphicsButton7
        '
        Me.GraphicsButton7.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton7.BackgroundImage = CType(resources.GetObject("GraphicsButton7.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton7.FlatAppearance.BorderSize = 0
        Me.GraphicsButton7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton7.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton7.Location = New System.Drawing.Point(596, 292)
        Me.GraphicsButton7.Name = "GraphicsButton7"
        Me.GraphicsButton7.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton7.TabIndex = 16
        Me.GraphicsButton7.Text = "Finish"
        Me.GraphicsButton7.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Algerian", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(84, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(158, 32)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "SETUPBOX"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(21, 25)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(69, 50)
        Me.PictureBox4.TabIndex = 33
        Me.PictureBox4.TabStop = False
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "*.reg|*.reg"
        Me.OpenFileDialog3.Title = "Select Registry File"
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.Filter = "*.exe|*.exe"
        Me.OpenFileDialog4.Title = "Select Additional excutable file"
        '
        'OpenFileDialog5
        '
        Me.OpenFileDialog5.Filter = "*.bat|*.bat"
        Me.OpenFileDialog5.Title = "Select Additional batch file"
        '
        'GraphicsButton24
        '
        Me.GraphicsButton24.BackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton24.BackgroundImage = CType(resources.GetObject("GraphicsButton24.BackgroundImage"), System.Drawing.Image)
        Me.GraphicsButton24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphicsButton24.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GraphicsButton24.FlatAppearance.BorderSize = 0
        Me.GraphicsButton24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GraphicsButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphicsButton24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphicsButton24.ForeColor = System.Drawing.Color.Yellow
        Me.GraphicsButton24.Location = New System.Drawing.Point(602, 348)
        Me.GraphicsButton24.Name = "GraphicsButton24"
        Me.GraphicsButton24.Size = New System.Drawing.Size(87, 25)
        Me.GraphicsButton24.TabIndex = 34
        Me.GraphicsButton24.Text = "Update"
        Me.GraphicsButton24.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(571, 354)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "v2.2"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Magenta
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(735, 485)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SetupBox"
        Me.TransparencyKey = System.Drawing.Color.Magenta
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GraphicsButton1 As GraphicsButton
    Friend WithEvents GraphicsButton7 As GraphicsButton
    Friend WithEvents GraphicsButton5 As GraphicsButton
    Friend WithEvents GraphicsButton6 As GraphicsButton
    Friend WithEvents GraphicsButton3 As GraphicsButton
    Friend WithEvents GraphicsButton4 As GraphicsButton
    Friend WithEvents GraphicsButton2 As GraphicsButton
    Friend WithEvents GraphicsButton8 As GraphicsButton
    Friend WithEvents GraphicsButton14 As GraphicsButton
    Friend WithEvents GraphicsButton9 As GraphicsButton
    Friend WithEvents GraphicsButton13 As GraphicsButton
    Friend WithEvents GraphicsButton10 As GraphicsButton
    Friend WithEvents GraphicsButton12 As GraphicsButton
    Friend WithEvents GraphicsButton11 As GraphicsButton
    Friend WithEvents GraphicsButton15 As GraphicsButton
    Friend WithEvents GraphicsButton16 As GraphicsButton
    Friend WithEvents GraphicsButton17 As GraphicsButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GraphicsButton18 As GraphicsButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GraphicsButton19 As GraphicsButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AiEncryptor1 As AcceleratedIdeas.AIEncryptor
    Friend WithEvents GraphicsButton20 As GraphicsButton
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GraphicsButton23 As GraphicsButton
    Friend WithEvents GraphicsButton22 As GraphicsButton
    Friend WithEvents GraphicsButton21 As GraphicsButton
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog5 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GraphicsButton24 As GraphicsButton

End Class
