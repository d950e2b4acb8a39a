<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMsg
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBoxEingabe As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNein As System.Windows.Forms.Button
    Friend WithEvents ButtonJa As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents TextTitel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMsg))
        Me.TextBoxEingabe = New System.Windows.Forms.TextBox
        Me.ButtonNein = New System.Windows.Forms.Button
        Me.ButtonJa = New System.Windows.Forms.Button
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.TextTitel = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxEingabe
        '
        Me.TextBoxEingabe.AccessibleDescription = resources.GetString("TextBoxEingabe.AccessibleDescription")
        Me.TextBoxEingabe.AccessibleName = resources.GetString("TextBoxEingabe.AccessibleName")
        Me.TextBoxEingabe.Anchor = CType(resources.GetObject("TextBoxEingabe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEingabe.AutoSize = CType(resources.GetObject("TextBoxEingabe.AutoSize"), Boolean)
        Me.TextBoxEingabe.BackgroundImage = CType(resources.GetObject("TextBoxEingabe.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxEingabe.Dock = CType(resources.GetObject("TextBoxEingabe.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxEingabe.Enabled = CType(resources.GetObject("TextBoxEingabe.Enabled"), Boolean)
        Me.TextBoxEingabe.Font = CType(resources.GetObject("TextBoxEingabe.Font"), System.Drawing.Font)
        Me.TextBoxEingabe.ImeMode = CType(resources.GetObject("TextBoxEingabe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxEingabe.Location = CType(resources.GetObject("TextBoxEingabe.Location"), System.Drawing.Point)
        Me.TextBoxEingabe.MaxLength = CType(resources.GetObject("TextBoxEingabe.MaxLength"), Integer)
        Me.TextBoxEingabe.Multiline = CType(resources.GetObject("TextBoxEingabe.Multiline"), Boolean)
        Me.TextBoxEingabe.Name = "TextBoxEingabe"
        Me.TextBoxEingabe.PasswordChar = CType(resources.GetObject("TextBoxEingabe.PasswordChar"), Char)
        Me.TextBoxEingabe.RightToLeft = CType(resources.GetObject("TextBoxEingabe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxEingabe.ScrollBars = CType(resources.GetObject("TextBoxEingabe.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxEingabe.Size = CType(resources.GetObject("TextBoxEingabe.Size"), System.Drawing.Size)
        Me.TextBoxEingabe.TabIndex = CType(resources.GetObject("TextBoxEingabe.TabIndex"), Integer)
        Me.TextBoxEingabe.Text = resources.GetString("TextBoxEingabe.Text")
        Me.TextBoxEingabe.TextAlign = CType(resources.GetObject("TextBoxEingabe.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxEingabe.Visible = CType(resources.GetObject("TextBoxEingabe.Visible"), Boolean)
        Me.TextBoxEingabe.WordWrap = CType(resources.GetObject("TextBoxEingabe.WordWrap"), Boolean)
        '
        'ButtonNein
        '
        Me.ButtonNein.AccessibleDescription = resources.GetString("ButtonNein.AccessibleDescription")
        Me.ButtonNein.AccessibleName = resources.GetString("ButtonNein.AccessibleName")
        Me.ButtonNein.Anchor = CType(resources.GetObject("ButtonNein.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonNein.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNein.BackgroundImage = CType(resources.GetObject("ButtonNein.BackgroundImage"), System.Drawing.Image)
        Me.ButtonNein.DialogResult = System.Windows.Forms.DialogResult.No
        Me.ButtonNein.Dock = CType(resources.GetObject("ButtonNein.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonNein.Enabled = CType(resources.GetObject("ButtonNein.Enabled"), Boolean)
        Me.ButtonNein.FlatStyle = CType(resources.GetObject("ButtonNein.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonNein.Font = CType(resources.GetObject("ButtonNein.Font"), System.Drawing.Font)
        Me.ButtonNein.Image = CType(resources.GetObject("ButtonNein.Image"), System.Drawing.Image)
        Me.ButtonNein.ImageAlign = CType(resources.GetObject("ButtonNein.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNein.ImageIndex = CType(resources.GetObject("ButtonNein.ImageIndex"), Integer)
        Me.ButtonNein.ImeMode = CType(resources.GetObject("ButtonNein.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonNein.Location = CType(resources.GetObject("ButtonNein.Location"), System.Drawing.Point)
        Me.ButtonNein.Name = "ButtonNein"
        Me.ButtonNein.RightToLeft = CType(resources.GetObject("ButtonNein.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonNein.Size = CType(resources.GetObject("ButtonNein.Size"), System.Drawing.Size)
        Me.ButtonNein.TabIndex = CType(resources.GetObject("ButtonNein.TabIndex"), Integer)
        Me.ButtonNein.TabStop = False
        Me.ButtonNein.Text = resources.GetString("ButtonNein.Text")
        Me.ButtonNein.TextAlign = CType(resources.GetObject("ButtonNein.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNein.Visible = CType(resources.GetObject("ButtonNein.Visible"), Boolean)
        '
        'ButtonJa
        '
        Me.ButtonJa.AccessibleDescription = resources.GetString("ButtonJa.AccessibleDescription")
        Me.ButtonJa.AccessibleName = resources.GetString("ButtonJa.AccessibleName")
        Me.ButtonJa.Anchor = CType(resources.GetObject("ButtonJa.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonJa.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonJa.BackgroundImage = CType(resources.GetObject("ButtonJa.BackgroundImage"), System.Drawing.Image)
        Me.ButtonJa.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonJa.Dock = CType(resources.GetObject("ButtonJa.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonJa.Enabled = CType(resources.GetObject("ButtonJa.Enabled"), Boolean)
        Me.ButtonJa.FlatStyle = CType(resources.GetObject("ButtonJa.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonJa.Font = CType(resources.GetObject("ButtonJa.Font"), System.Drawing.Font)
        Me.ButtonJa.Image = CType(resources.GetObject("ButtonJa.Image"), System.Drawing.Image)
        Me.ButtonJa.ImageAlign = CType(resources.GetObject("ButtonJa.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonJa.ImageIndex = CType(resources.GetObject("ButtonJa.ImageIndex"), Integer)
        Me.ButtonJa.ImeMode = CType(resources.GetObject("ButtonJa.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonJa.Location = CType(resources.GetObject("ButtonJa.Location"), System.Drawing.Point)
        Me.ButtonJa.Name = "ButtonJa"
        Me.ButtonJa.RightToLeft = CType(resources.GetObject("ButtonJa.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonJa.Size = CType(resources.GetObject("ButtonJa.Size"), System.Drawing.Size)
        Me.ButtonJa.TabIndex = CType(resources.GetObject("ButtonJa.TabIndex"), Integer)
        Me.ButtonJa.Text = resources.GetString("ButtonJa.Text")
        Me.ButtonJa.TextAlign = CType(resources.GetObject("ButtonJa.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonJa.Visible = CType(resources.GetObject("ButtonJa.Visible"), Boolean)
        '
        'ButtonOk
        '
        Me.ButtonOk.AccessibleDescription = resources.GetString("ButtonOk.AccessibleDescription")
        Me.ButtonOk.AccessibleName = resources.GetString("ButtonOk.AccessibleName")
        Me.ButtonOk.Anchor = CType(resources.GetObject("ButtonOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonOk.BackgroundImage = CType(resources.GetObject("ButtonOk.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Dock = CType(resources.GetObject("ButtonOk.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonOk.Enabled = CType(resources.GetObject("ButtonOk.Enabled"), Boolean)
        Me.ButtonOk.FlatStyle = CType(resources.GetObject("ButtonOk.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonOk.Font = CType(resources.GetObject("ButtonOk.Font"), System.Drawing.Font)
        Me.ButtonOk.Image = CType(resources.GetObject("ButtonOk.Image"), System.Drawing.Image)
        Me.ButtonOk.ImageAlign = CType(resources.GetObject("ButtonOk.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonOk.ImageIndex = CType(resources.GetObject("ButtonOk.ImageIndex"), Integer)
        Me.ButtonOk.ImeMode = CType(resources.GetObject("ButtonOk.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonOk.Location = CType(resources.GetObject("ButtonOk.Location"), System.Drawing.Point)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.RightToLeft = CType(resources.GetObject("ButtonOk.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonOk.Size = CType(resources.GetObject("ButtonOk.Size"), System.Drawing.Size)
        Me.ButtonOk.TabIndex = CType(resources.GetObject("ButtonOk.TabIndex"), Integer)
        Me.ButtonOk.Text = resources.GetString("ButtonOk.Text")
        Me.ButtonOk.TextAlign = CType(resources.GetObject("ButtonOk.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonOk.Visible = CType(resources.GetObject("ButtonOk.Visible"), Boolean)
        '
        'TextTitel
        '
        Me.TextTitel.AccessibleDescription = resources.GetString("TextTitel.AccessibleDescription")
        Me.TextTitel.AccessibleName = resources.GetString("TextTitel.AccessibleName")
        Me.TextTitel.Anchor = CType(resources.GetObject("TextTitel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextTitel.AutoSize = CType(resources.GetObject("TextTitel.AutoSize"), Boolean)
        Me.TextTitel.BackColor = System.Drawing.Color.Transparent
        Me.TextTitel.Dock = CType(resources.GetObject("TextTitel.Dock"), System.Windows.Forms.DockStyle)
        Me.TextTitel.Enabled = CType(resources.GetObject("TextTitel.Enabled"), Boolean)
        Me.TextTitel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextTitel.Font = CType(resources.GetObject("TextTitel.Font"), System.Drawing.Font)
        Me.TextTitel.ForeColor = System.Drawing.Color.MintCream
        Me.TextTitel.Image = CType(resources.GetObject("TextTitel.Image"), System.Drawing.Image)
        Me.TextTitel.ImageAlign = CType(resources.GetObject("TextTitel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TextTitel.ImageIndex = CType(resources.GetObject("TextTitel.ImageIndex"), Integer)
        Me.TextTitel.ImeMode = CType(resources.GetObject("TextTitel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextTitel.Location = CType(resources.GetObject("TextTitel.Location"), System.Drawing.Point)
        Me.TextTitel.Name = "TextTitel"
        Me.TextTitel.RightToLeft = CType(resources.GetObject("TextTitel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextTitel.Size = CType(resources.GetObject("TextTitel.Size"), System.Drawing.Size)
        Me.TextTitel.TabIndex = CType(resources.GetObject("TextTitel.TabIndex"), Integer)
        Me.TextTitel.Text = resources.GetString("TextTitel.Text")
        Me.TextTitel.TextAlign = CType(resources.GetObject("TextTitel.TextAlign"), System.Drawing.ContentAlignment)
        Me.TextTitel.Visible = CType(resources.GetObject("TextTitel.Visible"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.TextTitel)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.AccessibleDescription = resources.GetString("ButtonAbbruch.AccessibleDescription")
        Me.ButtonAbbruch.AccessibleName = resources.GetString("ButtonAbbruch.AccessibleName")
        Me.ButtonAbbruch.Anchor = CType(resources.GetObject("ButtonAbbruch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonAbbruch.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAbbruch.BackgroundImage = CType(resources.GetObject("ButtonAbbruch.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAbbruch.Dock = CType(resources.GetObject("ButtonAbbruch.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonAbbruch.Enabled = CType(resources.GetObject("ButtonAbbruch.Enabled"), Boolean)
        Me.ButtonAbbruch.FlatStyle = CType(resources.GetObject("ButtonAbbruch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonAbbruch.Font = CType(resources.GetObject("ButtonAbbruch.Font"), System.Drawing.Font)
        Me.ButtonAbbruch.Image = CType(resources.GetObject("ButtonAbbruch.Image"), System.Drawing.Image)
        Me.ButtonAbbruch.ImageAlign = CType(resources.GetObject("ButtonAbbruch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonAbbruch.ImageIndex = CType(resources.GetObject("ButtonAbbruch.ImageIndex"), Integer)
        Me.ButtonAbbruch.ImeMode = CType(resources.GetObject("ButtonAbbruch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonAbbruch.Location = CType(resources.GetObject("ButtonAbbruch.Location"), System.Drawing.Point)
        Me.ButtonAbbruch.Name = "ButtonAbbruch"
        Me.ButtonAbbruch.RightToLeft = CType(resources.GetObject("ButtonAbbruch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonAbbruch.Size = CType(resources.GetObject("ButtonAbbruch.Size"), System.Drawing.Size)
        Me.ButtonAbbruch.TabIndex = CType(resources.GetObject("ButtonAbbruch.TabIndex"), Integer)
        Me.ButtonAbbruch.Text = resources.GetString("ButtonAbbruch.Text")
        Me.ButtonAbbruch.TextAlign = CType(resources.GetObject("ButtonAbbruch.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonAbbruch.Visible = CType(resources.GetObject("ButtonAbbruch.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.ButtonAbbruch)
        Me.Panel3.Controls.Add(Me.ButtonOk)
        Me.Panel3.Controls.Add(Me.ButtonJa)
        Me.Panel3.Controls.Add(Me.ButtonNein)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.TabStop = True
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBoxEingabe)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = resources.GetString("TextBox1.AccessibleDescription")
        Me.TextBox1.AccessibleName = resources.GetString("TextBox1.AccessibleName")
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'FrmMsg
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmMsg"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
