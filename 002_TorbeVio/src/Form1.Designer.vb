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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Welcome = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.License = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Installation = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Confirmation = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Installing = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Finish = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AiEncryptor1 = New AcceleratedIdeas.AIEncryptor(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.d = New System.Windows.Forms.TextBox()
        Me.net = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.GlassButton3 = New TorbeVio.GlassButton()
        Me.GlassButton2 = New TorbeVio.GlassButton()
        Me.GlassButton1 = New TorbeVio.GlassButton()
        Me.GlassButton4 = New TorbeVio.GlassButton()
        Me.GlassButton6 = New TorbeVio.GlassButton()
        Me.GlassButton5 = New TorbeVio.GlassButton()
        Me.GlassBar1 = New TorbeVio.GlassBar()
        Me.TabControl1.SuspendLayout()
        Me.Welcome.SuspendLayout()
        Me.License.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Installation.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Confirmation.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Installing.SuspendLayout()
        Me.Finish.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Welcome)
        Me.TabControl1.Controls.Add(Me.License)
        Me.TabControl1.Controls.Add(Me.Installation)
        Me.TabControl1.Controls.Add(Me.Confirmation)
        Me.TabControl1.Controls.Add(Me.Installing)
        Me.TabControl1.Controls.Add(Me.Finish)
        Me.TabControl1.Location = New System.Drawing.Point(-6, 38)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(703, 382)
        Me.TabControl1.TabIndex = 2
        '
        'Welcome
        '
        Me.Welcome.BackColor = System.Drawing.Color.Black
        Me.Welcome.BackgroundImage = CType(resources.GetObject("Welcome.BackgroundImage"), System.Drawing.Image)
        Me.Welcome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Welcome.Controls.Add(Me.Label5)
        Me.Welcome.Controls.Add(Me.Label1)
        Me.Welcome.Location = New System.Drawing.Point(4, 22)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Padding = New System.Windows.Forms.Padding(3)
        Me.Welcome.Size = New System.Drawing.Size(695, 356)
        Me.Welcome.TabIndex = 0
        Me.Welcome.Text = "Welcome"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Cyan
        Me.Label5.Location = New System.Drawing.Point(520, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "#PN#."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(234, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Welcome to the SetupBox wizard for"
        '
        'License
        '
        Me.License.BackColor = System.Drawing.Color.Black
        Me.License.BackgroundImage = CType(resources.GetObject("License.BackgroundImage"), System.Drawing.Image)
        Me.License.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.License.Controls.Add(Me.TextBox1)
        Me.License.Controls.Add(Me.GroupBox3)
        Me.License.Controls.Add(Me.Label18)
        Me.License.Location = New System.Drawing.Point(4, 22)
        Me.License.Name = "License"
        Me.License.Padding = New System.Windows.Forms.Padding(3)
        Me.License.Size = New System.Drawing.Size(695, 356)
        Me.License.TabIndex = 1
        Me.License.Text = "License"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(248, 54)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(414, 147)
        Me.TextBox1.TabIndex = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Black
        Me.GroupBox3.Controls.Add(Me.GlassButton4)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(236, 212)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(442, 125)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "License"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Black
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.ForeColor = System.Drawing.Color.BlueViolet
        Me.TextBox3.Location = New System.Drawing.Point(298, 33)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(131, 20)
        Me.TextBox3.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(245, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 16)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "C&ode:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox2.Location = New System.Drawing.Point(104, 33)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(131, 20)
        Me.TextBox2.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lime
        Me.Label17.Location = New System.Drawing.Point(19, 34)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "&Name:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(391, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Black
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.ForeColor = System.Drawing.Color.Wheat
        Me.TextBox4.Location = New System.Drawing.Point(104, 65)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(285, 20)
        Me.TextBox4.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(19, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 16)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Li&cense:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(225, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(342, 18)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Enter you License details below Agreement Box."
        '
        'Installation
        '
        Me.Installation.BackColor = System.Drawing.Color.Black
        Me.Installation.BackgroundImage = CType(resources.GetObject("Installation.BackgroundImage"), System.Drawing.Image)
        Me.Installation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Installation.Controls.Add(Me.Label26)
        Me.Installation.Controls.Add(Me.Label25)
        Me.Installation.Controls.Add(Me.GroupBox1)
        Me.Installation.Controls.Add(Me.Label2)
        Me.Installation.Location = New System.Drawing.Point(4, 22)
        Me.Installation.Name = "Installation"
        Me.Installation.Padding = New System.Windows.Forms.Padding(3)
        Me.Installation.Size = New System.Drawing.Size(695, 356)
        Me.Installation.TabIndex = 2
        Me.Installation.Text = "Installation"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(306, 93)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(131, 16)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "in the following folder."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Cyan
        Me.Label25.Location = New System.Drawing.Point(403, 63)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 19)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "#PN#,"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GlassButton6)
        Me.GroupBox1.Controls.Add(Me.GlassButton5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(222, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 82)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Destination Folder"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(9, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "C:\Program Files\"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(229, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Setup will Install"
        '
        'Confirmation
        '
        Me.Confirmation.BackColor = System.Drawing.Color.Black
        Me.Confirmation.BackgroundImage = CType(resources.GetObject("Confirmation.BackgroundImage"), System.Drawing.Image)
        Me.Confirmation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Confirmation.Controls.Add(Me.GroupBox2)
        Me.Confirmation.Controls.Add(Me.Label11)
        Me.Confirmation.Location = New System.Drawing.Point(4, 22)
        Me.Confirmation.Name = "Confirmation"
        Me.Confirmation.Padding = New System.Windows.Forms.Padding(3)
        Me.Confirmation.Size = New System.Drawing.Size(695, 356)
        Me.Confirmation.TabIndex = 3
        Me.Confirmation.Text = "Confirmation"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(189, 127)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 113)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Installation Settings"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Wheat
        Me.Label14.Location = New System.Drawing.Point(84, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(261, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "#JSB#GHTYG-GHF4T-F4J8F-F78PT-FG87H"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Wheat
        Me.Label13.Location = New System.Drawing.Point(25, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 16)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "License - "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(11, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(330, 16)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "D:\Program Files(x86)\Product Company\Product-Name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(186, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 18)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Current Settings"
        '
        'Installing
        '
        Me.Installing.BackColor = System.Drawing.Color.Black
        Me.Installing.BackgroundImage = CType(resources.GetObject("Installing.BackgroundImage"), System.Drawing.Image)
        Me.Installing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Installing.Controls.Add(Me.Label24)
        Me.Installing.Controls.Add(Me.Label22)
        Me.Installing.Controls.Add(Me.Label7)
        Me.Installing.Controls.Add(Me.GlassBar1)
        Me.Installing.Location = New System.Drawing.Point(4, 22)
        Me.Installing.Name = "Installing"
        Me.Installing.Padding = New System.Windows.Forms.Padding(3)
        Me.Installing.Size = New System.Drawing.Size(695, 356)
        Me.Installing.TabIndex = 4
        Me.Installing.Text = "Installing"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Location = New System.Drawing.Point(324, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 14)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "#ID#"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Cyan
        Me.Label22.Location = New System.Drawing.Point(318, 37)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 19)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "#PN#."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(250, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 18)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Installing..."
        '
        'Finish
        '
        Me.Finish.BackColor = System.Drawing.Color.Black
        Me.Finish.BackgroundImage = CType(resources.GetObject("Finish.BackgroundImage"), System.Drawing.Image)
        Me.Finish.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Finish.Controls.Add(Me.Label16)
        Me.Finish.Controls.Add(Me.Label15)
        Me.Finish.Location = New System.Drawing.Point(4, 22)
        Me.Finish.Name = "Finish"
        Me.Finish.Padding = New System.Windows.Forms.Padding(3)
        Me.Finish.Size = New System.Drawing.Size(695, 356)
        Me.Finish.TabIndex = 5
        Me.Finish.Text = "Finish"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Cyan
        Me.Label16.Location = New System.Drawing.Point(310, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 19)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "#PN#."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(271, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(250, 18)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Install wizard has finished installing,"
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
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.GlassButton3)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.GlassButton2)
        Me.Panel2.Controls.Add(Me.GlassButton1)
        Me.Panel2.Location = New System.Drawing.Point(0, 409)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 43)
        Me.Panel2.TabIndex = 1
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Magenta
        Me.LinkLabel1.Location = New System.Drawing.Point(18, 14)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(114, 13)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "SetupBox By Tortevia Bratefen"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Panel1.Controls.Add(Me.d)
        Me.Panel1.Controls.Add(Me.net)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(690, 59)
        Me.Panel1.TabIndex = 0
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(460, 9)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 7
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.Black
        Me.d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.d.Enabled = False
        Me.d.ForeColor = System.Drawing.Color.SaddleBrown
        Me.d.Location = New System.Drawing.Point(305, 9)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(131, 20)
        Me.d.TabIndex = 14
        Me.d.Text = "My.LocalTime"
        Me.d.Visible = False
        '
        'net
        '
        Me.net.BackColor = System.Drawing.Color.Black
        Me.net.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.net.Enabled = False
        Me.net.ForeColor = System.Drawing.Color.SaddleBrown
        Me.net.Location = New System.Drawing.Point(551, 9)
        Me.net.Name = "net"
        Me.net.Size = New System.Drawing.Size(131, 20)
        Me.net.TabIndex = 13
        Me.net.Text = "My.LocalTime"
        Me.net.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lime
        Me.Label6.Location = New System.Drawing.Point(55, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 29)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Welcome"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select Distination Folder"
        Me.FolderBrowserDialog1.SelectedPath = "C:\Program Files"
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        '
        'GlassButton3
        '
        Me.GlassButton3.BackColor = System.Drawing.Color.Transparent
        Me.GlassButton3.BackgroundImage = CType(resources.GetObject("GlassButton3.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlassButton3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GlassButton3.FlatAppearance.BorderSize = 0
        Me.GlassButton3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GlassButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GlassButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlassButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton3.ForeColor = System.Drawing.Color.Yellow
        Me.GlassButton3.Location = New System.Drawing.Point(600, 8)
        Me.GlassButton3.Name = "GlassButton3"
        Me.GlassButton3.Size = New System.Drawing.Size(77, 25)
        Me.GlassButton3.TabIndex = 5
        Me.GlassButton3.Text = "Cancel"
        Me.GlassButton3.UseVisualStyleBackColor = False
        '
        'GlassButton2
        '
        Me.GlassButton2.BackColor = System.Drawing.Color.Transparent
        Me.GlassButton2.BackgroundImage = CType(resources.GetObject("GlassButton2.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlassButton2.Enabled = False
        Me.GlassButton2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GlassButton2.FlatAppearance.BorderSize = 0
        Me.GlassButton2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GlassButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GlassButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlassButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton2.ForeColor = System.Drawing.Color.Yellow
        Me.GlassButton2.Location = New System.Drawing.Point(293, 8)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.Size = New System.Drawing.Size(77, 25)
        Me.GlassButton2.TabIndex = 5
        Me.GlassButton2.Text = "< &Back"
        Me.GlassButton2.UseVisualStyleBackColor = False
        '
        'GlassButton1
        '
        Me.GlassButton1.BackColor = System.Drawing.Color.Transparent
        Me.GlassButton1.BackgroundImage = CType(resources.GetObject("GlassButton1.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlassButton1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GlassButton1.FlatAppearance.BorderSize = 0
        Me.GlassButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GlassButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GlassButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlassButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton1.ForeColor = System.Drawing.Color.Yellow
        Me.GlassButton1.Location = New System.Drawing.Point(375, 8)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(77, 25)
        Me.GlassButton1.TabIndex = 4
        Me.GlassButton1.Text = "N&ext >"
        Me.GlassButton1.UseVisualStyleBackColor = False
        '
        'GlassButton4
        '
        Me.GlassButton4.BackColor = System.Drawing.Color.Transparent
        Me.GlassButton4.BackgroundImage = CType(resources.GetObject("GlassButton4.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlassButton4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GlassButton4.FlatAppearance.BorderSize = 0
        Me.GlassButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GlassButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GlassButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlassButton4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton4.ForeColor = System.Drawing.Color.Yellow
        Me.GlassButton4.Location = New System.Drawing.Point(312, 90)
        Me.GlassButton4.Name = "GlassButton4"
        Me.GlassButton4.Size = New System.Drawing.Size(77, 25)
        Me.GlassButton4.TabIndex = 11
        Me.GlassButton4.Text = "Verify"
        Me.GlassButton4.UseVisualStyleBackColor = False
        '
        'GlassButton6
        '
        Me.GlassButton6.BackColor = System.Drawing.Color.Transparent
        Me.GlassButton6.BackgroundImage = CType(resources.GetObject("GlassButton6.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlassButton6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GlassButton6.FlatAppearance.BorderSize = 0
        Me.GlassButton6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GlassButton6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GlassButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlassButton6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton6.ForeColor = System.Drawing.Color.Yellow
        Me.GlassButton6.Location = New System.Drawing.Point(362, 48)
        Me.GlassButton6.Name = "GlassButton6"
        Me.GlassButton6.Size = New System.Drawing.Size(77, 25)
        Me.GlassButton6.TabIndex = 9
        Me.GlassButton6.Text = "B&rowse..."
        Me.GlassButton6.UseVisualStyleBackColor = False
        '
        'GlassButton5
        '
        Me.GlassButton5.BackColor = System.Drawing.Color.Transparent
        Me.GlassButton5.BackgroundImage = CType(resources.GetObject("GlassButton5.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GlassButton5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.GlassButton5.FlatAppearance.BorderSize = 0
        Me.GlassButton5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GlassButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GlassButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GlassButton5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton5.ForeColor = System.Drawing.Color.Yellow
        Me.GlassButton5.Location = New System.Drawing.Point(362, 19)
        Me.GlassButton5.Name = "GlassButton5"
        Me.GlassButton5.Size = New System.Drawing.Size(77, 25)
        Me.GlassButton5.TabIndex = 9
        Me.GlassButton5.Text = "Reset"
        Me.GlassButton5.UseVisualStyleBackColor = False
        '
        'GlassBar1
        '
        Me.GlassBar1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GlassBar1.BackgroundImage = CType(resources.GetObject("GlassBar1.BackgroundImage"), System.Drawing.Image)
        Me.GlassBar1.Location = New System.Drawing.Point(253, 157)
        Me.GlassBar1.Maximum = 200
        Me.GlassBar1.Name = "GlassBar1"
        Me.GlassBar1.Size = New System.Drawing.Size(426, 22)
        Me.GlassBar1.TabIndex = 0
        Me.GlassBar1.value = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(690, 448)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SetupBox | SetupBox By Tortevia Bratefen"
        Me.TabControl1.ResumeLayout(False)
        Me.Welcome.ResumeLayout(False)
        Me.Welcome.PerformLayout()
        Me.License.ResumeLayout(False)
        Me.License.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Installation.ResumeLayout(False)
        Me.Installation.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Confirmation.ResumeLayout(False)
        Me.Confirmation.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Installing.ResumeLayout(False)
        Me.Installing.PerformLayout()
        Me.Finish.ResumeLayout(False)
        Me.Finish.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Welcome As System.Windows.Forms.TabPage
    Friend WithEvents License As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GlassButton3 As GlassButton
    Friend WithEvents GlassButton2 As GlassButton
    Friend WithEvents GlassButton1 As GlassButton
    Friend WithEvents Installation As System.Windows.Forms.TabPage
    Friend WithEvents Confirmation As System.Windows.Forms.TabPage
    Friend WithEvents Installing As System.Windows.Forms.TabPage
    Friend WithEvents Finish As System.Windows.Forms.TabPage
    Friend WithEvents GlassBar1 As GlassBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GlassButton4 As GlassButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GlassButton6 As GlassButton
    Friend WithEvents GlassButton5 As GlassButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents d As System.Windows.Forms.TextBox
    Friend WithEvents net As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AiEncryptor1 As AcceleratedIdeas.AIEncryptor
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer

End Class
