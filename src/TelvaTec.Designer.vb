<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TelvaTec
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TelvaTec))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.writec = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.titolo2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Ids1 = New System.Windows.Forms.Label()
        Me.model = New System.Windows.Forms.Label()
        Me.et6 = New System.Windows.Forms.Label()
        Me.counter1 = New System.Windows.Forms.Label()
        Me.et4 = New System.Windows.Forms.Label()
        Me.et5 = New System.Windows.Forms.Label()
        Me.busstate = New System.Windows.Forms.Label()
        Me.et8 = New System.Windows.Forms.Label()
        Me.generation = New System.Windows.Forms.Label()
        Me.et7 = New System.Windows.Forms.Label()
        Me.tipo = New System.Windows.Forms.Label()
        Me.manufact = New System.Windows.Forms.Label()
        Me.rt = New System.Windows.Forms.Button()
        Me.writet = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.titolo4 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.et17 = New System.Windows.Forms.Label()
        Me.ubr = New System.Windows.Forms.Button()
        Me.nbaudrate = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.titolo1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.address = New System.Windows.Forms.NumericUpDown()
        Me.rfrsh = New System.Windows.Forms.Button()
        Me.portacom = New System.Windows.Forms.ComboBox()
        Me.baudrate = New System.Windows.Forms.ComboBox()
        Me.et3 = New System.Windows.Forms.Label()
        Me.et2 = New System.Windows.Forms.Label()
        Me.et1 = New System.Windows.Forms.Label()
        Me.contom = New System.Windows.Forms.Button()
        Me.Mporte = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.md1 = New System.Windows.Forms.NumericUpDown()
        Me.ms1 = New System.Windows.Forms.NumericUpDown()
        Me.contatore1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.um1 = New System.Windows.Forms.ComboBox()
        Me.et14 = New System.Windows.Forms.Label()
        Me.et15 = New System.Windows.Forms.Label()
        Me.et16 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.md2 = New System.Windows.Forms.NumericUpDown()
        Me.ms2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.contatore2 = New System.Windows.Forms.NumericUpDown()
        Me.et13 = New System.Windows.Forms.Label()
        Me.um2 = New System.Windows.Forms.ComboBox()
        Me.et11 = New System.Windows.Forms.Label()
        Me.et12 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.titolo3 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.tlettura1 = New System.Windows.Forms.ComboBox()
        Me.et10 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.pind = New System.Windows.Forms.Panel()
        Me.upa = New System.Windows.Forms.Button()
        Me.indp1 = New System.Windows.Forms.NumericUpDown()
        Me.et9 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pbar = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.av2 = New System.Windows.Forms.Label()
        Me.connst = New System.Windows.Forms.PictureBox()
        Me.attesa = New System.Windows.Forms.Panel()
        Me.av1 = New System.Windows.Forms.Label()
        Me.bar1 = New System.Windows.Forms.ProgressBar()
        Me.copy1 = New System.Windows.Forms.Button()
        Me.copy2 = New System.Windows.Forms.Button()
        Me.et18 = New System.Windows.Forms.Label()
        Me.copy3 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.bs = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mporte.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.md1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ms1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.contatore1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.md2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ms2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.contatore2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.pind.SuspendLayout()
        CType(Me.indp1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.connst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        Me.bs.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 83)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(603, 352)
        Me.Panel2.TabIndex = 18
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel3.BackgroundImage = My.Resources.Resources.sfondo
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Panel17)
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.writec)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.rt)
        Me.Panel3.Controls.Add(Me.writet)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.contom)
        Me.Panel3.Controls.Add(Me.Mporte)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Location = New System.Drawing.Point(-6, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(609, 354)
        Me.Panel3.TabIndex = 3
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel17.Location = New System.Drawing.Point(593, 128)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(4, 165)
        Me.Panel17.TabIndex = 150
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel15.Location = New System.Drawing.Point(305, 126)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(4, 165)
        Me.Panel15.TabIndex = 136
        '
        'writec
        '
        Me.writec.BackColor = System.Drawing.Color.White
        Me.writec.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.writec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.writec.FlatAppearance.BorderSize = 0
        Me.writec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.writec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.writec.Location = New System.Drawing.Point(448, 255)
        Me.writec.Name = "writec"
        Me.writec.Size = New System.Drawing.Size(135, 25)
        Me.writec.TabIndex = 149
        Me.writec.Text = "Write Configuration"
        Me.writec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.writec.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.titolo2)
        Me.Panel8.Controls.Add(Me.Panel7)
        Me.Panel8.Location = New System.Drawing.Point(14, 217)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(279, 130)
        Me.Panel8.TabIndex = 139
        '
        'titolo2
        '
        Me.titolo2.AutoSize = True
        Me.titolo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.titolo2.Location = New System.Drawing.Point(5, 5)
        Me.titolo2.Name = "titolo2"
        Me.titolo2.Size = New System.Drawing.Size(66, 16)
        Me.titolo2.TabIndex = 140
        Me.titolo2.Text = "Meter Info"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Ids1)
        Me.Panel7.Controls.Add(Me.model)
        Me.Panel7.Controls.Add(Me.et6)
        Me.Panel7.Controls.Add(Me.counter1)
        Me.Panel7.Controls.Add(Me.et4)
        Me.Panel7.Controls.Add(Me.et5)
        Me.Panel7.Controls.Add(Me.busstate)
        Me.Panel7.Controls.Add(Me.et8)
        Me.Panel7.Controls.Add(Me.generation)
        Me.Panel7.Controls.Add(Me.et7)
        Me.Panel7.Controls.Add(Me.tipo)
        Me.Panel7.Controls.Add(Me.manufact)
        Me.Panel7.Location = New System.Drawing.Point(5, 24)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(269, 100)
        Me.Panel7.TabIndex = 138
        '
        'Ids1
        '
        Me.Ids1.AutoSize = True
        Me.Ids1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ids1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Ids1.Location = New System.Drawing.Point(151, 4)
        Me.Ids1.Name = "Ids1"
        Me.Ids1.Size = New System.Drawing.Size(0, 13)
        Me.Ids1.TabIndex = 146
        '
        'model
        '
        Me.model.AutoSize = True
        Me.model.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.model.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.model.Location = New System.Drawing.Point(119, 39)
        Me.model.Name = "model"
        Me.model.Size = New System.Drawing.Size(0, 13)
        Me.model.TabIndex = 144
        '
        'et6
        '
        Me.et6.AutoSize = True
        Me.et6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.et6.Location = New System.Drawing.Point(6, 38)
        Me.et6.Name = "et6"
        Me.et6.Size = New System.Drawing.Size(59, 13)
        Me.et6.TabIndex = 22
        Me.et6.Text = "Generation"
        '
        'counter1
        '
        Me.counter1.AutoSize = True
        Me.counter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.counter1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.counter1.Location = New System.Drawing.Point(105, 76)
        Me.counter1.Name = "counter1"
        Me.counter1.Size = New System.Drawing.Size(0, 13)
        Me.counter1.TabIndex = 142
        '
        'et4
        '
        Me.et4.AutoSize = True
        Me.et4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.et4.Location = New System.Drawing.Point(6, 3)
        Me.et4.Name = "et4"
        Me.et4.Size = New System.Drawing.Size(99, 13)
        Me.et4.TabIndex = 125
        Me.et4.Text = "Secondary Address"
        '
        'et5
        '
        Me.et5.AutoSize = True
        Me.et5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.et5.Location = New System.Drawing.Point(6, 21)
        Me.et5.Name = "et5"
        Me.et5.Size = New System.Drawing.Size(70, 13)
        Me.et5.TabIndex = 20
        Me.et5.Text = "Manufacturer"
        '
        'busstate
        '
        Me.busstate.AutoSize = True
        Me.busstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busstate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.busstate.Location = New System.Drawing.Point(105, 58)
        Me.busstate.Name = "busstate"
        Me.busstate.Size = New System.Drawing.Size(0, 13)
        Me.busstate.TabIndex = 141
        '
        'et8
        '
        Me.et8.AutoSize = True
        Me.et8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.et8.Location = New System.Drawing.Point(6, 75)
        Me.et8.Name = "et8"
        Me.et8.Size = New System.Drawing.Size(44, 13)
        Me.et8.TabIndex = 128
        Me.et8.Text = "Counter"
        '
        'generation
        '
        Me.generation.AutoSize = True
        Me.generation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.generation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.generation.Location = New System.Drawing.Point(105, 39)
        Me.generation.Name = "generation"
        Me.generation.Size = New System.Drawing.Size(0, 13)
        Me.generation.TabIndex = 140
        '
        'et7
        '
        Me.et7.AutoSize = True
        Me.et7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.et7.Location = New System.Drawing.Point(6, 57)
        Me.et7.Name = "et7"
        Me.et7.Size = New System.Drawing.Size(69, 13)
        Me.et7.TabIndex = 23
        Me.et7.Text = "M-BUS State"
        '
        'tipo
        '
        Me.tipo.AutoSize = True
        Me.tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.tipo.Location = New System.Drawing.Point(66, 41)
        Me.tipo.Name = "tipo"
        Me.tipo.Size = New System.Drawing.Size(0, 13)
        Me.tipo.TabIndex = 139
        '
        'manufact
        '
        Me.manufact.AutoSize = True
        Me.manufact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.manufact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.manufact.Location = New System.Drawing.Point(105, 21)
        Me.manufact.Name = "manufact"
        Me.manufact.Size = New System.Drawing.Size(0, 13)
        Me.manufact.TabIndex = 138
        '
        'rt
        '
        Me.rt.BackColor = System.Drawing.Color.White
        Me.rt.BackgroundImage = My.Resources.Resources.tastol
        Me.rt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rt.Enabled = False
        Me.rt.FlatAppearance.BorderSize = 0
        Me.rt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rt.Location = New System.Drawing.Point(88, 244)
        Me.rt.Name = "rt"
        Me.rt.Size = New System.Drawing.Size(70, 41)
        Me.rt.TabIndex = 137
        Me.rt.Text = "Reading test"
        Me.rt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rt.UseVisualStyleBackColor = False
        Me.rt.Visible = False
        '
        'writet
        '
        Me.writet.BackColor = System.Drawing.Color.White
        Me.writet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.writet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.writet.Enabled = False
        Me.writet.FlatAppearance.BorderSize = 0
        Me.writet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.writet.Location = New System.Drawing.Point(458, 306)
        Me.writet.Name = "writet"
        Me.writet.Size = New System.Drawing.Size(145, 41)
        Me.writet.TabIndex = 133
        Me.writet.Text = "Write to Meter"
        Me.writet.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.titolo4)
        Me.Panel6.Controls.Add(Me.Panel10)
        Me.Panel6.Location = New System.Drawing.Point(14, 137)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(279, 76)
        Me.Panel6.TabIndex = 132
        '
        'titolo4
        '
        Me.titolo4.AutoSize = True
        Me.titolo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo4.ForeColor = System.Drawing.Color.Black
        Me.titolo4.Location = New System.Drawing.Point(3, 6)
        Me.titolo4.Name = "titolo4"
        Me.titolo4.Size = New System.Drawing.Size(147, 16)
        Me.titolo4.TabIndex = 127
        Me.titolo4.Text = "Modify M-Bus Baudrate"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.et17)
        Me.Panel10.Controls.Add(Me.ubr)
        Me.Panel10.Controls.Add(Me.nbaudrate)
        Me.Panel10.Location = New System.Drawing.Point(4, 26)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(270, 45)
        Me.Panel10.TabIndex = 126
        '
        'et17
        '
        Me.et17.AutoSize = True
        Me.et17.BackColor = System.Drawing.Color.Transparent
        Me.et17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et17.Location = New System.Drawing.Point(5, 7)
        Me.et17.Name = "et17"
        Me.et17.Size = New System.Drawing.Size(76, 32)
        Me.et17.TabIndex = 18
        Me.et17.Text = "New M-Bus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Baudrate"
        '
        'ubr
        '
        Me.ubr.BackColor = System.Drawing.Color.White
        Me.ubr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ubr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ubr.FlatAppearance.BorderSize = 0
        Me.ubr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.ubr.Location = New System.Drawing.Point(96, 14)
        Me.ubr.Name = "ubr"
        Me.ubr.Size = New System.Drawing.Size(70, 24)
        Me.ubr.TabIndex = 135
        Me.ubr.Text = "Update"
        Me.ubr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ubr.UseVisualStyleBackColor = False
        '
        'nbaudrate
        '
        Me.nbaudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nbaudrate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.nbaudrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbaudrate.FormattingEnabled = True
        Me.nbaudrate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.nbaudrate.Items.AddRange(New Object() {"300", "2400", "9600"})
        Me.nbaudrate.Location = New System.Drawing.Point(193, 13)
        Me.nbaudrate.Name = "nbaudrate"
        Me.nbaudrate.Size = New System.Drawing.Size(70, 24)
        Me.nbaudrate.TabIndex = 26
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.titolo1)
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Location = New System.Drawing.Point(14, 8)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(279, 125)
        Me.Panel5.TabIndex = 39
        '
        'titolo1
        '
        Me.titolo1.AutoSize = True
        Me.titolo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo1.ForeColor = System.Drawing.Color.Black
        Me.titolo1.Location = New System.Drawing.Point(4, 6)
        Me.titolo1.Name = "titolo1"
        Me.titolo1.Size = New System.Drawing.Size(98, 16)
        Me.titolo1.TabIndex = 19
        Me.titolo1.Text = "ComPort Setup"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.address)
        Me.Panel4.Controls.Add(Me.rfrsh)
        Me.Panel4.Controls.Add(Me.portacom)
        Me.Panel4.Controls.Add(Me.baudrate)
        Me.Panel4.Controls.Add(Me.et3)
        Me.Panel4.Controls.Add(Me.et2)
        Me.Panel4.Controls.Add(Me.et1)
        Me.Panel4.Location = New System.Drawing.Point(5, 27)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(269, 94)
        Me.Panel4.TabIndex = 38
        '
        'address
        '
        Me.address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.address.Location = New System.Drawing.Point(204, 62)
        Me.address.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.address.Name = "address"
        Me.address.Size = New System.Drawing.Size(58, 22)
        Me.address.TabIndex = 143
        Me.address.Value = New Decimal(New Integer() {254, 0, 0, 0})
        '
        'rfrsh
        '
        Me.rfrsh.BackColor = System.Drawing.Color.White
        Me.rfrsh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rfrsh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rfrsh.FlatAppearance.BorderSize = 0
        Me.rfrsh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.rfrsh.Location = New System.Drawing.Point(95, 4)
        Me.rfrsh.Name = "rfrsh"
        Me.rfrsh.Size = New System.Drawing.Size(70, 25)
        Me.rfrsh.TabIndex = 136
        Me.rfrsh.Text = "Refresh"
        Me.rfrsh.UseVisualStyleBackColor = False
        '
        'portacom
        '
        Me.portacom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.portacom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.portacom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portacom.FormattingEnabled = True
        Me.portacom.Location = New System.Drawing.Point(171, 5)
        Me.portacom.Name = "portacom"
        Me.portacom.Size = New System.Drawing.Size(91, 24)
        Me.portacom.TabIndex = 24
        '
        'baudrate
        '
        Me.baudrate.DisplayMember = "2400"
        Me.baudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.baudrate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.baudrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baudrate.FormattingEnabled = True
        Me.baudrate.Items.AddRange(New Object() {"300", "2400", "9600"})
        Me.baudrate.Location = New System.Drawing.Point(192, 33)
        Me.baudrate.Name = "baudrate"
        Me.baudrate.Size = New System.Drawing.Size(70, 24)
        Me.baudrate.TabIndex = 25
        Me.baudrate.ValueMember = "2400"
        '
        'et3
        '
        Me.et3.AutoSize = True
        Me.et3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et3.Location = New System.Drawing.Point(6, 64)
        Me.et3.Name = "et3"
        Me.et3.Size = New System.Drawing.Size(100, 16)
        Me.et3.TabIndex = 19
        Me.et3.Text = "M-Bus Address"
        '
        'et2
        '
        Me.et2.AutoSize = True
        Me.et2.BackColor = System.Drawing.Color.Transparent
        Me.et2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et2.Location = New System.Drawing.Point(6, 36)
        Me.et2.Name = "et2"
        Me.et2.Size = New System.Drawing.Size(63, 16)
        Me.et2.TabIndex = 17
        Me.et2.Text = "Baudrate"
        '
        'et1
        '
        Me.et1.AutoSize = True
        Me.et1.BackColor = System.Drawing.Color.Transparent
        Me.et1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et1.Location = New System.Drawing.Point(6, 8)
        Me.et1.Name = "et1"
        Me.et1.Size = New System.Drawing.Size(60, 16)
        Me.et1.TabIndex = 16
        Me.et1.Text = "ComPort"
        '
        'contom
        '
        Me.contom.BackColor = System.Drawing.Color.White
        Me.contom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.contom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.contom.FlatAppearance.BorderSize = 0
        Me.contom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.contom.Location = New System.Drawing.Point(299, 306)
        Me.contom.Name = "contom"
        Me.contom.Size = New System.Drawing.Size(145, 41)
        Me.contom.TabIndex = 2
        Me.contom.Text = "Read from Meter"
        Me.contom.UseVisualStyleBackColor = False
        '
        'Mporte
        '
        Me.Mporte.Controls.Add(Me.TabPage1)
        Me.Mporte.Controls.Add(Me.TabPage2)
        Me.Mporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mporte.ItemSize = New System.Drawing.Size(200, 20)
        Me.Mporte.Location = New System.Drawing.Point(309, 129)
        Me.Mporte.Name = "Mporte"
        Me.Mporte.SelectedIndex = 0
        Me.Mporte.Size = New System.Drawing.Size(285, 162)
        Me.Mporte.TabIndex = 37
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.md1)
        Me.TabPage1.Controls.Add(Me.ms1)
        Me.TabPage1.Controls.Add(Me.contatore1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.um1)
        Me.TabPage1.Controls.Add(Me.et14)
        Me.TabPage1.Controls.Add(Me.et15)
        Me.TabPage1.Controls.Add(Me.et16)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(277, 134)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Meter Pulse 1"
        '
        'md1
        '
        Me.md1.Location = New System.Drawing.Point(220, 40)
        Me.md1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.md1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.md1.Name = "md1"
        Me.md1.Size = New System.Drawing.Size(50, 22)
        Me.md1.TabIndex = 148
        Me.md1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ms1
        '
        Me.ms1.Location = New System.Drawing.Point(155, 40)
        Me.ms1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ms1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ms1.Name = "ms1"
        Me.ms1.Size = New System.Drawing.Size(50, 22)
        Me.ms1.TabIndex = 147
        Me.ms1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ms1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'contatore1
        '
        Me.contatore1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contatore1.Location = New System.Drawing.Point(184, 12)
        Me.contatore1.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.contatore1.Name = "contatore1"
        Me.contatore1.Size = New System.Drawing.Size(86, 22)
        Me.contatore1.TabIndex = 146
        Me.contatore1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(206, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 20)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "/"
        '
        'um1
        '
        Me.um1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.um1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.um1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.um1.FormattingEnabled = True
        Me.um1.Location = New System.Drawing.Point(106, 71)
        Me.um1.Name = "um1"
        Me.um1.Size = New System.Drawing.Size(164, 21)
        Me.um1.TabIndex = 136
        '
        'et14
        '
        Me.et14.AutoSize = True
        Me.et14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et14.Location = New System.Drawing.Point(7, 14)
        Me.et14.Name = "et14"
        Me.et14.Size = New System.Drawing.Size(84, 16)
        Me.et14.TabIndex = 134
        Me.et14.Text = "Instant Value"
        '
        'et15
        '
        Me.et15.AutoSize = True
        Me.et15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et15.Location = New System.Drawing.Point(7, 42)
        Me.et15.Name = "et15"
        Me.et15.Size = New System.Drawing.Size(79, 16)
        Me.et15.TabIndex = 127
        Me.et15.Text = "Multiplicator"
        '
        'et16
        '
        Me.et16.AutoSize = True
        Me.et16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et16.Location = New System.Drawing.Point(7, 72)
        Me.et16.Name = "et16"
        Me.et16.Size = New System.Drawing.Size(35, 16)
        Me.et16.TabIndex = 41
        Me.et16.Text = "U.M."
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.md2)
        Me.TabPage2.Controls.Add(Me.ms2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.contatore2)
        Me.TabPage2.Controls.Add(Me.et13)
        Me.TabPage2.Controls.Add(Me.um2)
        Me.TabPage2.Controls.Add(Me.et11)
        Me.TabPage2.Controls.Add(Me.et12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(277, 134)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Meter Pulse 2"
        '
        'md2
        '
        Me.md2.Location = New System.Drawing.Point(220, 40)
        Me.md2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.md2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.md2.Name = "md2"
        Me.md2.Size = New System.Drawing.Size(50, 22)
        Me.md2.TabIndex = 151
        Me.md2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ms2
        '
        Me.ms2.Location = New System.Drawing.Point(155, 40)
        Me.ms2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ms2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ms2.Name = "ms2"
        Me.ms2.Size = New System.Drawing.Size(50, 22)
        Me.ms2.TabIndex = 150
        Me.ms2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ms2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(206, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 20)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "/"
        '
        'contatore2
        '
        Me.contatore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contatore2.Location = New System.Drawing.Point(184, 12)
        Me.contatore2.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.contatore2.Name = "contatore2"
        Me.contatore2.Size = New System.Drawing.Size(86, 22)
        Me.contatore2.TabIndex = 147
        Me.contatore2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'et13
        '
        Me.et13.AutoSize = True
        Me.et13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et13.Location = New System.Drawing.Point(7, 72)
        Me.et13.Name = "et13"
        Me.et13.Size = New System.Drawing.Size(35, 16)
        Me.et13.TabIndex = 124
        Me.et13.Text = "U.M."
        '
        'um2
        '
        Me.um2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.um2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.um2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.um2.FormattingEnabled = True
        Me.um2.Location = New System.Drawing.Point(106, 71)
        Me.um2.Name = "um2"
        Me.um2.Size = New System.Drawing.Size(164, 21)
        Me.um2.TabIndex = 108
        '
        'et11
        '
        Me.et11.AutoSize = True
        Me.et11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et11.Location = New System.Drawing.Point(7, 14)
        Me.et11.Name = "et11"
        Me.et11.Size = New System.Drawing.Size(84, 16)
        Me.et11.TabIndex = 106
        Me.et11.Text = "Instant Value"
        '
        'et12
        '
        Me.et12.AutoSize = True
        Me.et12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et12.Location = New System.Drawing.Point(7, 42)
        Me.et12.Name = "et12"
        Me.et12.Size = New System.Drawing.Size(79, 16)
        Me.et12.TabIndex = 99
        Me.et12.Text = "Multiplicator"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.titolo3)
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Controls.Add(Me.pind)
        Me.Panel9.Location = New System.Drawing.Point(299, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(304, 288)
        Me.Panel9.TabIndex = 138
        '
        'titolo3
        '
        Me.titolo3.AutoSize = True
        Me.titolo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo3.ForeColor = System.Drawing.Color.Black
        Me.titolo3.Location = New System.Drawing.Point(3, 6)
        Me.titolo3.Name = "titolo3"
        Me.titolo3.Size = New System.Drawing.Size(149, 16)
        Me.titolo3.TabIndex = 127
        Me.titolo3.Text = "Primary M-Bus Address"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Location = New System.Drawing.Point(-1, 70)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(302, 212)
        Me.Panel11.TabIndex = 140
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.tlettura1)
        Me.Panel12.Controls.Add(Me.et10)
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Location = New System.Drawing.Point(4, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(295, 214)
        Me.Panel12.TabIndex = 126
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(-1, 34)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(293, 1)
        Me.Panel13.TabIndex = 136
        '
        'tlettura1
        '
        Me.tlettura1.BackColor = System.Drawing.Color.White
        Me.tlettura1.DisplayMember = "testo"
        Me.tlettura1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tlettura1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tlettura1.FormattingEnabled = True
        Me.tlettura1.Items.AddRange(New Object() {"Electricity", "Gas", "Heat", "Steam", "Warm Water (30 °C … 90 °C)", "Water", "Heat Cost Allocator", "Compressed Air", "Cooling load meter: outlet", "Cooling load meter: inlet", "Heat: inlet", "Heat / Cooling load meter"})
        Me.tlettura1.Location = New System.Drawing.Point(112, 6)
        Me.tlettura1.Name = "tlettura1"
        Me.tlettura1.Size = New System.Drawing.Size(165, 21)
        Me.tlettura1.TabIndex = 133
        Me.tlettura1.ValueMember = "id"
        '
        'et10
        '
        Me.et10.AutoSize = True
        Me.et10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et10.Location = New System.Drawing.Point(9, 7)
        Me.et10.Name = "et10"
        Me.et10.Size = New System.Drawing.Size(56, 16)
        Me.et10.TabIndex = 132
        Me.et10.Text = "Medium"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel14.Location = New System.Drawing.Point(-1, 35)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(293, 10)
        Me.Panel14.TabIndex = 134
        '
        'pind
        '
        Me.pind.BackColor = System.Drawing.Color.Silver
        Me.pind.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pind.Controls.Add(Me.upa)
        Me.pind.Controls.Add(Me.indp1)
        Me.pind.Controls.Add(Me.et9)
        Me.pind.Location = New System.Drawing.Point(4, 27)
        Me.pind.Name = "pind"
        Me.pind.Size = New System.Drawing.Size(295, 257)
        Me.pind.TabIndex = 126
        '
        'upa
        '
        Me.upa.BackColor = System.Drawing.Color.White
        Me.upa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.upa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.upa.FlatAppearance.BorderSize = 0
        Me.upa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.upa.Location = New System.Drawing.Point(127, 8)
        Me.upa.Name = "upa"
        Me.upa.Size = New System.Drawing.Size(70, 24)
        Me.upa.TabIndex = 145
        Me.upa.Text = "Update"
        Me.upa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.upa.UseVisualStyleBackColor = False
        '
        'indp1
        '
        Me.indp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indp1.Location = New System.Drawing.Point(220, 8)
        Me.indp1.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.indp1.Name = "indp1"
        Me.indp1.Size = New System.Drawing.Size(58, 22)
        Me.indp1.TabIndex = 144
        '
        'et9
        '
        Me.et9.AutoSize = True
        Me.et9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et9.Location = New System.Drawing.Point(6, 10)
        Me.et9.Name = "et9"
        Me.et9.Size = New System.Drawing.Size(108, 16)
        Me.et9.TabIndex = 124
        Me.et9.Text = "Primary Address"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.av2)
        Me.Panel1.Controls.Add(Me.connst)
        Me.Panel1.Controls.Add(Me.attesa)
        Me.Panel1.Controls.Add(Me.copy1)
        Me.Panel1.Controls.Add(Me.copy2)
        Me.Panel1.Controls.Add(Me.et18)
        Me.Panel1.Controls.Add(Me.copy3)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 435)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 155)
        Me.Panel1.TabIndex = 17
        '
        'av2
        '
        Me.av2.AutoSize = True
        Me.av2.BackColor = System.Drawing.Color.White
        Me.av2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.av2.Location = New System.Drawing.Point(59, 114)
        Me.av2.Name = "av2"
        Me.av2.Size = New System.Drawing.Size(92, 13)
        Me.av2.TabIndex = 140
        Me.av2.Text = "Connection status"
        '
        'connst
        '
        Me.connst.BackColor = System.Drawing.Color.White
        Me.connst.Image = My.Resources.Resources.cc01
        Me.connst.Location = New System.Drawing.Point(12, 96)
        Me.connst.Name = "connst"
        Me.connst.Size = New System.Drawing.Size(49, 41)
        Me.connst.TabIndex = 139
        Me.connst.TabStop = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.White
        Me.attesa.Controls.Add(Me.av1)
        Me.attesa.Controls.Add(Me.bar1)
        Me.attesa.Location = New System.Drawing.Point(183, 102)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(137, 36)
        Me.attesa.TabIndex = 138
        Me.attesa.Visible = False
        '
        'av1
        '
        Me.av1.AutoSize = True
        Me.av1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.av1.Location = New System.Drawing.Point(1, 20)
        Me.av1.Name = "av1"
        Me.av1.Size = New System.Drawing.Size(120, 13)
        Me.av1.TabIndex = 138
        Me.av1.Text = "Waiting for data transfer"
        '
        'bar1
        '
        Me.bar1.BackColor = System.Drawing.Color.Red
        Me.bar1.ForeColor = System.Drawing.Color.Red
        Me.bar1.Location = New System.Drawing.Point(3, 6)
        Me.bar1.Name = "bar1"
        Me.bar1.Size = New System.Drawing.Size(118, 10)
        Me.bar1.TabIndex = 137
        '
        'copy1
        '
        Me.copy1.BackgroundImage = My.Resources.Resources.tastol
        Me.copy1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.copy1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.copy1.Enabled = False
        Me.copy1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.copy1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.copy1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.copy1.Location = New System.Drawing.Point(367, 117)
        Me.copy1.Name = "copy1"
        Me.copy1.Size = New System.Drawing.Size(77, 39)
        Me.copy1.TabIndex = 11
        Me.copy1.Text = "Copy Log"
        Me.copy1.UseVisualStyleBackColor = True
        '
        'copy2
        '
        Me.copy2.BackgroundImage = My.Resources.Resources.tastol
        Me.copy2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.copy2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.copy2.Enabled = False
        Me.copy2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.copy2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.copy2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.copy2.Location = New System.Drawing.Point(442, 117)
        Me.copy2.Name = "copy2"
        Me.copy2.Size = New System.Drawing.Size(77, 39)
        Me.copy2.TabIndex = 10
        Me.copy2.Text = "Copy Selection"
        Me.copy2.UseVisualStyleBackColor = True
        '
        'et18
        '
        Me.et18.AutoSize = True
        Me.et18.BackColor = System.Drawing.Color.White
        Me.et18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et18.Location = New System.Drawing.Point(10, 7)
        Me.et18.Name = "et18"
        Me.et18.Size = New System.Drawing.Size(84, 13)
        Me.et18.TabIndex = 9
        Me.et18.Text = "ComPort Activity"
        '
        'copy3
        '
        Me.copy3.BackgroundImage = My.Resources.Resources.tastol
        Me.copy3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.copy3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.copy3.Enabled = False
        Me.copy3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.copy3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.copy3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.copy3.Location = New System.Drawing.Point(518, 117)
        Me.copy3.Name = "copy3"
        Me.copy3.Size = New System.Drawing.Size(77, 39)
        Me.copy3.TabIndex = 8
        Me.copy3.Text = "Clear Log"
        Me.copy3.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 26)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(585, 69)
        Me.ListBox1.TabIndex = 7
        '
        'bs
        '
        Me.bs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bs.BackgroundImage = My.Resources.Resources.top9
        Me.bs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bs.Controls.Add(Me.Button1)
        Me.bs.Controls.Add(Me.Button6)
        Me.bs.Controls.Add(Me.Button4)
        Me.bs.Dock = System.Windows.Forms.DockStyle.Top
        Me.bs.Location = New System.Drawing.Point(0, 0)
        Me.bs.Name = "bs"
        Me.bs.Size = New System.Drawing.Size(603, 83)
        Me.bs.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.tastol
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = My.Resources.Resources.tstl3
        Me.Button1.Location = New System.Drawing.Point(75, -2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 39)
        Me.Button1.TabIndex = 18
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = ""
        Me.Button6.BackgroundImage = My.Resources.Resources.tastol
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Button6.Image = My.Resources.Resources.info6
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.Location = New System.Drawing.Point(-1, -2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(77, 39)
        Me.Button6.TabIndex = 17
        Me.Button6.Tag = ""
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.tastol
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = My.Resources.Resources.esci1
        Me.Button4.Location = New System.Drawing.Point(150, -2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(77, 39)
        Me.Button4.TabIndex = 16
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TelvaTec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 590)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.bs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(613, 623)
        Me.MinimumSize = New System.Drawing.Size(613, 623)
        Me.Name = "TelvaTec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mporte.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.md1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ms1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.contatore1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.md2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ms2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.contatore2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.pind.ResumeLayout(False)
        Me.pind.PerformLayout()
        CType(Me.indp1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.connst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.attesa.ResumeLayout(False)
        Me.attesa.PerformLayout()
        Me.bs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bs As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents copy3 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Mporte As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents et13 As System.Windows.Forms.Label
    Friend WithEvents um2 As System.Windows.Forms.ComboBox
    Friend WithEvents et11 As System.Windows.Forms.Label
    Friend WithEvents et12 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents contom As System.Windows.Forms.Button
    Friend WithEvents portacom As System.Windows.Forms.ComboBox
    Friend WithEvents nbaudrate As System.Windows.Forms.ComboBox
    Friend WithEvents baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents et7 As System.Windows.Forms.Label
    Friend WithEvents et6 As System.Windows.Forms.Label
    Friend WithEvents et5 As System.Windows.Forms.Label
    Friend WithEvents et3 As System.Windows.Forms.Label
    Friend WithEvents et17 As System.Windows.Forms.Label
    Friend WithEvents et2 As System.Windows.Forms.Label
    Friend WithEvents et1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents titolo1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents et18 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents um1 As System.Windows.Forms.ComboBox
    Friend WithEvents et14 As System.Windows.Forms.Label
    Friend WithEvents et8 As System.Windows.Forms.Label
    Friend WithEvents et15 As System.Windows.Forms.Label
    Friend WithEvents et4 As System.Windows.Forms.Label
    Friend WithEvents et9 As System.Windows.Forms.Label
    Friend WithEvents et16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents pind As System.Windows.Forms.Panel
    Friend WithEvents titolo4 As System.Windows.Forms.Label
    Friend WithEvents counter1 As System.Windows.Forms.Label
    Friend WithEvents busstate As System.Windows.Forms.Label
    Friend WithEvents generation As System.Windows.Forms.Label
    Friend WithEvents tipo As System.Windows.Forms.Label
    Friend WithEvents manufact As System.Windows.Forms.Label
    Friend WithEvents copy2 As System.Windows.Forms.Button
    Friend WithEvents copy1 As System.Windows.Forms.Button
    Friend WithEvents address As System.Windows.Forms.NumericUpDown
    Friend WithEvents indp1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents contatore1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents contatore2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents writet As System.Windows.Forms.Button
    Friend WithEvents md1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ms1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents md2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ms2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ubr As System.Windows.Forms.Button
    Friend WithEvents rfrsh As System.Windows.Forms.Button
    Friend WithEvents bar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbar As System.Windows.Forms.Timer
    Friend WithEvents attesa As System.Windows.Forms.Panel
    Friend WithEvents av1 As System.Windows.Forms.Label
    Friend WithEvents av2 As System.Windows.Forms.Label
    Friend WithEvents connst As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents rt As System.Windows.Forms.Button
    Friend WithEvents model As System.Windows.Forms.Label
    Friend WithEvents titolo2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents titolo3 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Ids1 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents tlettura1 As System.Windows.Forms.ComboBox
    Friend WithEvents et10 As System.Windows.Forms.Label
    Friend WithEvents upa As System.Windows.Forms.Button
    Friend WithEvents writec As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel

End Class
