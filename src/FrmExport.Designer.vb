<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExport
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

    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelBildgröße As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDPI As System.Windows.Forms.NumericUpDown
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmExport))
        Me.ButtonExport = New System.Windows.Forms.Button
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownDPI = New System.Windows.Forms.NumericUpDown
        Me.LabelBildgröße = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownDPI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExport
        '
        Me.ButtonExport.AccessibleDescription = resources.GetString("ButtonExport.AccessibleDescription")
        Me.ButtonExport.AccessibleName = resources.GetString("ButtonExport.AccessibleName")
        Me.ButtonExport.Anchor = CType(resources.GetObject("ButtonExport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonExport.BackgroundImage = CType(resources.GetObject("ButtonExport.BackgroundImage"), System.Drawing.Image)
        Me.ButtonExport.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonExport.Dock = CType(resources.GetObject("ButtonExport.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonExport.Enabled = CType(resources.GetObject("ButtonExport.Enabled"), Boolean)
        Me.ButtonExport.FlatStyle = CType(resources.GetObject("ButtonExport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonExport.Font = CType(resources.GetObject("ButtonExport.Font"), System.Drawing.Font)
        Me.ButtonExport.Image = CType(resources.GetObject("ButtonExport.Image"), System.Drawing.Image)
        Me.ButtonExport.ImageAlign = CType(resources.GetObject("ButtonExport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonExport.ImageIndex = CType(resources.GetObject("ButtonExport.ImageIndex"), Integer)
        Me.ButtonExport.ImeMode = CType(resources.GetObject("ButtonExport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonExport.Location = CType(resources.GetObject("ButtonExport.Location"), System.Drawing.Point)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.RightToLeft = CType(resources.GetObject("ButtonExport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonExport.Size = CType(resources.GetObject("ButtonExport.Size"), System.Drawing.Size)
        Me.ButtonExport.TabIndex = CType(resources.GetObject("ButtonExport.TabIndex"), Integer)
        Me.ButtonExport.Text = resources.GetString("ButtonExport.Text")
        Me.ButtonExport.TextAlign = CType(resources.GetObject("ButtonExport.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonExport.Visible = CType(resources.GetObject("ButtonExport.Visible"), Boolean)
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.AccessibleDescription = resources.GetString("ButtonAbbruch.AccessibleDescription")
        Me.ButtonAbbruch.AccessibleName = resources.GetString("ButtonAbbruch.AccessibleName")
        Me.ButtonAbbruch.Anchor = CType(resources.GetObject("ButtonAbbruch.Anchor"), System.Windows.Forms.AnchorStyles)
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownDPI)
        Me.GroupBox1.Controls.Add(Me.LabelBildgröße)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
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
        'NumericUpDownDPI
        '
        Me.NumericUpDownDPI.AccessibleDescription = resources.GetString("NumericUpDownDPI.AccessibleDescription")
        Me.NumericUpDownDPI.AccessibleName = resources.GetString("NumericUpDownDPI.AccessibleName")
        Me.NumericUpDownDPI.Anchor = CType(resources.GetObject("NumericUpDownDPI.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownDPI.Dock = CType(resources.GetObject("NumericUpDownDPI.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownDPI.Enabled = CType(resources.GetObject("NumericUpDownDPI.Enabled"), Boolean)
        Me.NumericUpDownDPI.Font = CType(resources.GetObject("NumericUpDownDPI.Font"), System.Drawing.Font)
        Me.NumericUpDownDPI.ImeMode = CType(resources.GetObject("NumericUpDownDPI.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownDPI.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownDPI.Location = CType(resources.GetObject("NumericUpDownDPI.Location"), System.Drawing.Point)
        Me.NumericUpDownDPI.Maximum = New Decimal(New Integer() {2400, 0, 0, 0})
        Me.NumericUpDownDPI.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownDPI.Name = "NumericUpDownDPI"
        Me.NumericUpDownDPI.RightToLeft = CType(resources.GetObject("NumericUpDownDPI.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownDPI.Size = CType(resources.GetObject("NumericUpDownDPI.Size"), System.Drawing.Size)
        Me.NumericUpDownDPI.TabIndex = CType(resources.GetObject("NumericUpDownDPI.TabIndex"), Integer)
        Me.NumericUpDownDPI.TextAlign = CType(resources.GetObject("NumericUpDownDPI.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownDPI.ThousandsSeparator = CType(resources.GetObject("NumericUpDownDPI.ThousandsSeparator"), Boolean)
        Me.NumericUpDownDPI.UpDownAlign = CType(resources.GetObject("NumericUpDownDPI.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownDPI.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownDPI.Visible = CType(resources.GetObject("NumericUpDownDPI.Visible"), Boolean)
        '
        'LabelBildgröße
        '
        Me.LabelBildgröße.AccessibleDescription = resources.GetString("LabelBildgröße.AccessibleDescription")
        Me.LabelBildgröße.AccessibleName = resources.GetString("LabelBildgröße.AccessibleName")
        Me.LabelBildgröße.Anchor = CType(resources.GetObject("LabelBildgröße.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelBildgröße.AutoSize = CType(resources.GetObject("LabelBildgröße.AutoSize"), Boolean)
        Me.LabelBildgröße.Dock = CType(resources.GetObject("LabelBildgröße.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelBildgröße.Enabled = CType(resources.GetObject("LabelBildgröße.Enabled"), Boolean)
        Me.LabelBildgröße.Font = CType(resources.GetObject("LabelBildgröße.Font"), System.Drawing.Font)
        Me.LabelBildgröße.Image = CType(resources.GetObject("LabelBildgröße.Image"), System.Drawing.Image)
        Me.LabelBildgröße.ImageAlign = CType(resources.GetObject("LabelBildgröße.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelBildgröße.ImageIndex = CType(resources.GetObject("LabelBildgröße.ImageIndex"), Integer)
        Me.LabelBildgröße.ImeMode = CType(resources.GetObject("LabelBildgröße.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelBildgröße.Location = CType(resources.GetObject("LabelBildgröße.Location"), System.Drawing.Point)
        Me.LabelBildgröße.Name = "LabelBildgröße"
        Me.LabelBildgröße.RightToLeft = CType(resources.GetObject("LabelBildgröße.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelBildgröße.Size = CType(resources.GetObject("LabelBildgröße.Size"), System.Drawing.Size)
        Me.LabelBildgröße.TabIndex = CType(resources.GetObject("LabelBildgröße.TabIndex"), Integer)
        Me.LabelBildgröße.Text = resources.GetString("LabelBildgröße.Text")
        Me.LabelBildgröße.TextAlign = CType(resources.GetObject("LabelBildgröße.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelBildgröße.Visible = CType(resources.GetObject("LabelBildgröße.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'FrmExport
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.ButtonExport)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmExport"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericUpDownDPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
