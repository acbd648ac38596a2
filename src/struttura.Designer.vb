<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class struttura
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(struttura))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.okp = New System.Windows.Forms.Button
        Me.cdph = New System.Windows.Forms.TabControl
        Me.cp = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.listbox2 = New System.Windows.Forms.DataGridView
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Language = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pred = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.cdph.SuspendLayout()
        Me.cp.SuspendLayout()
        CType(Me.listbox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.sfondo
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.okp)
        Me.Panel1.Controls.Add(Me.cdph)
        Me.Panel1.Location = New System.Drawing.Point(-2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 316)
        Me.Panel1.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(293, -2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 39)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "New"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(423, -2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 39)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(228, -2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 39)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Modify text"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'okp
        '
        Me.okp.BackgroundImage = CType(resources.GetObject("okp.BackgroundImage"), System.Drawing.Image)
        Me.okp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.okp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.okp.FlatAppearance.BorderSize = 0
        Me.okp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okp.ForeColor = System.Drawing.Color.Black
        Me.okp.Location = New System.Drawing.Point(162, -2)
        Me.okp.Name = "okp"
        Me.okp.Size = New System.Drawing.Size(68, 39)
        Me.okp.TabIndex = 18
        Me.okp.Text = "Select language"
        Me.okp.UseVisualStyleBackColor = True
        '
        'cdph
        '
        Me.cdph.Controls.Add(Me.cp)
        Me.cdph.ItemSize = New System.Drawing.Size(120, 30)
        Me.cdph.Location = New System.Drawing.Point(9, 20)
        Me.cdph.Name = "cdph"
        Me.cdph.SelectedIndex = 0
        Me.cdph.Size = New System.Drawing.Size(470, 273)
        Me.cdph.TabIndex = 24
        '
        'cp
        '
        Me.cp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cp.Controls.Add(Me.Label2)
        Me.cp.Controls.Add(Me.listbox2)
        Me.cp.Location = New System.Drawing.Point(4, 34)
        Me.cp.Name = "cp"
        Me.cp.Padding = New System.Windows.Forms.Padding(3)
        Me.cp.Size = New System.Drawing.Size(462, 235)
        Me.cp.TabIndex = 4
        Me.cp.Text = "Setup Language"
        Me.cp.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Languages Compiled"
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.listbox2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.listbox2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.listbox2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.Language, Me.pred})
        Me.listbox2.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.listbox2.DefaultCellStyle = DataGridViewCellStyle5
        Me.listbox2.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.listbox2.Location = New System.Drawing.Point(12, 34)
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
        Me.listbox2.Size = New System.Drawing.Size(432, 191)
        Me.listbox2.TabIndex = 20
        '
        'id
        '
        Me.id.FillWeight = 40.0!
        Me.id.HeaderText = "Id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Language
        '
        Me.Language.HeaderText = "Language"
        Me.Language.Name = "Language"
        Me.Language.ReadOnly = True
        Me.Language.Width = 300
        '
        'pred
        '
        Me.pred.HeaderText = "Pred"
        Me.pred.Name = "pred"
        Me.pred.ReadOnly = True
        Me.pred.Visible = False
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(357, -2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 39)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'struttura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 303)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "struttura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.cdph.ResumeLayout(False)
        Me.cp.ResumeLayout(False)
        Me.cp.PerformLayout()
        CType(Me.listbox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cdph As System.Windows.Forms.TabControl
    Friend WithEvents cp As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents listbox2 As System.Windows.Forms.DataGridView
    Friend WithEvents okp As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Language As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pred As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
