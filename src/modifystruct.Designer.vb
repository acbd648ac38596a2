<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modifystruct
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.texttab59 = New System.Windows.Forms.TextBox()
        Me.texttab58 = New System.Windows.Forms.TextBox()
        Me.lingua = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.idlingua = New System.Windows.Forms.TextBox()
        Me.texttab57 = New System.Windows.Forms.TextBox()
        Me.texttab54 = New System.Windows.Forms.TextBox()
        Me.pdt = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.texttab56 = New System.Windows.Forms.TextBox()
        Me.texttab55 = New System.Windows.Forms.TextBox()
        Me.texttab53 = New System.Windows.Forms.TextBox()
        Me.texttab52 = New System.Windows.Forms.TextBox()
        Me.texttab51 = New System.Windows.Forms.TextBox()
        Me.texttab50 = New System.Windows.Forms.TextBox()
        Me.texttab49 = New System.Windows.Forms.TextBox()
        Me.texttab48 = New System.Windows.Forms.TextBox()
        Me.texttab47 = New System.Windows.Forms.TextBox()
        Me.texttab46 = New System.Windows.Forms.TextBox()
        Me.texttab45 = New System.Windows.Forms.TextBox()
        Me.texttab44 = New System.Windows.Forms.TextBox()
        Me.texttab43 = New System.Windows.Forms.TextBox()
        Me.texttab42 = New System.Windows.Forms.TextBox()
        Me.texttab41 = New System.Windows.Forms.TextBox()
        Me.texttab40 = New System.Windows.Forms.TextBox()
        Me.texttab39 = New System.Windows.Forms.TextBox()
        Me.texttab38 = New System.Windows.Forms.TextBox()
        Me.texttab37 = New System.Windows.Forms.TextBox()
        Me.texttab36 = New System.Windows.Forms.TextBox()
        Me.texttab35 = New System.Windows.Forms.TextBox()
        Me.texttab34 = New System.Windows.Forms.TextBox()
        Me.texttab33 = New System.Windows.Forms.TextBox()
        Me.texttab32 = New System.Windows.Forms.TextBox()
        Me.texttab31 = New System.Windows.Forms.TextBox()
        Me.texttab30 = New System.Windows.Forms.TextBox()
        Me.texttab29 = New System.Windows.Forms.TextBox()
        Me.texttab28 = New System.Windows.Forms.TextBox()
        Me.texttab27 = New System.Windows.Forms.TextBox()
        Me.texttab26 = New System.Windows.Forms.TextBox()
        Me.texttab25 = New System.Windows.Forms.TextBox()
        Me.texttab24 = New System.Windows.Forms.TextBox()
        Me.texttab23 = New System.Windows.Forms.TextBox()
        Me.texttab22 = New System.Windows.Forms.TextBox()
        Me.texttab21 = New System.Windows.Forms.TextBox()
        Me.texttab20 = New System.Windows.Forms.TextBox()
        Me.texttab19 = New System.Windows.Forms.TextBox()
        Me.texttab18 = New System.Windows.Forms.TextBox()
        Me.texttab17 = New System.Windows.Forms.TextBox()
        Me.texttab16 = New System.Windows.Forms.TextBox()
        Me.texttab15 = New System.Windows.Forms.TextBox()
        Me.texttab14 = New System.Windows.Forms.TextBox()
        Me.texttab13 = New System.Windows.Forms.TextBox()
        Me.texttab12 = New System.Windows.Forms.TextBox()
        Me.texttab11 = New System.Windows.Forms.TextBox()
        Me.texttab10 = New System.Windows.Forms.TextBox()
        Me.texttab9 = New System.Windows.Forms.TextBox()
        Me.texttab8 = New System.Windows.Forms.TextBox()
        Me.texttab7 = New System.Windows.Forms.TextBox()
        Me.texttab6 = New System.Windows.Forms.TextBox()
        Me.texttab5 = New System.Windows.Forms.TextBox()
        Me.texttab4 = New System.Windows.Forms.TextBox()
        Me.texttab3 = New System.Windows.Forms.TextBox()
        Me.texttab2 = New System.Windows.Forms.TextBox()
        Me.texttab1 = New System.Windows.Forms.TextBox()
        Me.texttab0 = New System.Windows.Forms.TextBox()
        Me.ltab59 = New System.Windows.Forms.Label()
        Me.ltab58 = New System.Windows.Forms.Label()
        Me.ltab57 = New System.Windows.Forms.Label()
        Me.ltab56 = New System.Windows.Forms.Label()
        Me.ltab55 = New System.Windows.Forms.Label()
        Me.ltab54 = New System.Windows.Forms.Label()
        Me.ltab53 = New System.Windows.Forms.Label()
        Me.ltab52 = New System.Windows.Forms.Label()
        Me.ltab51 = New System.Windows.Forms.Label()
        Me.ltab50 = New System.Windows.Forms.Label()
        Me.ltab49 = New System.Windows.Forms.Label()
        Me.ltab48 = New System.Windows.Forms.Label()
        Me.ltab47 = New System.Windows.Forms.Label()
        Me.ltab46 = New System.Windows.Forms.Label()
        Me.ltab45 = New System.Windows.Forms.Label()
        Me.ltab44 = New System.Windows.Forms.Label()
        Me.ltab43 = New System.Windows.Forms.Label()
        Me.ltab42 = New System.Windows.Forms.Label()
        Me.ltab41 = New System.Windows.Forms.Label()
        Me.ltab40 = New System.Windows.Forms.Label()
        Me.ltab39 = New System.Windows.Forms.Label()
        Me.ltab38 = New System.Windows.Forms.Label()
        Me.ltab37 = New System.Windows.Forms.Label()
        Me.ltab36 = New System.Windows.Forms.Label()
        Me.ltab35 = New System.Windows.Forms.Label()
        Me.ltab34 = New System.Windows.Forms.Label()
        Me.ltab33 = New System.Windows.Forms.Label()
        Me.ltab32 = New System.Windows.Forms.Label()
        Me.ltab31 = New System.Windows.Forms.Label()
        Me.ltab30 = New System.Windows.Forms.Label()
        Me.ltab29 = New System.Windows.Forms.Label()
        Me.ltab28 = New System.Windows.Forms.Label()
        Me.ltab27 = New System.Windows.Forms.Label()
        Me.ltab26 = New System.Windows.Forms.Label()
        Me.ltab25 = New System.Windows.Forms.Label()
        Me.ltab24 = New System.Windows.Forms.Label()
        Me.ltab23 = New System.Windows.Forms.Label()
        Me.ltab22 = New System.Windows.Forms.Label()
        Me.ltab21 = New System.Windows.Forms.Label()
        Me.ltab20 = New System.Windows.Forms.Label()
        Me.ltab19 = New System.Windows.Forms.Label()
        Me.ltab18 = New System.Windows.Forms.Label()
        Me.ltab17 = New System.Windows.Forms.Label()
        Me.ltab16 = New System.Windows.Forms.Label()
        Me.ltab15 = New System.Windows.Forms.Label()
        Me.ltab14 = New System.Windows.Forms.Label()
        Me.ltab13 = New System.Windows.Forms.Label()
        Me.ltab12 = New System.Windows.Forms.Label()
        Me.ltab11 = New System.Windows.Forms.Label()
        Me.ltab10 = New System.Windows.Forms.Label()
        Me.ltab9 = New System.Windows.Forms.Label()
        Me.ltab8 = New System.Windows.Forms.Label()
        Me.ltab7 = New System.Windows.Forms.Label()
        Me.ltab6 = New System.Windows.Forms.Label()
        Me.ltab5 = New System.Windows.Forms.Label()
        Me.ltab4 = New System.Windows.Forms.Label()
        Me.ltab2 = New System.Windows.Forms.Label()
        Me.ltab3 = New System.Windows.Forms.Label()
        Me.ltab1 = New System.Windows.Forms.Label()
        Me.ltab0 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pdt.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Language"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(562, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 39)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(12, 1020)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 242
        Me.Label4.Text = "Allerts"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(12, 604)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 13)
        Me.Label3.TabIndex = 241
        Me.Label3.Text = "Tab Titles and Buttons"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "Internal Tabs"
        '
        'texttab59
        '
        Me.texttab59.Enabled = False
        Me.texttab59.Location = New System.Drawing.Point(276, 1830)
        Me.texttab59.Multiline = True
        Me.texttab59.Name = "texttab59"
        Me.texttab59.Size = New System.Drawing.Size(362, 20)
        Me.texttab59.TabIndex = 239
        '
        'texttab58
        '
        Me.texttab58.Enabled = False
        Me.texttab58.Location = New System.Drawing.Point(276, 1804)
        Me.texttab58.Multiline = True
        Me.texttab58.Name = "texttab58"
        Me.texttab58.Size = New System.Drawing.Size(362, 20)
        Me.texttab58.TabIndex = 238
        '
        'lingua
        '
        Me.lingua.Location = New System.Drawing.Point(84, 23)
        Me.lingua.Multiline = True
        Me.lingua.Name = "lingua"
        Me.lingua.Size = New System.Drawing.Size(298, 20)
        Me.lingua.TabIndex = 181
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lingua)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(692, 54)
        Me.Panel1.TabIndex = 125
        '
        'Button2
        '
        Me.Button2.BackgroundImage = Global.telvatec.My.Resources.Resources.tastol
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(628, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 39)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(692, 54)
        Me.ShapeContainer2.TabIndex = 182
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = -2
        Me.LineShape4.X2 = 977
        Me.LineShape4.Y1 = 53
        Me.LineShape4.Y2 = 53
        '
        'idlingua
        '
        Me.idlingua.Location = New System.Drawing.Point(15, 1103)
        Me.idlingua.Name = "idlingua"
        Me.idlingua.Size = New System.Drawing.Size(157, 20)
        Me.idlingua.TabIndex = 120
        Me.idlingua.Visible = False
        '
        'texttab57
        '
        Me.texttab57.Enabled = False
        Me.texttab57.Location = New System.Drawing.Point(276, 1780)
        Me.texttab57.Multiline = True
        Me.texttab57.Name = "texttab57"
        Me.texttab57.Size = New System.Drawing.Size(362, 20)
        Me.texttab57.TabIndex = 237
        '
        'texttab54
        '
        Me.texttab54.Location = New System.Drawing.Point(276, 1702)
        Me.texttab54.Multiline = True
        Me.texttab54.Name = "texttab54"
        Me.texttab54.Size = New System.Drawing.Size(362, 20)
        Me.texttab54.TabIndex = 234
        '
        'pdt
        '
        Me.pdt.AutoScroll = True
        Me.pdt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pdt.Controls.Add(Me.Label5)
        Me.pdt.Controls.Add(Me.Panel4)
        Me.pdt.Controls.Add(Me.Panel3)
        Me.pdt.Controls.Add(Me.Panel2)
        Me.pdt.Controls.Add(Me.Label4)
        Me.pdt.Controls.Add(Me.Label3)
        Me.pdt.Controls.Add(Me.Label2)
        Me.pdt.Controls.Add(Me.texttab59)
        Me.pdt.Controls.Add(Me.texttab58)
        Me.pdt.Controls.Add(Me.idlingua)
        Me.pdt.Controls.Add(Me.texttab57)
        Me.pdt.Controls.Add(Me.texttab56)
        Me.pdt.Controls.Add(Me.texttab55)
        Me.pdt.Controls.Add(Me.texttab54)
        Me.pdt.Controls.Add(Me.texttab53)
        Me.pdt.Controls.Add(Me.texttab52)
        Me.pdt.Controls.Add(Me.texttab51)
        Me.pdt.Controls.Add(Me.texttab50)
        Me.pdt.Controls.Add(Me.texttab49)
        Me.pdt.Controls.Add(Me.texttab48)
        Me.pdt.Controls.Add(Me.texttab47)
        Me.pdt.Controls.Add(Me.texttab46)
        Me.pdt.Controls.Add(Me.texttab45)
        Me.pdt.Controls.Add(Me.texttab44)
        Me.pdt.Controls.Add(Me.texttab43)
        Me.pdt.Controls.Add(Me.texttab42)
        Me.pdt.Controls.Add(Me.texttab41)
        Me.pdt.Controls.Add(Me.texttab40)
        Me.pdt.Controls.Add(Me.texttab39)
        Me.pdt.Controls.Add(Me.texttab38)
        Me.pdt.Controls.Add(Me.texttab37)
        Me.pdt.Controls.Add(Me.texttab36)
        Me.pdt.Controls.Add(Me.texttab35)
        Me.pdt.Controls.Add(Me.texttab34)
        Me.pdt.Controls.Add(Me.texttab33)
        Me.pdt.Controls.Add(Me.texttab32)
        Me.pdt.Controls.Add(Me.texttab31)
        Me.pdt.Controls.Add(Me.texttab30)
        Me.pdt.Controls.Add(Me.texttab29)
        Me.pdt.Controls.Add(Me.texttab28)
        Me.pdt.Controls.Add(Me.texttab27)
        Me.pdt.Controls.Add(Me.texttab26)
        Me.pdt.Controls.Add(Me.texttab25)
        Me.pdt.Controls.Add(Me.texttab24)
        Me.pdt.Controls.Add(Me.texttab23)
        Me.pdt.Controls.Add(Me.texttab22)
        Me.pdt.Controls.Add(Me.texttab21)
        Me.pdt.Controls.Add(Me.texttab20)
        Me.pdt.Controls.Add(Me.texttab19)
        Me.pdt.Controls.Add(Me.texttab18)
        Me.pdt.Controls.Add(Me.texttab17)
        Me.pdt.Controls.Add(Me.texttab16)
        Me.pdt.Controls.Add(Me.texttab15)
        Me.pdt.Controls.Add(Me.texttab14)
        Me.pdt.Controls.Add(Me.texttab13)
        Me.pdt.Controls.Add(Me.texttab12)
        Me.pdt.Controls.Add(Me.texttab11)
        Me.pdt.Controls.Add(Me.texttab10)
        Me.pdt.Controls.Add(Me.texttab9)
        Me.pdt.Controls.Add(Me.texttab8)
        Me.pdt.Controls.Add(Me.texttab7)
        Me.pdt.Controls.Add(Me.texttab6)
        Me.pdt.Controls.Add(Me.texttab5)
        Me.pdt.Controls.Add(Me.texttab4)
        Me.pdt.Controls.Add(Me.texttab3)
        Me.pdt.Controls.Add(Me.texttab2)
        Me.pdt.Controls.Add(Me.texttab1)
        Me.pdt.Controls.Add(Me.texttab0)
        Me.pdt.Controls.Add(Me.ltab59)
        Me.pdt.Controls.Add(Me.ltab58)
        Me.pdt.Controls.Add(Me.ltab57)
        Me.pdt.Controls.Add(Me.ltab56)
        Me.pdt.Controls.Add(Me.ltab55)
        Me.pdt.Controls.Add(Me.ltab54)
        Me.pdt.Controls.Add(Me.ltab53)
        Me.pdt.Controls.Add(Me.ltab52)
        Me.pdt.Controls.Add(Me.ltab51)
        Me.pdt.Controls.Add(Me.ltab50)
        Me.pdt.Controls.Add(Me.ltab49)
        Me.pdt.Controls.Add(Me.ltab48)
        Me.pdt.Controls.Add(Me.ltab47)
        Me.pdt.Controls.Add(Me.ltab46)
        Me.pdt.Controls.Add(Me.ltab45)
        Me.pdt.Controls.Add(Me.ltab44)
        Me.pdt.Controls.Add(Me.ltab43)
        Me.pdt.Controls.Add(Me.ltab42)
        Me.pdt.Controls.Add(Me.ltab41)
        Me.pdt.Controls.Add(Me.ltab40)
        Me.pdt.Controls.Add(Me.ltab39)
        Me.pdt.Controls.Add(Me.ltab38)
        Me.pdt.Controls.Add(Me.ltab37)
        Me.pdt.Controls.Add(Me.ltab36)
        Me.pdt.Controls.Add(Me.ltab35)
        Me.pdt.Controls.Add(Me.ltab34)
        Me.pdt.Controls.Add(Me.ltab33)
        Me.pdt.Controls.Add(Me.ltab32)
        Me.pdt.Controls.Add(Me.ltab31)
        Me.pdt.Controls.Add(Me.ltab30)
        Me.pdt.Controls.Add(Me.ltab29)
        Me.pdt.Controls.Add(Me.ltab28)
        Me.pdt.Controls.Add(Me.ltab27)
        Me.pdt.Controls.Add(Me.ltab26)
        Me.pdt.Controls.Add(Me.ltab25)
        Me.pdt.Controls.Add(Me.ltab24)
        Me.pdt.Controls.Add(Me.ltab23)
        Me.pdt.Controls.Add(Me.ltab22)
        Me.pdt.Controls.Add(Me.ltab21)
        Me.pdt.Controls.Add(Me.ltab20)
        Me.pdt.Controls.Add(Me.ltab19)
        Me.pdt.Controls.Add(Me.ltab18)
        Me.pdt.Controls.Add(Me.ltab17)
        Me.pdt.Controls.Add(Me.ltab16)
        Me.pdt.Controls.Add(Me.ltab15)
        Me.pdt.Controls.Add(Me.ltab14)
        Me.pdt.Controls.Add(Me.ltab13)
        Me.pdt.Controls.Add(Me.ltab12)
        Me.pdt.Controls.Add(Me.ltab11)
        Me.pdt.Controls.Add(Me.ltab10)
        Me.pdt.Controls.Add(Me.ltab9)
        Me.pdt.Controls.Add(Me.ltab8)
        Me.pdt.Controls.Add(Me.ltab7)
        Me.pdt.Controls.Add(Me.ltab6)
        Me.pdt.Controls.Add(Me.ltab5)
        Me.pdt.Controls.Add(Me.ltab4)
        Me.pdt.Controls.Add(Me.ltab2)
        Me.pdt.Controls.Add(Me.ltab3)
        Me.pdt.Controls.Add(Me.ltab1)
        Me.pdt.Controls.Add(Me.ltab0)
        Me.pdt.Location = New System.Drawing.Point(11, 64)
        Me.pdt.Name = "pdt"
        Me.pdt.Size = New System.Drawing.Size(666, 451)
        Me.pdt.TabIndex = 124
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(147, 1803)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 246
        Me.Label5.Text = "."
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(15, 1038)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(620, 2)
        Me.Panel4.TabIndex = 245
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(15, 623)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(620, 2)
        Me.Panel3.TabIndex = 244
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(15, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(620, 2)
        Me.Panel2.TabIndex = 243
        '
        'texttab56
        '
        Me.texttab56.Location = New System.Drawing.Point(234, 967)
        Me.texttab56.Multiline = True
        Me.texttab56.Name = "texttab56"
        Me.texttab56.Size = New System.Drawing.Size(329, 20)
        Me.texttab56.TabIndex = 236
        '
        'texttab55
        '
        Me.texttab55.Location = New System.Drawing.Point(276, 1728)
        Me.texttab55.Multiline = True
        Me.texttab55.Name = "texttab55"
        Me.texttab55.Size = New System.Drawing.Size(362, 20)
        Me.texttab55.TabIndex = 235
        '
        'texttab53
        '
        Me.texttab53.Location = New System.Drawing.Point(276, 1678)
        Me.texttab53.Multiline = True
        Me.texttab53.Name = "texttab53"
        Me.texttab53.Size = New System.Drawing.Size(362, 20)
        Me.texttab53.TabIndex = 233
        '
        'texttab52
        '
        Me.texttab52.Location = New System.Drawing.Point(276, 1604)
        Me.texttab52.Multiline = True
        Me.texttab52.Name = "texttab52"
        Me.texttab52.Size = New System.Drawing.Size(362, 68)
        Me.texttab52.TabIndex = 232
        '
        'texttab51
        '
        Me.texttab51.Location = New System.Drawing.Point(276, 1578)
        Me.texttab51.Multiline = True
        Me.texttab51.Name = "texttab51"
        Me.texttab51.Size = New System.Drawing.Size(362, 20)
        Me.texttab51.TabIndex = 231
        '
        'texttab50
        '
        Me.texttab50.Location = New System.Drawing.Point(276, 1507)
        Me.texttab50.Multiline = True
        Me.texttab50.Name = "texttab50"
        Me.texttab50.Size = New System.Drawing.Size(362, 65)
        Me.texttab50.TabIndex = 230
        '
        'texttab49
        '
        Me.texttab49.Location = New System.Drawing.Point(276, 1483)
        Me.texttab49.Multiline = True
        Me.texttab49.Name = "texttab49"
        Me.texttab49.Size = New System.Drawing.Size(362, 20)
        Me.texttab49.TabIndex = 229
        '
        'texttab48
        '
        Me.texttab48.Location = New System.Drawing.Point(276, 1457)
        Me.texttab48.Multiline = True
        Me.texttab48.Name = "texttab48"
        Me.texttab48.Size = New System.Drawing.Size(362, 20)
        Me.texttab48.TabIndex = 228
        '
        'texttab47
        '
        Me.texttab47.Location = New System.Drawing.Point(276, 1431)
        Me.texttab47.Multiline = True
        Me.texttab47.Name = "texttab47"
        Me.texttab47.Size = New System.Drawing.Size(362, 20)
        Me.texttab47.TabIndex = 227
        '
        'texttab46
        '
        Me.texttab46.Location = New System.Drawing.Point(276, 1405)
        Me.texttab46.Multiline = True
        Me.texttab46.Name = "texttab46"
        Me.texttab46.Size = New System.Drawing.Size(362, 20)
        Me.texttab46.TabIndex = 226
        '
        'texttab45
        '
        Me.texttab45.Location = New System.Drawing.Point(276, 1381)
        Me.texttab45.Multiline = True
        Me.texttab45.Name = "texttab45"
        Me.texttab45.Size = New System.Drawing.Size(362, 20)
        Me.texttab45.TabIndex = 225
        '
        'texttab44
        '
        Me.texttab44.Location = New System.Drawing.Point(276, 1355)
        Me.texttab44.Multiline = True
        Me.texttab44.Name = "texttab44"
        Me.texttab44.Size = New System.Drawing.Size(362, 20)
        Me.texttab44.TabIndex = 224
        '
        'texttab43
        '
        Me.texttab43.Location = New System.Drawing.Point(276, 1329)
        Me.texttab43.Multiline = True
        Me.texttab43.Name = "texttab43"
        Me.texttab43.Size = New System.Drawing.Size(362, 20)
        Me.texttab43.TabIndex = 223
        '
        'texttab42
        '
        Me.texttab42.Location = New System.Drawing.Point(276, 1303)
        Me.texttab42.Multiline = True
        Me.texttab42.Name = "texttab42"
        Me.texttab42.Size = New System.Drawing.Size(362, 20)
        Me.texttab42.TabIndex = 222
        '
        'texttab41
        '
        Me.texttab41.Location = New System.Drawing.Point(276, 1279)
        Me.texttab41.Multiline = True
        Me.texttab41.Name = "texttab41"
        Me.texttab41.Size = New System.Drawing.Size(362, 20)
        Me.texttab41.TabIndex = 221
        '
        'texttab40
        '
        Me.texttab40.Location = New System.Drawing.Point(276, 1253)
        Me.texttab40.Multiline = True
        Me.texttab40.Name = "texttab40"
        Me.texttab40.Size = New System.Drawing.Size(362, 20)
        Me.texttab40.TabIndex = 220
        '
        'texttab39
        '
        Me.texttab39.Location = New System.Drawing.Point(276, 1229)
        Me.texttab39.Multiline = True
        Me.texttab39.Name = "texttab39"
        Me.texttab39.Size = New System.Drawing.Size(362, 20)
        Me.texttab39.TabIndex = 219
        '
        'texttab38
        '
        Me.texttab38.Location = New System.Drawing.Point(276, 1203)
        Me.texttab38.Multiline = True
        Me.texttab38.Name = "texttab38"
        Me.texttab38.Size = New System.Drawing.Size(362, 20)
        Me.texttab38.TabIndex = 218
        '
        'texttab37
        '
        Me.texttab37.Location = New System.Drawing.Point(276, 1179)
        Me.texttab37.Multiline = True
        Me.texttab37.Name = "texttab37"
        Me.texttab37.Size = New System.Drawing.Size(362, 20)
        Me.texttab37.TabIndex = 217
        '
        'texttab36
        '
        Me.texttab36.Location = New System.Drawing.Point(276, 1154)
        Me.texttab36.Multiline = True
        Me.texttab36.Name = "texttab36"
        Me.texttab36.Size = New System.Drawing.Size(362, 20)
        Me.texttab36.TabIndex = 216
        '
        'texttab35
        '
        Me.texttab35.Location = New System.Drawing.Point(276, 1129)
        Me.texttab35.Multiline = True
        Me.texttab35.Name = "texttab35"
        Me.texttab35.Size = New System.Drawing.Size(362, 20)
        Me.texttab35.TabIndex = 215
        '
        'texttab34
        '
        Me.texttab34.Location = New System.Drawing.Point(276, 1077)
        Me.texttab34.Multiline = True
        Me.texttab34.Name = "texttab34"
        Me.texttab34.Size = New System.Drawing.Size(362, 46)
        Me.texttab34.TabIndex = 214
        '
        'texttab33
        '
        Me.texttab33.Location = New System.Drawing.Point(276, 1052)
        Me.texttab33.Multiline = True
        Me.texttab33.Name = "texttab33"
        Me.texttab33.Size = New System.Drawing.Size(362, 20)
        Me.texttab33.TabIndex = 213
        '
        'texttab32
        '
        Me.texttab32.Location = New System.Drawing.Point(234, 940)
        Me.texttab32.Multiline = True
        Me.texttab32.Name = "texttab32"
        Me.texttab32.Size = New System.Drawing.Size(329, 20)
        Me.texttab32.TabIndex = 212
        '
        'texttab31
        '
        Me.texttab31.Location = New System.Drawing.Point(234, 914)
        Me.texttab31.Multiline = True
        Me.texttab31.Name = "texttab31"
        Me.texttab31.Size = New System.Drawing.Size(329, 20)
        Me.texttab31.TabIndex = 211
        '
        'texttab30
        '
        Me.texttab30.Location = New System.Drawing.Point(234, 888)
        Me.texttab30.Multiline = True
        Me.texttab30.Name = "texttab30"
        Me.texttab30.Size = New System.Drawing.Size(329, 20)
        Me.texttab30.TabIndex = 210
        '
        'texttab29
        '
        Me.texttab29.Location = New System.Drawing.Point(234, 864)
        Me.texttab29.Multiline = True
        Me.texttab29.Name = "texttab29"
        Me.texttab29.Size = New System.Drawing.Size(329, 20)
        Me.texttab29.TabIndex = 209
        '
        'texttab28
        '
        Me.texttab28.Location = New System.Drawing.Point(234, 838)
        Me.texttab28.Multiline = True
        Me.texttab28.Name = "texttab28"
        Me.texttab28.Size = New System.Drawing.Size(329, 20)
        Me.texttab28.TabIndex = 208
        '
        'texttab27
        '
        Me.texttab27.Location = New System.Drawing.Point(234, 812)
        Me.texttab27.Multiline = True
        Me.texttab27.Name = "texttab27"
        Me.texttab27.Size = New System.Drawing.Size(329, 20)
        Me.texttab27.TabIndex = 207
        '
        'texttab26
        '
        Me.texttab26.Location = New System.Drawing.Point(234, 786)
        Me.texttab26.Multiline = True
        Me.texttab26.Name = "texttab26"
        Me.texttab26.Size = New System.Drawing.Size(329, 20)
        Me.texttab26.TabIndex = 206
        '
        'texttab25
        '
        Me.texttab25.Location = New System.Drawing.Point(234, 762)
        Me.texttab25.Multiline = True
        Me.texttab25.Name = "texttab25"
        Me.texttab25.Size = New System.Drawing.Size(329, 20)
        Me.texttab25.TabIndex = 205
        '
        'texttab24
        '
        Me.texttab24.Location = New System.Drawing.Point(234, 736)
        Me.texttab24.Multiline = True
        Me.texttab24.Name = "texttab24"
        Me.texttab24.Size = New System.Drawing.Size(329, 20)
        Me.texttab24.TabIndex = 204
        '
        'texttab23
        '
        Me.texttab23.Location = New System.Drawing.Point(234, 710)
        Me.texttab23.Multiline = True
        Me.texttab23.Name = "texttab23"
        Me.texttab23.Size = New System.Drawing.Size(329, 20)
        Me.texttab23.TabIndex = 203
        '
        'texttab22
        '
        Me.texttab22.Location = New System.Drawing.Point(234, 684)
        Me.texttab22.Multiline = True
        Me.texttab22.Name = "texttab22"
        Me.texttab22.Size = New System.Drawing.Size(329, 20)
        Me.texttab22.TabIndex = 202
        '
        'texttab21
        '
        Me.texttab21.Location = New System.Drawing.Point(234, 660)
        Me.texttab21.Multiline = True
        Me.texttab21.Name = "texttab21"
        Me.texttab21.Size = New System.Drawing.Size(329, 20)
        Me.texttab21.TabIndex = 201
        '
        'texttab20
        '
        Me.texttab20.Location = New System.Drawing.Point(234, 634)
        Me.texttab20.Multiline = True
        Me.texttab20.Name = "texttab20"
        Me.texttab20.Size = New System.Drawing.Size(329, 20)
        Me.texttab20.TabIndex = 200
        '
        'texttab19
        '
        Me.texttab19.Location = New System.Drawing.Point(174, 568)
        Me.texttab19.Multiline = True
        Me.texttab19.Name = "texttab19"
        Me.texttab19.Size = New System.Drawing.Size(197, 20)
        Me.texttab19.TabIndex = 199
        '
        'texttab18
        '
        Me.texttab18.Location = New System.Drawing.Point(174, 542)
        Me.texttab18.Multiline = True
        Me.texttab18.Name = "texttab18"
        Me.texttab18.Size = New System.Drawing.Size(197, 20)
        Me.texttab18.TabIndex = 198
        '
        'texttab17
        '
        Me.texttab17.Location = New System.Drawing.Point(174, 518)
        Me.texttab17.Multiline = True
        Me.texttab17.Name = "texttab17"
        Me.texttab17.Size = New System.Drawing.Size(197, 20)
        Me.texttab17.TabIndex = 197
        '
        'texttab16
        '
        Me.texttab16.Location = New System.Drawing.Point(174, 450)
        Me.texttab16.Multiline = True
        Me.texttab16.Name = "texttab16"
        Me.texttab16.Size = New System.Drawing.Size(197, 46)
        Me.texttab16.TabIndex = 196
        '
        'texttab15
        '
        Me.texttab15.Location = New System.Drawing.Point(174, 424)
        Me.texttab15.Multiline = True
        Me.texttab15.Name = "texttab15"
        Me.texttab15.Size = New System.Drawing.Size(197, 20)
        Me.texttab15.TabIndex = 195
        '
        'texttab14
        '
        Me.texttab14.Location = New System.Drawing.Point(174, 398)
        Me.texttab14.Multiline = True
        Me.texttab14.Name = "texttab14"
        Me.texttab14.Size = New System.Drawing.Size(197, 20)
        Me.texttab14.TabIndex = 194
        '
        'texttab13
        '
        Me.texttab13.Location = New System.Drawing.Point(174, 374)
        Me.texttab13.Multiline = True
        Me.texttab13.Name = "texttab13"
        Me.texttab13.Size = New System.Drawing.Size(197, 20)
        Me.texttab13.TabIndex = 193
        '
        'texttab12
        '
        Me.texttab12.Location = New System.Drawing.Point(174, 348)
        Me.texttab12.Multiline = True
        Me.texttab12.Name = "texttab12"
        Me.texttab12.Size = New System.Drawing.Size(197, 20)
        Me.texttab12.TabIndex = 192
        '
        'texttab11
        '
        Me.texttab11.Location = New System.Drawing.Point(174, 322)
        Me.texttab11.Multiline = True
        Me.texttab11.Name = "texttab11"
        Me.texttab11.Size = New System.Drawing.Size(197, 20)
        Me.texttab11.TabIndex = 191
        '
        'texttab10
        '
        Me.texttab10.Location = New System.Drawing.Point(174, 296)
        Me.texttab10.Multiline = True
        Me.texttab10.Name = "texttab10"
        Me.texttab10.Size = New System.Drawing.Size(197, 20)
        Me.texttab10.TabIndex = 190
        '
        'texttab9
        '
        Me.texttab9.Location = New System.Drawing.Point(174, 272)
        Me.texttab9.Multiline = True
        Me.texttab9.Name = "texttab9"
        Me.texttab9.Size = New System.Drawing.Size(197, 20)
        Me.texttab9.TabIndex = 189
        '
        'texttab8
        '
        Me.texttab8.Location = New System.Drawing.Point(174, 246)
        Me.texttab8.Multiline = True
        Me.texttab8.Name = "texttab8"
        Me.texttab8.Size = New System.Drawing.Size(197, 20)
        Me.texttab8.TabIndex = 188
        '
        'texttab7
        '
        Me.texttab7.Location = New System.Drawing.Point(174, 220)
        Me.texttab7.Multiline = True
        Me.texttab7.Name = "texttab7"
        Me.texttab7.Size = New System.Drawing.Size(197, 20)
        Me.texttab7.TabIndex = 187
        '
        'texttab6
        '
        Me.texttab6.Location = New System.Drawing.Point(174, 194)
        Me.texttab6.Multiline = True
        Me.texttab6.Name = "texttab6"
        Me.texttab6.Size = New System.Drawing.Size(197, 20)
        Me.texttab6.TabIndex = 186
        '
        'texttab5
        '
        Me.texttab5.Location = New System.Drawing.Point(174, 170)
        Me.texttab5.Multiline = True
        Me.texttab5.Name = "texttab5"
        Me.texttab5.Size = New System.Drawing.Size(197, 20)
        Me.texttab5.TabIndex = 185
        '
        'texttab4
        '
        Me.texttab4.Location = New System.Drawing.Point(174, 144)
        Me.texttab4.Multiline = True
        Me.texttab4.Name = "texttab4"
        Me.texttab4.Size = New System.Drawing.Size(197, 20)
        Me.texttab4.TabIndex = 184
        '
        'texttab3
        '
        Me.texttab3.Location = New System.Drawing.Point(174, 118)
        Me.texttab3.Multiline = True
        Me.texttab3.Name = "texttab3"
        Me.texttab3.Size = New System.Drawing.Size(197, 20)
        Me.texttab3.TabIndex = 183
        '
        'texttab2
        '
        Me.texttab2.Location = New System.Drawing.Point(174, 92)
        Me.texttab2.Multiline = True
        Me.texttab2.Name = "texttab2"
        Me.texttab2.Size = New System.Drawing.Size(197, 20)
        Me.texttab2.TabIndex = 182
        '
        'texttab1
        '
        Me.texttab1.Location = New System.Drawing.Point(174, 68)
        Me.texttab1.Multiline = True
        Me.texttab1.Name = "texttab1"
        Me.texttab1.Size = New System.Drawing.Size(197, 20)
        Me.texttab1.TabIndex = 181
        '
        'texttab0
        '
        Me.texttab0.Location = New System.Drawing.Point(174, 42)
        Me.texttab0.Multiline = True
        Me.texttab0.Name = "texttab0"
        Me.texttab0.Size = New System.Drawing.Size(197, 20)
        Me.texttab0.TabIndex = 180
        '
        'ltab59
        '
        Me.ltab59.AutoSize = True
        Me.ltab59.Location = New System.Drawing.Point(12, 1829)
        Me.ltab59.Name = "ltab59"
        Me.ltab59.Size = New System.Drawing.Size(50, 13)
        Me.ltab59.TabIndex = 179
        Me.ltab59.Text = "Not used"
        '
        'ltab58
        '
        Me.ltab58.AutoSize = True
        Me.ltab58.Location = New System.Drawing.Point(12, 1804)
        Me.ltab58.Name = "ltab58"
        Me.ltab58.Size = New System.Drawing.Size(50, 13)
        Me.ltab58.TabIndex = 178
        Me.ltab58.Text = "Not used"
        '
        'ltab57
        '
        Me.ltab57.AutoSize = True
        Me.ltab57.Location = New System.Drawing.Point(12, 1779)
        Me.ltab57.Name = "ltab57"
        Me.ltab57.Size = New System.Drawing.Size(50, 13)
        Me.ltab57.TabIndex = 177
        Me.ltab57.Text = "Not used"
        '
        'ltab56
        '
        Me.ltab56.AutoSize = True
        Me.ltab56.Location = New System.Drawing.Point(12, 970)
        Me.ltab56.Name = "ltab56"
        Me.ltab56.Size = New System.Drawing.Size(50, 13)
        Me.ltab56.TabIndex = 176
        Me.ltab56.Text = "Not used"
        '
        'ltab55
        '
        Me.ltab55.AutoSize = True
        Me.ltab55.Location = New System.Drawing.Point(12, 1729)
        Me.ltab55.Name = "ltab55"
        Me.ltab55.Size = New System.Drawing.Size(24, 13)
        Me.ltab55.TabIndex = 175
        Me.ltab55.Text = "ltab"
        '
        'ltab54
        '
        Me.ltab54.AutoSize = True
        Me.ltab54.Location = New System.Drawing.Point(12, 1704)
        Me.ltab54.Name = "ltab54"
        Me.ltab54.Size = New System.Drawing.Size(24, 13)
        Me.ltab54.TabIndex = 174
        Me.ltab54.Text = "ltab"
        '
        'ltab53
        '
        Me.ltab53.AutoSize = True
        Me.ltab53.Location = New System.Drawing.Point(12, 1679)
        Me.ltab53.Name = "ltab53"
        Me.ltab53.Size = New System.Drawing.Size(24, 13)
        Me.ltab53.TabIndex = 173
        Me.ltab53.Text = "ltab"
        '
        'ltab52
        '
        Me.ltab52.AutoSize = True
        Me.ltab52.Location = New System.Drawing.Point(12, 1606)
        Me.ltab52.Name = "ltab52"
        Me.ltab52.Size = New System.Drawing.Size(24, 13)
        Me.ltab52.TabIndex = 172
        Me.ltab52.Text = "ltab"
        '
        'ltab51
        '
        Me.ltab51.AutoSize = True
        Me.ltab51.Location = New System.Drawing.Point(12, 1581)
        Me.ltab51.Name = "ltab51"
        Me.ltab51.Size = New System.Drawing.Size(24, 13)
        Me.ltab51.TabIndex = 171
        Me.ltab51.Text = "ltab"
        '
        'ltab50
        '
        Me.ltab50.AutoSize = True
        Me.ltab50.Location = New System.Drawing.Point(12, 1511)
        Me.ltab50.Name = "ltab50"
        Me.ltab50.Size = New System.Drawing.Size(24, 13)
        Me.ltab50.TabIndex = 170
        Me.ltab50.Text = "ltab"
        '
        'ltab49
        '
        Me.ltab49.AutoSize = True
        Me.ltab49.Location = New System.Drawing.Point(12, 1486)
        Me.ltab49.Name = "ltab49"
        Me.ltab49.Size = New System.Drawing.Size(24, 13)
        Me.ltab49.TabIndex = 169
        Me.ltab49.Text = "ltab"
        '
        'ltab48
        '
        Me.ltab48.AutoSize = True
        Me.ltab48.Location = New System.Drawing.Point(12, 1461)
        Me.ltab48.Name = "ltab48"
        Me.ltab48.Size = New System.Drawing.Size(24, 13)
        Me.ltab48.TabIndex = 168
        Me.ltab48.Text = "ltab"
        '
        'ltab47
        '
        Me.ltab47.AutoSize = True
        Me.ltab47.Location = New System.Drawing.Point(12, 1436)
        Me.ltab47.Name = "ltab47"
        Me.ltab47.Size = New System.Drawing.Size(24, 13)
        Me.ltab47.TabIndex = 167
        Me.ltab47.Text = "ltab"
        '
        'ltab46
        '
        Me.ltab46.AutoSize = True
        Me.ltab46.Location = New System.Drawing.Point(12, 1411)
        Me.ltab46.Name = "ltab46"
        Me.ltab46.Size = New System.Drawing.Size(24, 13)
        Me.ltab46.TabIndex = 166
        Me.ltab46.Text = "ltab"
        '
        'ltab45
        '
        Me.ltab45.AutoSize = True
        Me.ltab45.Location = New System.Drawing.Point(12, 1386)
        Me.ltab45.Name = "ltab45"
        Me.ltab45.Size = New System.Drawing.Size(24, 13)
        Me.ltab45.TabIndex = 165
        Me.ltab45.Text = "ltab"
        '
        'ltab44
        '
        Me.ltab44.AutoSize = True
        Me.ltab44.Location = New System.Drawing.Point(12, 1361)
        Me.ltab44.Name = "ltab44"
        Me.ltab44.Size = New System.Drawing.Size(24, 13)
        Me.ltab44.TabIndex = 164
        Me.ltab44.Text = "ltab"
        '
        'ltab43
        '
        Me.ltab43.AutoSize = True
        Me.ltab43.Location = New System.Drawing.Point(12, 1336)
        Me.ltab43.Name = "ltab43"
        Me.ltab43.Size = New System.Drawing.Size(24, 13)
        Me.ltab43.TabIndex = 163
        Me.ltab43.Text = "ltab"
        '
        'ltab42
        '
        Me.ltab42.AutoSize = True
        Me.ltab42.Location = New System.Drawing.Point(12, 1311)
        Me.ltab42.Name = "ltab42"
        Me.ltab42.Size = New System.Drawing.Size(24, 13)
        Me.ltab42.TabIndex = 162
        Me.ltab42.Text = "ltab"
        '
        'ltab41
        '
        Me.ltab41.AutoSize = True
        Me.ltab41.Location = New System.Drawing.Point(12, 1286)
        Me.ltab41.Name = "ltab41"
        Me.ltab41.Size = New System.Drawing.Size(24, 13)
        Me.ltab41.TabIndex = 161
        Me.ltab41.Text = "ltab"
        '
        'ltab40
        '
        Me.ltab40.AutoSize = True
        Me.ltab40.Location = New System.Drawing.Point(12, 1261)
        Me.ltab40.Name = "ltab40"
        Me.ltab40.Size = New System.Drawing.Size(24, 13)
        Me.ltab40.TabIndex = 160
        Me.ltab40.Text = "ltab"
        '
        'ltab39
        '
        Me.ltab39.AutoSize = True
        Me.ltab39.Location = New System.Drawing.Point(12, 1233)
        Me.ltab39.Name = "ltab39"
        Me.ltab39.Size = New System.Drawing.Size(24, 13)
        Me.ltab39.TabIndex = 159
        Me.ltab39.Text = "ltab"
        '
        'ltab38
        '
        Me.ltab38.AutoSize = True
        Me.ltab38.Location = New System.Drawing.Point(12, 1207)
        Me.ltab38.Name = "ltab38"
        Me.ltab38.Size = New System.Drawing.Size(24, 13)
        Me.ltab38.TabIndex = 158
        Me.ltab38.Text = "ltab"
        '
        'ltab37
        '
        Me.ltab37.AutoSize = True
        Me.ltab37.Location = New System.Drawing.Point(12, 1183)
        Me.ltab37.Name = "ltab37"
        Me.ltab37.Size = New System.Drawing.Size(24, 13)
        Me.ltab37.TabIndex = 157
        Me.ltab37.Text = "ltab"
        '
        'ltab36
        '
        Me.ltab36.AutoSize = True
        Me.ltab36.Location = New System.Drawing.Point(12, 1161)
        Me.ltab36.Name = "ltab36"
        Me.ltab36.Size = New System.Drawing.Size(24, 13)
        Me.ltab36.TabIndex = 156
        Me.ltab36.Text = "ltab"
        '
        'ltab35
        '
        Me.ltab35.AutoSize = True
        Me.ltab35.Location = New System.Drawing.Point(12, 1137)
        Me.ltab35.Name = "ltab35"
        Me.ltab35.Size = New System.Drawing.Size(24, 13)
        Me.ltab35.TabIndex = 155
        Me.ltab35.Text = "ltab"
        '
        'ltab34
        '
        Me.ltab34.AutoSize = True
        Me.ltab34.Location = New System.Drawing.Point(12, 1080)
        Me.ltab34.Name = "ltab34"
        Me.ltab34.Size = New System.Drawing.Size(24, 13)
        Me.ltab34.TabIndex = 154
        Me.ltab34.Text = "ltab"
        '
        'ltab33
        '
        Me.ltab33.AutoSize = True
        Me.ltab33.Location = New System.Drawing.Point(12, 1056)
        Me.ltab33.Name = "ltab33"
        Me.ltab33.Size = New System.Drawing.Size(24, 13)
        Me.ltab33.TabIndex = 153
        Me.ltab33.Text = "ltab"
        '
        'ltab32
        '
        Me.ltab32.AutoSize = True
        Me.ltab32.Location = New System.Drawing.Point(12, 947)
        Me.ltab32.Name = "ltab32"
        Me.ltab32.Size = New System.Drawing.Size(24, 13)
        Me.ltab32.TabIndex = 152
        Me.ltab32.Text = "ltab"
        '
        'ltab31
        '
        Me.ltab31.AutoSize = True
        Me.ltab31.Location = New System.Drawing.Point(12, 921)
        Me.ltab31.Name = "ltab31"
        Me.ltab31.Size = New System.Drawing.Size(24, 13)
        Me.ltab31.TabIndex = 151
        Me.ltab31.Text = "ltab"
        '
        'ltab30
        '
        Me.ltab30.AutoSize = True
        Me.ltab30.Location = New System.Drawing.Point(12, 895)
        Me.ltab30.Name = "ltab30"
        Me.ltab30.Size = New System.Drawing.Size(24, 13)
        Me.ltab30.TabIndex = 150
        Me.ltab30.Text = "ltab"
        '
        'ltab29
        '
        Me.ltab29.AutoSize = True
        Me.ltab29.Location = New System.Drawing.Point(12, 871)
        Me.ltab29.Name = "ltab29"
        Me.ltab29.Size = New System.Drawing.Size(24, 13)
        Me.ltab29.TabIndex = 149
        Me.ltab29.Text = "ltab"
        '
        'ltab28
        '
        Me.ltab28.AutoSize = True
        Me.ltab28.Location = New System.Drawing.Point(12, 845)
        Me.ltab28.Name = "ltab28"
        Me.ltab28.Size = New System.Drawing.Size(24, 13)
        Me.ltab28.TabIndex = 148
        Me.ltab28.Text = "ltab"
        '
        'ltab27
        '
        Me.ltab27.AutoSize = True
        Me.ltab27.Location = New System.Drawing.Point(12, 819)
        Me.ltab27.Name = "ltab27"
        Me.ltab27.Size = New System.Drawing.Size(24, 13)
        Me.ltab27.TabIndex = 147
        Me.ltab27.Text = "ltab"
        '
        'ltab26
        '
        Me.ltab26.AutoSize = True
        Me.ltab26.Location = New System.Drawing.Point(12, 793)
        Me.ltab26.Name = "ltab26"
        Me.ltab26.Size = New System.Drawing.Size(24, 13)
        Me.ltab26.TabIndex = 146
        Me.ltab26.Text = "ltab"
        '
        'ltab25
        '
        Me.ltab25.AutoSize = True
        Me.ltab25.Location = New System.Drawing.Point(12, 769)
        Me.ltab25.Name = "ltab25"
        Me.ltab25.Size = New System.Drawing.Size(24, 13)
        Me.ltab25.TabIndex = 145
        Me.ltab25.Text = "ltab"
        '
        'ltab24
        '
        Me.ltab24.AutoSize = True
        Me.ltab24.Location = New System.Drawing.Point(12, 743)
        Me.ltab24.Name = "ltab24"
        Me.ltab24.Size = New System.Drawing.Size(24, 13)
        Me.ltab24.TabIndex = 144
        Me.ltab24.Text = "ltab"
        '
        'ltab23
        '
        Me.ltab23.AutoSize = True
        Me.ltab23.Location = New System.Drawing.Point(12, 717)
        Me.ltab23.Name = "ltab23"
        Me.ltab23.Size = New System.Drawing.Size(24, 13)
        Me.ltab23.TabIndex = 143
        Me.ltab23.Text = "ltab"
        '
        'ltab22
        '
        Me.ltab22.AutoSize = True
        Me.ltab22.Location = New System.Drawing.Point(12, 691)
        Me.ltab22.Name = "ltab22"
        Me.ltab22.Size = New System.Drawing.Size(24, 13)
        Me.ltab22.TabIndex = 142
        Me.ltab22.Text = "ltab"
        '
        'ltab21
        '
        Me.ltab21.AutoSize = True
        Me.ltab21.Location = New System.Drawing.Point(12, 667)
        Me.ltab21.Name = "ltab21"
        Me.ltab21.Size = New System.Drawing.Size(24, 13)
        Me.ltab21.TabIndex = 141
        Me.ltab21.Text = "ltab"
        '
        'ltab20
        '
        Me.ltab20.AutoSize = True
        Me.ltab20.Location = New System.Drawing.Point(12, 641)
        Me.ltab20.Name = "ltab20"
        Me.ltab20.Size = New System.Drawing.Size(24, 13)
        Me.ltab20.TabIndex = 140
        Me.ltab20.Text = "ltab"
        '
        'ltab19
        '
        Me.ltab19.AutoSize = True
        Me.ltab19.Location = New System.Drawing.Point(12, 575)
        Me.ltab19.Name = "ltab19"
        Me.ltab19.Size = New System.Drawing.Size(24, 13)
        Me.ltab19.TabIndex = 139
        Me.ltab19.Text = "ltab"
        '
        'ltab18
        '
        Me.ltab18.AutoSize = True
        Me.ltab18.Location = New System.Drawing.Point(12, 549)
        Me.ltab18.Name = "ltab18"
        Me.ltab18.Size = New System.Drawing.Size(24, 13)
        Me.ltab18.TabIndex = 138
        Me.ltab18.Text = "ltab"
        '
        'ltab17
        '
        Me.ltab17.AutoSize = True
        Me.ltab17.Location = New System.Drawing.Point(12, 525)
        Me.ltab17.Name = "ltab17"
        Me.ltab17.Size = New System.Drawing.Size(24, 13)
        Me.ltab17.TabIndex = 137
        Me.ltab17.Text = "ltab"
        '
        'ltab16
        '
        Me.ltab16.AutoSize = True
        Me.ltab16.Location = New System.Drawing.Point(12, 457)
        Me.ltab16.Name = "ltab16"
        Me.ltab16.Size = New System.Drawing.Size(24, 13)
        Me.ltab16.TabIndex = 136
        Me.ltab16.Text = "ltab"
        '
        'ltab15
        '
        Me.ltab15.AutoSize = True
        Me.ltab15.Location = New System.Drawing.Point(12, 431)
        Me.ltab15.Name = "ltab15"
        Me.ltab15.Size = New System.Drawing.Size(24, 13)
        Me.ltab15.TabIndex = 135
        Me.ltab15.Text = "ltab"
        '
        'ltab14
        '
        Me.ltab14.AutoSize = True
        Me.ltab14.Location = New System.Drawing.Point(12, 405)
        Me.ltab14.Name = "ltab14"
        Me.ltab14.Size = New System.Drawing.Size(24, 13)
        Me.ltab14.TabIndex = 134
        Me.ltab14.Text = "ltab"
        '
        'ltab13
        '
        Me.ltab13.AutoSize = True
        Me.ltab13.Location = New System.Drawing.Point(12, 381)
        Me.ltab13.Name = "ltab13"
        Me.ltab13.Size = New System.Drawing.Size(24, 13)
        Me.ltab13.TabIndex = 133
        Me.ltab13.Text = "ltab"
        '
        'ltab12
        '
        Me.ltab12.AutoSize = True
        Me.ltab12.Location = New System.Drawing.Point(12, 355)
        Me.ltab12.Name = "ltab12"
        Me.ltab12.Size = New System.Drawing.Size(24, 13)
        Me.ltab12.TabIndex = 132
        Me.ltab12.Text = "ltab"
        '
        'ltab11
        '
        Me.ltab11.AutoSize = True
        Me.ltab11.Location = New System.Drawing.Point(12, 329)
        Me.ltab11.Name = "ltab11"
        Me.ltab11.Size = New System.Drawing.Size(24, 13)
        Me.ltab11.TabIndex = 131
        Me.ltab11.Text = "ltab"
        '
        'ltab10
        '
        Me.ltab10.AutoSize = True
        Me.ltab10.Location = New System.Drawing.Point(12, 303)
        Me.ltab10.Name = "ltab10"
        Me.ltab10.Size = New System.Drawing.Size(24, 13)
        Me.ltab10.TabIndex = 130
        Me.ltab10.Text = "ltab"
        '
        'ltab9
        '
        Me.ltab9.AutoSize = True
        Me.ltab9.Location = New System.Drawing.Point(12, 279)
        Me.ltab9.Name = "ltab9"
        Me.ltab9.Size = New System.Drawing.Size(24, 13)
        Me.ltab9.TabIndex = 129
        Me.ltab9.Text = "ltab"
        '
        'ltab8
        '
        Me.ltab8.AutoSize = True
        Me.ltab8.Location = New System.Drawing.Point(12, 253)
        Me.ltab8.Name = "ltab8"
        Me.ltab8.Size = New System.Drawing.Size(24, 13)
        Me.ltab8.TabIndex = 128
        Me.ltab8.Text = "ltab"
        '
        'ltab7
        '
        Me.ltab7.AutoSize = True
        Me.ltab7.Location = New System.Drawing.Point(12, 227)
        Me.ltab7.Name = "ltab7"
        Me.ltab7.Size = New System.Drawing.Size(24, 13)
        Me.ltab7.TabIndex = 127
        Me.ltab7.Text = "ltab"
        '
        'ltab6
        '
        Me.ltab6.AutoSize = True
        Me.ltab6.Location = New System.Drawing.Point(12, 201)
        Me.ltab6.Name = "ltab6"
        Me.ltab6.Size = New System.Drawing.Size(24, 13)
        Me.ltab6.TabIndex = 126
        Me.ltab6.Text = "ltab"
        '
        'ltab5
        '
        Me.ltab5.AutoSize = True
        Me.ltab5.Location = New System.Drawing.Point(12, 177)
        Me.ltab5.Name = "ltab5"
        Me.ltab5.Size = New System.Drawing.Size(24, 13)
        Me.ltab5.TabIndex = 125
        Me.ltab5.Text = "ltab"
        '
        'ltab4
        '
        Me.ltab4.AutoSize = True
        Me.ltab4.Location = New System.Drawing.Point(12, 151)
        Me.ltab4.Name = "ltab4"
        Me.ltab4.Size = New System.Drawing.Size(24, 13)
        Me.ltab4.TabIndex = 124
        Me.ltab4.Text = "ltab"
        '
        'ltab2
        '
        Me.ltab2.AutoSize = True
        Me.ltab2.Location = New System.Drawing.Point(12, 99)
        Me.ltab2.Name = "ltab2"
        Me.ltab2.Size = New System.Drawing.Size(24, 13)
        Me.ltab2.TabIndex = 123
        Me.ltab2.Text = "ltab"
        '
        'ltab3
        '
        Me.ltab3.AutoSize = True
        Me.ltab3.Location = New System.Drawing.Point(12, 125)
        Me.ltab3.Name = "ltab3"
        Me.ltab3.Size = New System.Drawing.Size(24, 13)
        Me.ltab3.TabIndex = 122
        Me.ltab3.Text = "ltab"
        '
        'ltab1
        '
        Me.ltab1.AutoSize = True
        Me.ltab1.Location = New System.Drawing.Point(12, 75)
        Me.ltab1.Name = "ltab1"
        Me.ltab1.Size = New System.Drawing.Size(24, 13)
        Me.ltab1.TabIndex = 121
        Me.ltab1.Text = "ltab"
        '
        'ltab0
        '
        Me.ltab0.AutoSize = True
        Me.ltab0.Location = New System.Drawing.Point(12, 49)
        Me.ltab0.Name = "ltab0"
        Me.ltab0.Size = New System.Drawing.Size(24, 13)
        Me.ltab0.TabIndex = 120
        Me.ltab0.Text = "ltab"
        '
        'modifystruct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.telvatec.My.Resources.Resources.sfondo
        Me.ClientSize = New System.Drawing.Size(692, 531)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pdt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "modifystruct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modify or insert tabs"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pdt.ResumeLayout(False)
        Me.pdt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents texttab59 As System.Windows.Forms.TextBox
    Friend WithEvents texttab58 As System.Windows.Forms.TextBox
    Friend WithEvents lingua As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents idlingua As System.Windows.Forms.TextBox
    Friend WithEvents texttab57 As System.Windows.Forms.TextBox
    Friend WithEvents texttab54 As System.Windows.Forms.TextBox
    Friend WithEvents pdt As System.Windows.Forms.Panel
    Friend WithEvents texttab56 As System.Windows.Forms.TextBox
    Friend WithEvents texttab55 As System.Windows.Forms.TextBox
    Friend WithEvents texttab53 As System.Windows.Forms.TextBox
    Friend WithEvents texttab52 As System.Windows.Forms.TextBox
    Friend WithEvents texttab51 As System.Windows.Forms.TextBox
    Friend WithEvents texttab50 As System.Windows.Forms.TextBox
    Friend WithEvents texttab49 As System.Windows.Forms.TextBox
    Friend WithEvents texttab48 As System.Windows.Forms.TextBox
    Friend WithEvents texttab47 As System.Windows.Forms.TextBox
    Friend WithEvents texttab46 As System.Windows.Forms.TextBox
    Friend WithEvents texttab45 As System.Windows.Forms.TextBox
    Friend WithEvents texttab44 As System.Windows.Forms.TextBox
    Friend WithEvents texttab43 As System.Windows.Forms.TextBox
    Friend WithEvents texttab42 As System.Windows.Forms.TextBox
    Friend WithEvents texttab41 As System.Windows.Forms.TextBox
    Friend WithEvents texttab40 As System.Windows.Forms.TextBox
    Friend WithEvents texttab39 As System.Windows.Forms.TextBox
    Friend WithEvents texttab38 As System.Windows.Forms.TextBox
    Friend WithEvents texttab37 As System.Windows.Forms.TextBox
    Friend WithEvents texttab36 As System.Windows.Forms.TextBox
    Friend WithEvents texttab35 As System.Windows.Forms.TextBox
    Friend WithEvents texttab34 As System.Windows.Forms.TextBox
    Friend WithEvents texttab33 As System.Windows.Forms.TextBox
    Friend WithEvents texttab32 As System.Windows.Forms.TextBox
    Friend WithEvents texttab31 As System.Windows.Forms.TextBox
    Friend WithEvents texttab30 As System.Windows.Forms.TextBox
    Friend WithEvents texttab29 As System.Windows.Forms.TextBox
    Friend WithEvents texttab28 As System.Windows.Forms.TextBox
    Friend WithEvents texttab27 As System.Windows.Forms.TextBox
    Friend WithEvents texttab26 As System.Windows.Forms.TextBox
    Friend WithEvents texttab25 As System.Windows.Forms.TextBox
    Friend WithEvents texttab24 As System.Windows.Forms.TextBox
    Friend WithEvents texttab23 As System.Windows.Forms.TextBox
    Friend WithEvents texttab22 As System.Windows.Forms.TextBox
    Friend WithEvents texttab21 As System.Windows.Forms.TextBox
    Friend WithEvents texttab20 As System.Windows.Forms.TextBox
    Friend WithEvents texttab19 As System.Windows.Forms.TextBox
    Friend WithEvents texttab18 As System.Windows.Forms.TextBox
    Friend WithEvents texttab17 As System.Windows.Forms.TextBox
    Friend WithEvents texttab16 As System.Windows.Forms.TextBox
    Friend WithEvents texttab15 As System.Windows.Forms.TextBox
    Friend WithEvents texttab14 As System.Windows.Forms.TextBox
    Friend WithEvents texttab13 As System.Windows.Forms.TextBox
    Friend WithEvents texttab12 As System.Windows.Forms.TextBox
    Friend WithEvents texttab11 As System.Windows.Forms.TextBox
    Friend WithEvents texttab10 As System.Windows.Forms.TextBox
    Friend WithEvents texttab9 As System.Windows.Forms.TextBox
    Friend WithEvents texttab8 As System.Windows.Forms.TextBox
    Friend WithEvents texttab7 As System.Windows.Forms.TextBox
    Friend WithEvents texttab6 As System.Windows.Forms.TextBox
    Friend WithEvents texttab5 As System.Windows.Forms.TextBox
    Friend WithEvents texttab4 As System.Windows.Forms.TextBox
    Friend WithEvents texttab3 As System.Windows.Forms.TextBox
    Friend WithEvents texttab2 As System.Windows.Forms.TextBox
    Friend WithEvents texttab1 As System.Windows.Forms.TextBox
    Friend WithEvents texttab0 As System.Windows.Forms.TextBox
    Friend WithEvents ltab59 As System.Windows.Forms.Label
    Friend WithEvents ltab58 As System.Windows.Forms.Label
    Friend WithEvents ltab57 As System.Windows.Forms.Label
    Friend WithEvents ltab56 As System.Windows.Forms.Label
    Friend WithEvents ltab55 As System.Windows.Forms.Label
    Friend WithEvents ltab54 As System.Windows.Forms.Label
    Friend WithEvents ltab53 As System.Windows.Forms.Label
    Friend WithEvents ltab52 As System.Windows.Forms.Label
    Friend WithEvents ltab51 As System.Windows.Forms.Label
    Friend WithEvents ltab50 As System.Windows.Forms.Label
    Friend WithEvents ltab49 As System.Windows.Forms.Label
    Friend WithEvents ltab48 As System.Windows.Forms.Label
    Friend WithEvents ltab47 As System.Windows.Forms.Label
    Friend WithEvents ltab46 As System.Windows.Forms.Label
    Friend WithEvents ltab45 As System.Windows.Forms.Label
    Friend WithEvents ltab44 As System.Windows.Forms.Label
    Friend WithEvents ltab43 As System.Windows.Forms.Label
    Friend WithEvents ltab42 As System.Windows.Forms.Label
    Friend WithEvents ltab41 As System.Windows.Forms.Label
    Friend WithEvents ltab40 As System.Windows.Forms.Label
    Friend WithEvents ltab39 As System.Windows.Forms.Label
    Friend WithEvents ltab38 As System.Windows.Forms.Label
    Friend WithEvents ltab37 As System.Windows.Forms.Label
    Friend WithEvents ltab36 As System.Windows.Forms.Label
    Friend WithEvents ltab35 As System.Windows.Forms.Label
    Friend WithEvents ltab34 As System.Windows.Forms.Label
    Friend WithEvents ltab33 As System.Windows.Forms.Label
    Friend WithEvents ltab32 As System.Windows.Forms.Label
    Friend WithEvents ltab31 As System.Windows.Forms.Label
    Friend WithEvents ltab30 As System.Windows.Forms.Label
    Friend WithEvents ltab29 As System.Windows.Forms.Label
    Friend WithEvents ltab28 As System.Windows.Forms.Label
    Friend WithEvents ltab27 As System.Windows.Forms.Label
    Friend WithEvents ltab26 As System.Windows.Forms.Label
    Friend WithEvents ltab25 As System.Windows.Forms.Label
    Friend WithEvents ltab24 As System.Windows.Forms.Label
    Friend WithEvents ltab23 As System.Windows.Forms.Label
    Friend WithEvents ltab22 As System.Windows.Forms.Label
    Friend WithEvents ltab21 As System.Windows.Forms.Label
    Friend WithEvents ltab20 As System.Windows.Forms.Label
    Friend WithEvents ltab19 As System.Windows.Forms.Label
    Friend WithEvents ltab18 As System.Windows.Forms.Label
    Friend WithEvents ltab17 As System.Windows.Forms.Label
    Friend WithEvents ltab16 As System.Windows.Forms.Label
    Friend WithEvents ltab15 As System.Windows.Forms.Label
    Friend WithEvents ltab14 As System.Windows.Forms.Label
    Friend WithEvents ltab13 As System.Windows.Forms.Label
    Friend WithEvents ltab12 As System.Windows.Forms.Label
    Friend WithEvents ltab11 As System.Windows.Forms.Label
    Friend WithEvents ltab10 As System.Windows.Forms.Label
    Friend WithEvents ltab9 As System.Windows.Forms.Label
    Friend WithEvents ltab8 As System.Windows.Forms.Label
    Friend WithEvents ltab7 As System.Windows.Forms.Label
    Friend WithEvents ltab6 As System.Windows.Forms.Label
    Friend WithEvents ltab5 As System.Windows.Forms.Label
    Friend WithEvents ltab4 As System.Windows.Forms.Label
    Friend WithEvents ltab2 As System.Windows.Forms.Label
    Friend WithEvents ltab3 As System.Windows.Forms.Label
    Friend WithEvents ltab1 As System.Windows.Forms.Label
    Friend WithEvents ltab0 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
