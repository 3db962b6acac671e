<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MetroFramework.Forms.MetroForm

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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelJam = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelNamaSekolah = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MetroComboBox1 = New MetroFramework.Controls.MetroComboBox()
        Me.ButtonMixer = New MetroFramework.Controls.MetroButton()
        Me.MetroButton2 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton3 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton4 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton5 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton6 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton7 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton8 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton9 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton10 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton11 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton12 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton13 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton14 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton15 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton16 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton17 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton18 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton19 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton20 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton21 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton22 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton23 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton24 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton25 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton26 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton27 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton28 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton29 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton30 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton31 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton32 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton33 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton34 = New MetroFramework.Controls.MetroButton()
        Me.ButtonSimpan = New MetroFramework.Controls.MetroButton()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox2 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox3 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox4 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox5 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox6 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox7 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox8 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox9 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox10 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox11 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox12 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox13 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox14 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox15 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox16 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox17 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.LabelCR = New System.Windows.Forms.Label()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.LabelLaporkanBug = New System.Windows.Forms.Label()
        Me.DIY = New System.Windows.Forms.Label()
        Me.LabelCRI = New System.Windows.Forms.Label()
        Me.TentangII = New System.Windows.Forms.Label()
        Me.TentangI = New System.Windows.Forms.Label()
        Me.LabelVersi = New System.Windows.Forms.Label()
        Me.LabelBantuan = New System.Windows.Forms.Label()
        Me.KetBin = New System.Windows.Forms.Label()
        Me.Hari = New MetroFramework.Controls.MetroLabel()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroTabControl1.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        Me.MetroTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(19, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(19, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(19, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(19, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(19, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Silver
        Me.Label6.Location = New System.Drawing.Point(19, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Silver
        Me.Label7.Location = New System.Drawing.Point(19, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(20, 213)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Label8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Silver
        Me.Label9.Location = New System.Drawing.Point(374, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Silver
        Me.Label10.Location = New System.Drawing.Point(374, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Label10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Silver
        Me.Label11.Location = New System.Drawing.Point(374, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Silver
        Me.Label12.Location = New System.Drawing.Point(374, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Label12"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Silver
        Me.Label13.Location = New System.Drawing.Point(374, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Silver
        Me.Label14.Location = New System.Drawing.Point(374, 157)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Label14"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Silver
        Me.Label15.Location = New System.Drawing.Point(374, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Label15"
        '
        'LabelJam
        '
        Me.LabelJam.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelJam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelJam.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJam.ForeColor = System.Drawing.Color.Lime
        Me.LabelJam.Location = New System.Drawing.Point(475, 102)
        Me.LabelJam.Name = "LabelJam"
        Me.LabelJam.Size = New System.Drawing.Size(264, 45)
        Me.LabelJam.TabIndex = 0
        Me.LabelJam.Text = "88:88:88"
        Me.LabelJam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.MinimizeToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(201, 70)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.MinimizeToolStripMenuItem.Text = "Minimize to system tray"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Keterangan"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Silver
        Me.Label16.Location = New System.Drawing.Point(374, 209)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Silver
        Me.Label17.Location = New System.Drawing.Point(374, 235)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Label17"
        '
        'LabelNamaSekolah
        '
        Me.LabelNamaSekolah.Font = New System.Drawing.Font("Arial Rounded MT Bold", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNamaSekolah.ForeColor = System.Drawing.Color.Red
        Me.LabelNamaSekolah.Location = New System.Drawing.Point(504, 2)
        Me.LabelNamaSekolah.Name = "LabelNamaSekolah"
        Me.LabelNamaSekolah.Size = New System.Drawing.Size(2503, 39)
        Me.LabelNamaSekolah.TabIndex = 0
        Me.LabelNamaSekolah.Text = """Ing Ngarso Sung Tuladha, Ing Madya Mangun Karsa, Tut Wuri Handayani"""
        Me.LabelNamaSekolah.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.LabelNamaSekolah)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(222, 193)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 42)
        Me.Panel1.TabIndex = 56
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(40, 86)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(139, 136)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(518, 8)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 23)
        Me.Button35.TabIndex = 0
        Me.Button35.Text = "Button35"
        Me.Button35.UseVisualStyleBackColor = True
        Me.Button35.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.ForeColor = System.Drawing.Color.Silver
        Me.CheckBox1.Location = New System.Drawing.Point(224, 138)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(125, 19)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Atur Hari Otomatis"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MetroComboBox1
        '
        Me.MetroComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroComboBox1.FormattingEnabled = True
        Me.MetroComboBox1.ItemHeight = 23
        Me.MetroComboBox1.Items.AddRange(New Object() {"Senin", "Selasa s/d Kamis", "Jumat", "Sabtu", "Minggu", "Matrikulasi", "Romadhon Senin", "Romadhon Selasa s/d Kamis", "Romadhon Jumat", "Romadhon Sabtu", "Romadhon Minggu", "Ujian Sekolah", "Ujian Nasional"})
        Me.MetroComboBox1.Location = New System.Drawing.Point(224, 103)
        Me.MetroComboBox1.Name = "MetroComboBox1"
        Me.MetroComboBox1.Size = New System.Drawing.Size(212, 29)
        Me.MetroComboBox1.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroComboBox1.TabIndex = 1
        Me.MetroComboBox1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroComboBox1.UseSelectable = True
        Me.MetroComboBox1.UseStyleColors = True
        '
        'ButtonMixer
        '
        Me.ButtonMixer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMixer.Location = New System.Drawing.Point(316, 160)
        Me.ButtonMixer.Name = "ButtonMixer"
        Me.ButtonMixer.Size = New System.Drawing.Size(119, 26)
        Me.ButtonMixer.Style = MetroFramework.MetroColorStyle.Green
        Me.ButtonMixer.TabIndex = 0
        Me.ButtonMixer.TabStop = False
        Me.ButtonMixer.Text = "Volume Mixer"
        Me.ButtonMixer.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ButtonMixer.UseSelectable = True
        '
        'MetroButton2
        '
        Me.MetroButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton2.Location = New System.Drawing.Point(311, 16)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton2.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton2.TabIndex = 65
        Me.MetroButton2.TabStop = False
        Me.MetroButton2.Text = "Putar"
        Me.MetroButton2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton2.UseSelectable = True
        '
        'MetroButton3
        '
        Me.MetroButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton3.Location = New System.Drawing.Point(244, 43)
        Me.MetroButton3.Name = "MetroButton3"
        Me.MetroButton3.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton3.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton3.TabIndex = 0
        Me.MetroButton3.TabStop = False
        Me.MetroButton3.Text = "Atur"
        Me.MetroButton3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton3.UseSelectable = True
        '
        'MetroButton4
        '
        Me.MetroButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton4.Location = New System.Drawing.Point(311, 43)
        Me.MetroButton4.Name = "MetroButton4"
        Me.MetroButton4.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton4.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton4.TabIndex = 65
        Me.MetroButton4.TabStop = False
        Me.MetroButton4.Text = "Putar"
        Me.MetroButton4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton4.UseSelectable = True
        '
        'MetroButton5
        '
        Me.MetroButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton5.Location = New System.Drawing.Point(244, 70)
        Me.MetroButton5.Name = "MetroButton5"
        Me.MetroButton5.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton5.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton5.TabIndex = 0
        Me.MetroButton5.TabStop = False
        Me.MetroButton5.Text = "Atur"
        Me.MetroButton5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton5.UseSelectable = True
        '
        'MetroButton6
        '
        Me.MetroButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton6.Location = New System.Drawing.Point(311, 70)
        Me.MetroButton6.Name = "MetroButton6"
        Me.MetroButton6.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton6.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton6.TabIndex = 65
        Me.MetroButton6.TabStop = False
        Me.MetroButton6.Text = "Putar"
        Me.MetroButton6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton6.UseSelectable = True
        '
        'MetroButton7
        '
        Me.MetroButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton7.Location = New System.Drawing.Point(244, 97)
        Me.MetroButton7.Name = "MetroButton7"
        Me.MetroButton7.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton7.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton7.TabIndex = 0
        Me.MetroButton7.TabStop = False
        Me.MetroButton7.Text = "Atur"
        Me.MetroButton7.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton7.UseSelectable = True
        '
        'MetroButton8
        '
        Me.MetroButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton8.Location = New System.Drawing.Point(311, 97)
        Me.MetroButton8.Name = "MetroButton8"
        Me.MetroButton8.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton8.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton8.TabIndex = 65
        Me.MetroButton8.TabStop = False
        Me.MetroButton8.Text = "Putar"
        Me.MetroButton8.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton8.UseSelectable = True
        '
        'MetroButton9
        '
        Me.MetroButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton9.Location = New System.Drawing.Point(244, 126)
        Me.MetroButton9.Name = "MetroButton9"
        Me.MetroButton9.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton9.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton9.TabIndex = 0
        Me.MetroButton9.TabStop = False
        Me.MetroButton9.Text = "Atur"
        Me.MetroButton9.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton9.UseSelectable = True
        '
        'MetroButton10
        '
        Me.MetroButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton10.Location = New System.Drawing.Point(311, 126)
        Me.MetroButton10.Name = "MetroButton10"
        Me.MetroButton10.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton10.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton10.TabIndex = 65
        Me.MetroButton10.TabStop = False
        Me.MetroButton10.Text = "Putar"
        Me.MetroButton10.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton10.UseSelectable = True
        '
        'MetroButton11
        '
        Me.MetroButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton11.Location = New System.Drawing.Point(244, 152)
        Me.MetroButton11.Name = "MetroButton11"
        Me.MetroButton11.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton11.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton11.TabIndex = 0
        Me.MetroButton11.TabStop = False
        Me.MetroButton11.Text = "Atur"
        Me.MetroButton11.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton11.UseSelectable = True
        '
        'MetroButton12
        '
        Me.MetroButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton12.Location = New System.Drawing.Point(311, 154)
        Me.MetroButton12.Name = "MetroButton12"
        Me.MetroButton12.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton12.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton12.TabIndex = 65
        Me.MetroButton12.TabStop = False
        Me.MetroButton12.Text = "Putar"
        Me.MetroButton12.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton12.UseSelectable = True
        '
        'MetroButton13
        '
        Me.MetroButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton13.Location = New System.Drawing.Point(244, 180)
        Me.MetroButton13.Name = "MetroButton13"
        Me.MetroButton13.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton13.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton13.TabIndex = 0
        Me.MetroButton13.TabStop = False
        Me.MetroButton13.Text = "Atur"
        Me.MetroButton13.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton13.UseSelectable = True
        '
        'MetroButton14
        '
        Me.MetroButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton14.Location = New System.Drawing.Point(311, 182)
        Me.MetroButton14.Name = "MetroButton14"
        Me.MetroButton14.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton14.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton14.TabIndex = 65
        Me.MetroButton14.TabStop = False
        Me.MetroButton14.Text = "Putar"
        Me.MetroButton14.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton14.UseSelectable = True
        '
        'MetroButton15
        '
        Me.MetroButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton15.Location = New System.Drawing.Point(244, 209)
        Me.MetroButton15.Name = "MetroButton15"
        Me.MetroButton15.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton15.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton15.TabIndex = 0
        Me.MetroButton15.TabStop = False
        Me.MetroButton15.Text = "Atur"
        Me.MetroButton15.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton15.UseSelectable = True
        '
        'MetroButton16
        '
        Me.MetroButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton16.Location = New System.Drawing.Point(311, 209)
        Me.MetroButton16.Name = "MetroButton16"
        Me.MetroButton16.Size = New System.Drawing.Size(48, 23)
        Me.MetroButton16.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton16.TabIndex = 65
        Me.MetroButton16.TabStop = False
        Me.MetroButton16.Text = "Putar"
        Me.MetroButton16.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton16.UseSelectable = True
        '
        'MetroButton17
        '
        Me.MetroButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton17.Location = New System.Drawing.Point(603, 13)
        Me.MetroButton17.Name = "MetroButton17"
        Me.MetroButton17.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton17.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton17.TabIndex = 65
        Me.MetroButton17.TabStop = False
        Me.MetroButton17.Text = "Atur"
        Me.MetroButton17.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton17.UseSelectable = True
        '
        'MetroButton18
        '
        Me.MetroButton18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton18.Location = New System.Drawing.Point(667, 13)
        Me.MetroButton18.Name = "MetroButton18"
        Me.MetroButton18.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton18.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton18.TabIndex = 65
        Me.MetroButton18.TabStop = False
        Me.MetroButton18.Text = "Putar"
        Me.MetroButton18.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton18.UseSelectable = True
        '
        'MetroButton19
        '
        Me.MetroButton19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton19.Location = New System.Drawing.Point(603, 40)
        Me.MetroButton19.Name = "MetroButton19"
        Me.MetroButton19.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton19.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton19.TabIndex = 65
        Me.MetroButton19.TabStop = False
        Me.MetroButton19.Text = "Atur"
        Me.MetroButton19.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton19.UseSelectable = True
        '
        'MetroButton20
        '
        Me.MetroButton20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton20.Location = New System.Drawing.Point(667, 41)
        Me.MetroButton20.Name = "MetroButton20"
        Me.MetroButton20.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton20.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton20.TabIndex = 65
        Me.MetroButton20.TabStop = False
        Me.MetroButton20.Text = "Putar"
        Me.MetroButton20.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton20.UseSelectable = True
        '
        'MetroButton21
        '
        Me.MetroButton21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton21.Location = New System.Drawing.Point(603, 68)
        Me.MetroButton21.Name = "MetroButton21"
        Me.MetroButton21.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton21.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton21.TabIndex = 65
        Me.MetroButton21.TabStop = False
        Me.MetroButton21.Text = "Atur"
        Me.MetroButton21.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton21.UseSelectable = True
        '
        'MetroButton22
        '
        Me.MetroButton22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton22.Location = New System.Drawing.Point(667, 68)
        Me.MetroButton22.Name = "MetroButton22"
        Me.MetroButton22.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton22.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton22.TabIndex = 65
        Me.MetroButton22.TabStop = False
        Me.MetroButton22.Text = "Putar"
        Me.MetroButton22.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton22.UseSelectable = True
        '
        'MetroButton23
        '
        Me.MetroButton23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton23.Location = New System.Drawing.Point(603, 96)
        Me.MetroButton23.Name = "MetroButton23"
        Me.MetroButton23.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton23.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton23.TabIndex = 65
        Me.MetroButton23.TabStop = False
        Me.MetroButton23.Text = "Atur"
        Me.MetroButton23.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton23.UseSelectable = True
        '
        'MetroButton24
        '
        Me.MetroButton24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton24.Location = New System.Drawing.Point(667, 95)
        Me.MetroButton24.Name = "MetroButton24"
        Me.MetroButton24.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton24.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton24.TabIndex = 65
        Me.MetroButton24.TabStop = False
        Me.MetroButton24.Text = "Putar"
        Me.MetroButton24.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton24.UseSelectable = True
        '
        'MetroButton25
        '
        Me.MetroButton25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton25.Location = New System.Drawing.Point(603, 124)
        Me.MetroButton25.Name = "MetroButton25"
        Me.MetroButton25.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton25.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton25.TabIndex = 65
        Me.MetroButton25.TabStop = False
        Me.MetroButton25.Text = "Atur"
        Me.MetroButton25.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton25.UseSelectable = True
        '
        'MetroButton26
        '
        Me.MetroButton26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton26.Location = New System.Drawing.Point(667, 124)
        Me.MetroButton26.Name = "MetroButton26"
        Me.MetroButton26.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton26.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton26.TabIndex = 65
        Me.MetroButton26.TabStop = False
        Me.MetroButton26.Text = "Putar"
        Me.MetroButton26.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton26.UseSelectable = True
        '
        'MetroButton27
        '
        Me.MetroButton27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton27.Location = New System.Drawing.Point(603, 152)
        Me.MetroButton27.Name = "MetroButton27"
        Me.MetroButton27.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton27.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton27.TabIndex = 65
        Me.MetroButton27.TabStop = False
        Me.MetroButton27.Text = "Atur"
        Me.MetroButton27.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton27.UseSelectable = True
        '
        'MetroButton28
        '
        Me.MetroButton28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton28.Location = New System.Drawing.Point(667, 152)
        Me.MetroButton28.Name = "MetroButton28"
        Me.MetroButton28.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton28.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton28.TabIndex = 65
        Me.MetroButton28.TabStop = False
        Me.MetroButton28.Text = "Putar"
        Me.MetroButton28.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton28.UseSelectable = True
        '
        'MetroButton29
        '
        Me.MetroButton29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton29.Location = New System.Drawing.Point(603, 181)
        Me.MetroButton29.Name = "MetroButton29"
        Me.MetroButton29.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton29.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton29.TabIndex = 65
        Me.MetroButton29.TabStop = False
        Me.MetroButton29.Text = "Atur"
        Me.MetroButton29.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton29.UseSelectable = True
        '
        'MetroButton30
        '
        Me.MetroButton30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton30.Location = New System.Drawing.Point(667, 181)
        Me.MetroButton30.Name = "MetroButton30"
        Me.MetroButton30.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton30.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton30.TabIndex = 65
        Me.MetroButton30.TabStop = False
        Me.MetroButton30.Text = "Putar"
        Me.MetroButton30.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton30.UseSelectable = True
        '
        'MetroButton31
        '
        Me.MetroButton31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton31.Location = New System.Drawing.Point(603, 209)
        Me.MetroButton31.Name = "MetroButton31"
        Me.MetroButton31.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton31.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton31.TabIndex = 65
        Me.MetroButton31.TabStop = False
        Me.MetroButton31.Text = "Atur"
        Me.MetroButton31.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton31.UseSelectable = True
        '
        'MetroButton32
        '
        Me.MetroButton32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton32.Location = New System.Drawing.Point(667, 209)
        Me.MetroButton32.Name = "MetroButton32"
        Me.MetroButton32.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton32.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton32.TabIndex = 65
        Me.MetroButton32.TabStop = False
        Me.MetroButton32.Text = "Putar"
        Me.MetroButton32.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton32.UseSelectable = True
        '
        'MetroButton33
        '
        Me.MetroButton33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton33.Location = New System.Drawing.Point(603, 236)
        Me.MetroButton33.Name = "MetroButton33"
        Me.MetroButton33.Size = New System.Drawing.Size(58, 23)
        Me.MetroButton33.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton33.TabIndex = 65
        Me.MetroButton33.TabStop = False
        Me.MetroButton33.Text = "Atur"
        Me.MetroButton33.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton33.UseSelectable = True
        '
        'MetroButton34
        '
        Me.MetroButton34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton34.Location = New System.Drawing.Point(667, 236)
        Me.MetroButton34.Name = "MetroButton34"
        Me.MetroButton34.Size = New System.Drawing.Size(50, 23)
        Me.MetroButton34.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton34.TabIndex = 65
        Me.MetroButton34.TabStop = False
        Me.MetroButton34.Text = "Putar"
        Me.MetroButton34.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton34.UseSelectable = True
        '
        'ButtonSimpan
        '
        Me.ButtonSimpan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSimpan.Location = New System.Drawing.Point(22, 252)
        Me.ButtonSimpan.Name = "ButtonSimpan"
        Me.ButtonSimpan.Size = New System.Drawing.Size(208, 23)
        Me.ButtonSimpan.Style = MetroFramework.MetroColorStyle.Green
        Me.ButtonSimpan.TabIndex = 17
        Me.ButtonSimpan.Text = "Simpan Perubahan Waktu"
        Me.ButtonSimpan.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ButtonSimpan.UseSelectable = True
        '
        'MetroTextBox1
        '
        Me.MetroTextBox1.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox1.Lines = New String(-1) {}
        Me.MetroTextBox1.Location = New System.Drawing.Point(150, 16)
        Me.MetroTextBox1.MaxLength = 8
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox1.SelectedText = ""
        Me.MetroTextBox1.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox1.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox1.TabIndex = 0
        Me.MetroTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox1.UseSelectable = True
        '
        'MetroTextBox2
        '
        Me.MetroTextBox2.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox2.Lines = New String(-1) {}
        Me.MetroTextBox2.Location = New System.Drawing.Point(150, 43)
        Me.MetroTextBox2.MaxLength = 8
        Me.MetroTextBox2.Name = "MetroTextBox2"
        Me.MetroTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox2.SelectedText = ""
        Me.MetroTextBox2.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox2.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox2.TabIndex = 1
        Me.MetroTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox2.UseSelectable = True
        '
        'MetroTextBox3
        '
        Me.MetroTextBox3.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox3.Lines = New String(-1) {}
        Me.MetroTextBox3.Location = New System.Drawing.Point(150, 70)
        Me.MetroTextBox3.MaxLength = 8
        Me.MetroTextBox3.Name = "MetroTextBox3"
        Me.MetroTextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox3.SelectedText = ""
        Me.MetroTextBox3.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox3.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox3.TabIndex = 2
        Me.MetroTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox3.UseSelectable = True
        '
        'MetroTextBox4
        '
        Me.MetroTextBox4.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox4.Lines = New String(-1) {}
        Me.MetroTextBox4.Location = New System.Drawing.Point(150, 98)
        Me.MetroTextBox4.MaxLength = 8
        Me.MetroTextBox4.Name = "MetroTextBox4"
        Me.MetroTextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox4.SelectedText = ""
        Me.MetroTextBox4.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox4.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox4.TabIndex = 3
        Me.MetroTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox4.UseSelectable = True
        '
        'MetroTextBox5
        '
        Me.MetroTextBox5.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox5.Lines = New String(-1) {}
        Me.MetroTextBox5.Location = New System.Drawing.Point(150, 125)
        Me.MetroTextBox5.MaxLength = 8
        Me.MetroTextBox5.Name = "MetroTextBox5"
        Me.MetroTextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox5.SelectedText = ""
        Me.MetroTextBox5.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox5.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox5.TabIndex = 4
        Me.MetroTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox5.UseSelectable = True
        '
        'MetroTextBox6
        '
        Me.MetroTextBox6.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox6.Lines = New String(-1) {}
        Me.MetroTextBox6.Location = New System.Drawing.Point(150, 152)
        Me.MetroTextBox6.MaxLength = 8
        Me.MetroTextBox6.Name = "MetroTextBox6"
        Me.MetroTextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox6.SelectedText = ""
        Me.MetroTextBox6.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox6.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox6.TabIndex = 5
        Me.MetroTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox6.UseSelectable = True
        '
        'MetroTextBox7
        '
        Me.MetroTextBox7.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox7.Lines = New String(-1) {}
        Me.MetroTextBox7.Location = New System.Drawing.Point(150, 180)
        Me.MetroTextBox7.MaxLength = 8
        Me.MetroTextBox7.Name = "MetroTextBox7"
        Me.MetroTextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox7.SelectedText = ""
        Me.MetroTextBox7.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox7.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox7.TabIndex = 6
        Me.MetroTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox7.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox7.UseSelectable = True
        '
        'MetroTextBox8
        '
        Me.MetroTextBox8.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox8.Lines = New String(-1) {}
        Me.MetroTextBox8.Location = New System.Drawing.Point(150, 209)
        Me.MetroTextBox8.MaxLength = 8
        Me.MetroTextBox8.Name = "MetroTextBox8"
        Me.MetroTextBox8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox8.SelectedText = ""
        Me.MetroTextBox8.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox8.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox8.TabIndex = 7
        Me.MetroTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox8.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox8.UseSelectable = True
        '
        'MetroTextBox9
        '
        Me.MetroTextBox9.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox9.Lines = New String(-1) {}
        Me.MetroTextBox9.Location = New System.Drawing.Point(508, 13)
        Me.MetroTextBox9.MaxLength = 8
        Me.MetroTextBox9.Name = "MetroTextBox9"
        Me.MetroTextBox9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox9.SelectedText = ""
        Me.MetroTextBox9.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox9.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox9.TabIndex = 8
        Me.MetroTextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox9.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox9.UseSelectable = True
        '
        'MetroTextBox10
        '
        Me.MetroTextBox10.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox10.Lines = New String(-1) {}
        Me.MetroTextBox10.Location = New System.Drawing.Point(508, 40)
        Me.MetroTextBox10.MaxLength = 8
        Me.MetroTextBox10.Name = "MetroTextBox10"
        Me.MetroTextBox10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox10.SelectedText = ""
        Me.MetroTextBox10.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox10.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox10.TabIndex = 9
        Me.MetroTextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox10.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox10.UseSelectable = True
        '
        'MetroTextBox11
        '
        Me.MetroTextBox11.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox11.Lines = New String(-1) {}
        Me.MetroTextBox11.Location = New System.Drawing.Point(508, 68)
        Me.MetroTextBox11.MaxLength = 8
        Me.MetroTextBox11.Name = "MetroTextBox11"
        Me.MetroTextBox11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox11.SelectedText = ""
        Me.MetroTextBox11.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox11.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox11.TabIndex = 10
        Me.MetroTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox11.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox11.UseSelectable = True
        '
        'MetroTextBox12
        '
        Me.MetroTextBox12.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox12.Lines = New String(-1) {}
        Me.MetroTextBox12.Location = New System.Drawing.Point(508, 96)
        Me.MetroTextBox12.MaxLength = 8
        Me.MetroTextBox12.Name = "MetroTextBox12"
        Me.MetroTextBox12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox12.SelectedText = ""
        Me.MetroTextBox12.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox12.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox12.TabIndex = 11
        Me.MetroTextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox12.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox12.UseSelectable = True
        '
        'MetroTextBox13
        '
        Me.MetroTextBox13.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox13.Lines = New String(-1) {}
        Me.MetroTextBox13.Location = New System.Drawing.Point(508, 124)
        Me.MetroTextBox13.MaxLength = 8
        Me.MetroTextBox13.Name = "MetroTextBox13"
        Me.MetroTextBox13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox13.SelectedText = ""
        Me.MetroTextBox13.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox13.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox13.TabIndex = 12
        Me.MetroTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox13.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox13.UseSelectable = True
        '
        'MetroTextBox14
        '
        Me.MetroTextBox14.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox14.Lines = New String(-1) {}
        Me.MetroTextBox14.Location = New System.Drawing.Point(508, 152)
        Me.MetroTextBox14.MaxLength = 8
        Me.MetroTextBox14.Name = "MetroTextBox14"
        Me.MetroTextBox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox14.SelectedText = ""
        Me.MetroTextBox14.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox14.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox14.TabIndex = 13
        Me.MetroTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox14.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox14.UseSelectable = True
        '
        'MetroTextBox15
        '
        Me.MetroTextBox15.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox15.Lines = New String(-1) {}
        Me.MetroTextBox15.Location = New System.Drawing.Point(508, 181)
        Me.MetroTextBox15.MaxLength = 8
        Me.MetroTextBox15.Name = "MetroTextBox15"
        Me.MetroTextBox15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox15.SelectedText = ""
        Me.MetroTextBox15.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox15.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox15.TabIndex = 14
        Me.MetroTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox15.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox15.UseSelectable = True
        '
        'MetroTextBox16
        '
        Me.MetroTextBox16.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox16.Lines = New String(-1) {}
        Me.MetroTextBox16.Location = New System.Drawing.Point(508, 209)
        Me.MetroTextBox16.MaxLength = 8
        Me.MetroTextBox16.Name = "MetroTextBox16"
        Me.MetroTextBox16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox16.SelectedText = ""
        Me.MetroTextBox16.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox16.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox16.TabIndex = 15
        Me.MetroTextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox16.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox16.UseSelectable = True
        '
        'MetroTextBox17
        '
        Me.MetroTextBox17.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox17.Lines = New String(-1) {}
        Me.MetroTextBox17.Location = New System.Drawing.Point(508, 236)
        Me.MetroTextBox17.MaxLength = 8
        Me.MetroTextBox17.Name = "MetroTextBox17"
        Me.MetroTextBox17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox17.SelectedText = ""
        Me.MetroTextBox17.Size = New System.Drawing.Size(80, 23)
        Me.MetroTextBox17.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTextBox17.TabIndex = 16
        Me.MetroTextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MetroTextBox17.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox17.UseSelectable = True
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage1)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage2)
        Me.MetroTabControl1.Location = New System.Drawing.Point(12, 244)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.Size = New System.Drawing.Size(746, 334)
        Me.MetroTabControl1.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTabControl1.TabIndex = 0
        Me.MetroTabControl1.TabStop = False
        Me.MetroTabControl1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabControl1.UseSelectable = True
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.BackColor = System.Drawing.Color.Transparent
        Me.MetroTabPage1.Controls.Add(Me.LabelCR)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton1)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox17)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox9)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox16)
        Me.MetroTabPage1.Controls.Add(Me.Label1)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox15)
        Me.MetroTabPage1.Controls.Add(Me.Label2)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox14)
        Me.MetroTabPage1.Controls.Add(Me.Label3)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox13)
        Me.MetroTabPage1.Controls.Add(Me.Label4)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox12)
        Me.MetroTabPage1.Controls.Add(Me.Label9)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox11)
        Me.MetroTabPage1.Controls.Add(Me.Label5)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox10)
        Me.MetroTabPage1.Controls.Add(Me.Label6)
        Me.MetroTabPage1.Controls.Add(Me.Label7)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox8)
        Me.MetroTabPage1.Controls.Add(Me.Label8)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox7)
        Me.MetroTabPage1.Controls.Add(Me.Label10)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox6)
        Me.MetroTabPage1.Controls.Add(Me.Label11)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox5)
        Me.MetroTabPage1.Controls.Add(Me.Label12)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox3)
        Me.MetroTabPage1.Controls.Add(Me.Label13)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox2)
        Me.MetroTabPage1.Controls.Add(Me.Label14)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox4)
        Me.MetroTabPage1.Controls.Add(Me.Label15)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox1)
        Me.MetroTabPage1.Controls.Add(Me.ButtonSimpan)
        Me.MetroTabPage1.Controls.Add(Me.Label17)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton34)
        Me.MetroTabPage1.Controls.Add(Me.Label16)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton32)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton33)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton2)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton16)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton17)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton31)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton18)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton15)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton9)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton30)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton19)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton8)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton5)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton29)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton20)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton14)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton10)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton28)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton21)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton7)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton3)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton27)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton22)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton13)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton11)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton26)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton23)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton4)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton6)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton25)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton24)
        Me.MetroTabPage1.Controls.Add(Me.MetroButton12)
        Me.MetroTabPage1.HorizontalScrollbarBarColor = True
        Me.MetroTabPage1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.HorizontalScrollbarSize = 3
        Me.MetroTabPage1.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.Size = New System.Drawing.Size(738, 292)
        Me.MetroTabPage1.TabIndex = 0
        Me.MetroTabPage1.Text = "   Jadwal Bel   "
        Me.MetroTabPage1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage1.VerticalScrollbarBarColor = True
        Me.MetroTabPage1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.VerticalScrollbarSize = 3
        '
        'LabelCR
        '
        Me.LabelCR.AutoSize = True
        Me.LabelCR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelCR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.LabelCR.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelCR.Location = New System.Drawing.Point(494, 279)
        Me.LabelCR.Name = "LabelCR"
        Me.LabelCR.Size = New System.Drawing.Size(226, 13)
        Me.LabelCR.TabIndex = 66
        Me.LabelCR.Text = "Copy Right © Rina Wijaya | All Right Reserved"
        '
        'MetroButton1
        '
        Me.MetroButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroButton1.Location = New System.Drawing.Point(244, 16)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(61, 23)
        Me.MetroButton1.TabIndex = 0
        Me.MetroButton1.TabStop = False
        Me.MetroButton1.Text = "Atur"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroButton1.UseSelectable = True
        '
        'MetroTabPage2
        '
        Me.MetroTabPage2.Controls.Add(Me.LabelLaporkanBug)
        Me.MetroTabPage2.Controls.Add(Me.DIY)
        Me.MetroTabPage2.Controls.Add(Me.LabelCRI)
        Me.MetroTabPage2.Controls.Add(Me.TentangII)
        Me.MetroTabPage2.Controls.Add(Me.TentangI)
        Me.MetroTabPage2.HorizontalScrollbarBarColor = True
        Me.MetroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.HorizontalScrollbarSize = 3
        Me.MetroTabPage2.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage2.Name = "MetroTabPage2"
        Me.MetroTabPage2.Size = New System.Drawing.Size(738, 292)
        Me.MetroTabPage2.TabIndex = 1
        Me.MetroTabPage2.Text = "   Tentang Aplikasi"
        Me.MetroTabPage2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage2.VerticalScrollbarBarColor = True
        Me.MetroTabPage2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.VerticalScrollbarSize = 3
        '
        'LabelLaporkanBug
        '
        Me.LabelLaporkanBug.AutoSize = True
        Me.LabelLaporkanBug.BackColor = System.Drawing.Color.Transparent
        Me.LabelLaporkanBug.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelLaporkanBug.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLaporkanBug.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelLaporkanBug.Location = New System.Drawing.Point(129, 155)
        Me.LabelLaporkanBug.Name = "LabelLaporkanBug"
        Me.LabelLaporkanBug.Size = New System.Drawing.Size(97, 17)
        Me.LabelLaporkanBug.TabIndex = 67
        Me.LabelLaporkanBug.Text = "Laporkan Bug"
        '
        'DIY
        '
        Me.DIY.AutoSize = True
        Me.DIY.BackColor = System.Drawing.Color.Transparent
        Me.DIY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIY.ForeColor = System.Drawing.Color.LimeGreen
        Me.DIY.Location = New System.Drawing.Point(110, 120)
        Me.DIY.Name = "DIY"
        Me.DIY.Size = New System.Drawing.Size(151, 17)
        Me.DIY.TabIndex = 2
        Me.DIY.Text = "belsekolahgratis.example"
        '
        'LabelCRI
        '
        Me.LabelCRI.AutoSize = True
        Me.LabelCRI.BackColor = System.Drawing.Color.Transparent
        Me.LabelCRI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelCRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.LabelCRI.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelCRI.Location = New System.Drawing.Point(494, 279)
        Me.LabelCRI.Name = "LabelCRI"
        Me.LabelCRI.Size = New System.Drawing.Size(226, 13)
        Me.LabelCRI.TabIndex = 66
        Me.LabelCRI.Text = "Copy Right © Rina Wijaya | All Right Reserved"
        '
        'TentangII
        '
        Me.TentangII.AutoSize = True
        Me.TentangII.BackColor = System.Drawing.Color.Transparent
        Me.TentangII.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TentangII.ForeColor = System.Drawing.Color.Silver
        Me.TentangII.Location = New System.Drawing.Point(13, 52)
        Me.TentangII.Name = "TentangII"
        Me.TentangII.Size = New System.Drawing.Size(683, 204)
        Me.TentangII.TabIndex = 2
        Me.TentangII.Text = resources.GetString("TentangII.Text")
        '
        'TentangI
        '
        Me.TentangI.AutoSize = True
        Me.TentangI.BackColor = System.Drawing.Color.Transparent
        Me.TentangI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TentangI.ForeColor = System.Drawing.Color.LimeGreen
        Me.TentangI.Location = New System.Drawing.Point(21, 24)
        Me.TentangI.Name = "TentangI"
        Me.TentangI.Size = New System.Drawing.Size(495, 17)
        Me.TentangI.TabIndex = 2
        Me.TentangI.Text = "Bel Sekolah Gratis | Dari Indonesia Untuk Indonesia | Rev 20.08.17"
        '
        'LabelVersi
        '
        Me.LabelVersi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersi.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelVersi.Location = New System.Drawing.Point(473, 79)
        Me.LabelVersi.Name = "LabelVersi"
        Me.LabelVersi.Size = New System.Drawing.Size(270, 15)
        Me.LabelVersi.TabIndex = 60
        Me.LabelVersi.Text = "Rev. 20.08.17"
        Me.LabelVersi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBantuan
        '
        Me.LabelBantuan.AutoSize = True
        Me.LabelBantuan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelBantuan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBantuan.ForeColor = System.Drawing.Color.White
        Me.LabelBantuan.Location = New System.Drawing.Point(505, 171)
        Me.LabelBantuan.Name = "LabelBantuan"
        Me.LabelBantuan.Size = New System.Drawing.Size(232, 15)
        Me.LabelBantuan.TabIndex = 61
        Me.LabelBantuan.Text = "Jika Bell Tidak Menyala Otomatis ?"
        '
        'KetBin
        '
        Me.KetBin.AutoSize = True
        Me.KetBin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KetBin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KetBin.ForeColor = System.Drawing.Color.LimeGreen
        Me.KetBin.Location = New System.Drawing.Point(343, 136)
        Me.KetBin.Name = "KetBin"
        Me.KetBin.Size = New System.Drawing.Size(19, 15)
        Me.KetBin.TabIndex = 62
        Me.KetBin.Text = "**"
        '
        'Hari
        '
        Me.Hari.AutoSize = True
        Me.Hari.Location = New System.Drawing.Point(224, 77)
        Me.Hari.Name = "Hari"
        Me.Hari.Size = New System.Drawing.Size(75, 19)
        Me.Hari.TabIndex = 63
        Me.Hari.Text = "Pilihan Hari"
        Me.Hari.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 589)
        Me.Controls.Add(Me.Hari)
        Me.Controls.Add(Me.KetBin)
        Me.Controls.Add(Me.LabelBantuan)
        Me.Controls.Add(Me.LabelVersi)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.ButtonMixer)
        Me.Controls.Add(Me.MetroComboBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelJam)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Resizable = False
        Me.Style = MetroFramework.MetroColorStyle.Green
        Me.Text = "Bel Sekolah Gratis | Dari Indonesia Untuk Indonesia"
        Me.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroTabControl1.ResumeLayout(False)
        Me.MetroTabPage1.ResumeLayout(False)
        Me.MetroTabPage1.PerformLayout()
        Me.MetroTabPage2.ResumeLayout(False)
        Me.MetroTabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents ButtonMixer As MetroFramework.Controls.MetroButton
    Friend WithEvents ButtonSimpan As MetroFramework.Controls.MetroButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelJam As System.Windows.Forms.Label
    Friend WithEvents LabelNamaSekolah As System.Windows.Forms.Label
    Friend WithEvents MetroButton2 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton3 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton4 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton5 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton6 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton7 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton8 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton9 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton10 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton11 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton12 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton13 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton14 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton15 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton16 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton17 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton18 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton19 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton20 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton21 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton22 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton23 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton24 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton25 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton26 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton27 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton28 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton29 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton30 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton31 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton32 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton33 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton34 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroTextBox2 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox3 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox4 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox5 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox6 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox7 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox8 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox9 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
End Class
