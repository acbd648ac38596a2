<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class test
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(test))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pind = New System.Windows.Forms.Panel()
        Me.portacom = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.baudrate = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.intervallol = New System.Windows.Forms.ComboBox()
        Me.l4 = New System.Windows.Forms.Label()
        Me.contom = New System.Windows.Forms.Button()
        Me.l1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.l18 = New System.Windows.Forms.Label()
        Me.connst = New System.Windows.Forms.PictureBox()
        Me.attesa = New System.Windows.Forms.Panel()
        Me.l19 = New System.Windows.Forms.Label()
        Me.bar1 = New System.Windows.Forms.ProgressBar()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.l17 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.plettura = New System.Windows.Forms.Label()
        Me.listbox2 = New System.Windows.Forms.DataGridView()
        Me.idslave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ll = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pbar = New System.Windows.Forms.Timer(Me.components)
        Me.bs = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.conta = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
        Me.pind.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.connst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.listbox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bs.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.NumericUpDown1)
        Me.Panel5.Controls.Add(Me.pind)
        Me.Panel5.Controls.Add(Me.contom)
        Me.Panel5.Controls.Add(Me.l1)
        Me.Panel5.Location = New System.Drawing.Point(12, 89)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(232, 238)
        Me.Panel5.TabIndex = 40
        '
        'pind
        '
        Me.pind.BackColor = System.Drawing.Color.Silver
        Me.pind.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pind.Controls.Add(Me.NumericUpDown2)
        Me.pind.Controls.Add(Me.portacom)
        Me.pind.Controls.Add(Me.Label3)
        Me.pind.Controls.Add(Me.l3)
        Me.pind.Controls.Add(Me.baudrate)
        Me.pind.Controls.Add(Me.Label1)
        Me.pind.Controls.Add(Me.Label2)
        Me.pind.Controls.Add(Me.intervallol)
        Me.pind.Controls.Add(Me.l4)
        Me.pind.Location = New System.Drawing.Point(4, 31)
        Me.pind.Name = "pind"
        Me.pind.Size = New System.Drawing.Size(222, 164)
        Me.pind.TabIndex = 137
        '
        'portacom
        '
        Me.portacom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portacom.FormattingEnabled = True
        Me.portacom.Location = New System.Drawing.Point(141, 6)
        Me.portacom.Name = "portacom"
        Me.portacom.Size = New System.Drawing.Size(70, 24)
        Me.portacom.TabIndex = 36
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Com Port"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.BackColor = System.Drawing.Color.Transparent
        Me.l3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.Location = New System.Drawing.Point(4, 41)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(140, 16)
        Me.l3.TabIndex = 27
        Me.l3.Text = "From primary address"
        '
        'baudrate
        '
        Me.baudrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baudrate.FormattingEnabled = True
        Me.baudrate.Items.AddRange(New Object() {"300", "2400", "9600"})
        Me.baudrate.Location = New System.Drawing.Point(141, 130)
        Me.baudrate.Name = "baudrate"
        Me.baudrate.Size = New System.Drawing.Size(70, 24)
        Me.baudrate.TabIndex = 34
        Me.baudrate.Text = "2400"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 16)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Reading interval (minutes)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Baudrate"
        '
        'intervallol
        '
        Me.intervallol.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intervallol.FormattingEnabled = True
        Me.intervallol.Items.AddRange(New Object() {"1", "30", "60", "240", "1440"})
        Me.intervallol.Location = New System.Drawing.Point(170, 100)
        Me.intervallol.Name = "intervallol"
        Me.intervallol.Size = New System.Drawing.Size(40, 24)
        Me.intervallol.TabIndex = 32
        Me.intervallol.Text = "1"
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.BackColor = System.Drawing.Color.Transparent
        Me.l4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.Location = New System.Drawing.Point(4, 72)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(126, 16)
        Me.l4.TabIndex = 28
        Me.l4.Text = "To primary address"
        '
        'contom
        '
        Me.contom.BackColor = System.Drawing.Color.White
        Me.contom.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.contom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.contom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.contom.FlatAppearance.BorderSize = 0
        Me.contom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.contom.Location = New System.Drawing.Point(140, 201)
        Me.contom.Name = "contom"
        Me.contom.Size = New System.Drawing.Size(70, 41)
        Me.contom.TabIndex = 136
        Me.contom.Text = "Start readings"
        Me.contom.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.contom.UseVisualStyleBackColor = False
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.Location = New System.Drawing.Point(4, 7)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(73, 16)
        Me.l1.TabIndex = 19
        Me.l1.Text = "Setup Test"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.l18)
        Me.Panel1.Controls.Add(Me.connst)
        Me.Panel1.Controls.Add(Me.attesa)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.l17)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 334)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(617, 155)
        Me.Panel1.TabIndex = 41
        '
        'l18
        '
        Me.l18.AutoSize = True
        Me.l18.BackColor = System.Drawing.Color.White
        Me.l18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.l18.Location = New System.Drawing.Point(59, 114)
        Me.l18.Name = "l18"
        Me.l18.Size = New System.Drawing.Size(92, 13)
        Me.l18.TabIndex = 140
        Me.l18.Text = "Connection status"
        '
        'connst
        '
        Me.connst.BackColor = System.Drawing.Color.White
        Me.connst.Image = Global.telvatec.My.Resources.Resources.cc01
        Me.connst.Location = New System.Drawing.Point(12, 96)
        Me.connst.Name = "connst"
        Me.connst.Size = New System.Drawing.Size(49, 41)
        Me.connst.TabIndex = 139
        Me.connst.TabStop = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.White
        Me.attesa.Controls.Add(Me.l19)
        Me.attesa.Controls.Add(Me.bar1)
        Me.attesa.Location = New System.Drawing.Point(183, 102)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(137, 36)
        Me.attesa.TabIndex = 138
        Me.attesa.Visible = False
        '
        'l19
        '
        Me.l19.AutoSize = True
        Me.l19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.l19.Location = New System.Drawing.Point(1, 20)
        Me.l19.Name = "l19"
        Me.l19.Size = New System.Drawing.Size(120, 13)
        Me.l19.TabIndex = 138
        Me.l19.Text = "Waiting for data transfer"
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
        'Button5
        '
        Me.Button5.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(374, 114)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(79, 42)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Copy Log"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(452, 114)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(79, 42)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Copy Selection"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'l17
        '
        Me.l17.AutoSize = True
        Me.l17.BackColor = System.Drawing.Color.White
        Me.l17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l17.Location = New System.Drawing.Point(10, 7)
        Me.l17.Name = "l17"
        Me.l17.Size = New System.Drawing.Size(84, 13)
        Me.l17.TabIndex = 9
        Me.l17.Text = "ComPort Activity"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(530, 114)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 42)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Clear Log"
        Me.Button1.UseVisualStyleBackColor = True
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
        Me.ListBox1.Size = New System.Drawing.Size(597, 69)
        Me.ListBox1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.plettura)
        Me.Panel2.Controls.Add(Me.listbox2)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Location = New System.Drawing.Point(250, 89)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(359, 238)
        Me.Panel2.TabIndex = 42
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 198)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 16)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "Prossima lettura tra:"
        '
        'plettura
        '
        Me.plettura.AutoSize = True
        Me.plettura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plettura.ForeColor = System.Drawing.Color.Black
        Me.plettura.Location = New System.Drawing.Point(38, 217)
        Me.plettura.Name = "plettura"
        Me.plettura.Size = New System.Drawing.Size(15, 16)
        Me.plettura.TabIndex = 139
        Me.plettura.Text = "0"
        '
        'listbox2
        '
        Me.listbox2.AllowUserToAddRows = False
        Me.listbox2.AllowUserToDeleteRows = False
        Me.listbox2.AllowUserToResizeColumns = False
        Me.listbox2.AllowUserToResizeRows = False
        Me.listbox2.BackgroundColor = System.Drawing.Color.White
        Me.listbox2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.listbox2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.listbox2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.listbox2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.listbox2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idslave, Me.Data, Me.ll, Me.stato})
        Me.listbox2.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.listbox2.DefaultCellStyle = DataGridViewCellStyle2
        Me.listbox2.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.listbox2.Location = New System.Drawing.Point(9, 42)
        Me.listbox2.MultiSelect = False
        Me.listbox2.Name = "listbox2"
        Me.listbox2.ReadOnly = True
        Me.listbox2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.listbox2.RowHeadersVisible = False
        Me.listbox2.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.listbox2.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.listbox2.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.listbox2.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.listbox2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.listbox2.Size = New System.Drawing.Size(341, 140)
        Me.listbox2.TabIndex = 18
        '
        'idslave
        '
        Me.idslave.HeaderText = "ID"
        Me.idslave.Name = "idslave"
        Me.idslave.ReadOnly = True
        Me.idslave.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.idslave.Width = 40
        '
        'Data
        '
        Me.Data.HeaderText = "Value"
        Me.Data.Name = "Data"
        Me.Data.ReadOnly = True
        Me.Data.Width = 80
        '
        'll
        '
        Me.ll.HeaderText = "BR"
        Me.ll.Name = "ll"
        Me.ll.ReadOnly = True
        Me.ll.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ll.Width = 60
        '
        'stato
        '
        Me.stato.FillWeight = 150.0!
        Me.stato.HeaderText = "data-ora"
        Me.stato.Name = "stato"
        Me.stato.ReadOnly = True
        Me.stato.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.stato.Width = 130
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(280, 201)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 41)
        Me.Button4.TabIndex = 138
        Me.Button4.Text = "Export readings"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Location = New System.Drawing.Point(4, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(351, 164)
        Me.Panel3.TabIndex = 137
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(211, 201)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 41)
        Me.Button2.TabIndex = 136
        Me.Button2.Text = "Clear readings"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'bs
        '
        Me.bs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.bs.BackgroundImage = Global.telvatec.My.Resources.Resources.top6
        Me.bs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bs.Controls.Add(Me.Button7)
        Me.bs.Dock = System.Windows.Forms.DockStyle.Top
        Me.bs.Location = New System.Drawing.Point(0, 0)
        Me.bs.Name = "bs"
        Me.bs.Size = New System.Drawing.Size(617, 83)
        Me.bs.TabIndex = 43
        '
        'Button7
        '
        Me.Button7.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Image = Global.telvatec.My.Resources.Resources.esci1
        Me.Button7.Location = New System.Drawing.Point(0, -2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(77, 39)
        Me.Button7.TabIndex = 16
        Me.Button7.UseVisualStyleBackColor = True
        '
        'conta
        '
        Me.conta.Interval = 1000
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(156, 70)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 22)
        Me.NumericUpDown1.TabIndex = 37
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(150, 65)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {253, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(60, 22)
        Me.NumericUpDown2.TabIndex = 38
        Me.NumericUpDown2.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 16)
        Me.Label5.TabIndex = 141
        Me.Label5.Text = "Readings"
        '
        'test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.telvatec.My.Resources.Resources.sfondo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(617, 489)
        Me.Controls.Add(Me.bs)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "test"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reading test"
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pind.ResumeLayout(False)
        Me.pind.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.connst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.attesa.ResumeLayout(False)
        Me.attesa.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.listbox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bs.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents l18 As System.Windows.Forms.Label
    Friend WithEvents connst As System.Windows.Forms.PictureBox
    Friend WithEvents attesa As System.Windows.Forms.Panel
    Friend WithEvents l19 As System.Windows.Forms.Label
    Friend WithEvents bar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents l17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents intervallol As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents contom As System.Windows.Forms.Button
    Friend WithEvents pind As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents portacom As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pbar As System.Windows.Forms.Timer
    Friend WithEvents bs As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents plettura As System.Windows.Forms.Label
    Friend WithEvents listbox2 As System.Windows.Forms.DataGridView
    Friend WithEvents idslave As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ll As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents conta As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
