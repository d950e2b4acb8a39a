Partial Public Class FrmEinstSchatten
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstSchatten))
        Me.CheckBoxSchattenverlauf = New System.Windows.Forms.CheckBox
        Me.CheckBoxSchatten = New System.Windows.Forms.CheckBox
        Me.NumericUpDownSchatten = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxSchattenFärbungsart = New System.Windows.Forms.GroupBox
        Me.PictureBoxSchattenFarbverlauf8 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbverlauf1 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBoxSchattenrichtung = New System.Windows.Forms.GroupBox
        Me.PictureBoxSchatten4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten8 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchatten1 = New System.Windows.Forms.PictureBox
        Me.GroupBoxSchattenFüllmuster = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBoxSchattenFüllmuster = New System.Windows.Forms.PictureBox
        Me.GroupBoxSchattenFarbwahl = New System.Windows.Forms.GroupBox
        Me.ButtonSchattenMehr = New System.Windows.Forms.Button
        Me.PictureBoxSchattenFarbwahl = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbe2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxSchattenFarbe1 = New System.Windows.Forms.PictureBox
        Me.GroupBoxSchattenBildmuster = New System.Windows.Forms.GroupBox
        Me.CheckBoxSchattenStretch = New System.Windows.Forms.CheckBox
        Me.CheckBoxSchattenTransparent = New System.Windows.Forms.CheckBox
        Me.TextBoxSchattenBilddatei = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TrackBarSchattenGamme = New System.Windows.Forms.TrackBar
        Me.LinkLabelSchattenBilddatei = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBoxSchattenBildmuster = New System.Windows.Forms.PictureBox
        CType(Me.NumericUpDownSchatten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSchattenFärbungsart.SuspendLayout()
        Me.GroupBoxSchattenrichtung.SuspendLayout()
        Me.GroupBoxSchattenFüllmuster.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBoxSchattenFarbwahl.SuspendLayout()
        Me.GroupBoxSchattenBildmuster.SuspendLayout()
        CType(Me.TrackBarSchattenGamme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxSchattenverlauf
        '
        Me.CheckBoxSchattenverlauf.AccessibleDescription = resources.GetString("CheckBoxSchattenverlauf.AccessibleDescription")
        Me.CheckBoxSchattenverlauf.AccessibleName = resources.GetString("CheckBoxSchattenverlauf.AccessibleName")
        Me.CheckBoxSchattenverlauf.Anchor = CType(resources.GetObject("CheckBoxSchattenverlauf.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSchattenverlauf.Appearance = CType(resources.GetObject("CheckBoxSchattenverlauf.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxSchattenverlauf.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSchattenverlauf.BackgroundImage = CType(resources.GetObject("CheckBoxSchattenverlauf.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxSchattenverlauf.CheckAlign = CType(resources.GetObject("CheckBoxSchattenverlauf.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenverlauf.Dock = CType(resources.GetObject("CheckBoxSchattenverlauf.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxSchattenverlauf.Enabled = CType(resources.GetObject("CheckBoxSchattenverlauf.Enabled"), Boolean)
        Me.CheckBoxSchattenverlauf.FlatStyle = CType(resources.GetObject("CheckBoxSchattenverlauf.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxSchattenverlauf.Font = CType(resources.GetObject("CheckBoxSchattenverlauf.Font"), System.Drawing.Font)
        Me.CheckBoxSchattenverlauf.Image = CType(resources.GetObject("CheckBoxSchattenverlauf.Image"), System.Drawing.Image)
        Me.CheckBoxSchattenverlauf.ImageAlign = CType(resources.GetObject("CheckBoxSchattenverlauf.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenverlauf.ImageIndex = CType(resources.GetObject("CheckBoxSchattenverlauf.ImageIndex"), Integer)
        Me.CheckBoxSchattenverlauf.ImeMode = CType(resources.GetObject("CheckBoxSchattenverlauf.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxSchattenverlauf.Location = CType(resources.GetObject("CheckBoxSchattenverlauf.Location"), System.Drawing.Point)
        Me.CheckBoxSchattenverlauf.Name = "CheckBoxSchattenverlauf"
        Me.CheckBoxSchattenverlauf.RightToLeft = CType(resources.GetObject("CheckBoxSchattenverlauf.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxSchattenverlauf.Size = CType(resources.GetObject("CheckBoxSchattenverlauf.Size"), System.Drawing.Size)
        Me.CheckBoxSchattenverlauf.TabIndex = CType(resources.GetObject("CheckBoxSchattenverlauf.TabIndex"), Integer)
        Me.CheckBoxSchattenverlauf.Text = resources.GetString("CheckBoxSchattenverlauf.Text")
        Me.CheckBoxSchattenverlauf.TextAlign = CType(resources.GetObject("CheckBoxSchattenverlauf.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenverlauf.Visible = CType(resources.GetObject("CheckBoxSchattenverlauf.Visible"), Boolean)
        '
        'CheckBoxSchatten
        '
        Me.CheckBoxSchatten.AccessibleDescription = resources.GetString("CheckBoxSchatten.AccessibleDescription")
        Me.CheckBoxSchatten.AccessibleName = resources.GetString("CheckBoxSchatten.AccessibleName")
        Me.CheckBoxSchatten.Anchor = CType(resources.GetObject("CheckBoxSchatten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSchatten.Appearance = CType(resources.GetObject("CheckBoxSchatten.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxSchatten.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSchatten.BackgroundImage = CType(resources.GetObject("CheckBoxSchatten.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxSchatten.CheckAlign = CType(resources.GetObject("CheckBoxSchatten.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchatten.Dock = CType(resources.GetObject("CheckBoxSchatten.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxSchatten.Enabled = CType(resources.GetObject("CheckBoxSchatten.Enabled"), Boolean)
        Me.CheckBoxSchatten.FlatStyle = CType(resources.GetObject("CheckBoxSchatten.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxSchatten.Font = CType(resources.GetObject("CheckBoxSchatten.Font"), System.Drawing.Font)
        Me.CheckBoxSchatten.Image = CType(resources.GetObject("CheckBoxSchatten.Image"), System.Drawing.Image)
        Me.CheckBoxSchatten.ImageAlign = CType(resources.GetObject("CheckBoxSchatten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchatten.ImageIndex = CType(resources.GetObject("CheckBoxSchatten.ImageIndex"), Integer)
        Me.CheckBoxSchatten.ImeMode = CType(resources.GetObject("CheckBoxSchatten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxSchatten.Location = CType(resources.GetObject("CheckBoxSchatten.Location"), System.Drawing.Point)
        Me.CheckBoxSchatten.Name = "CheckBoxSchatten"
        Me.CheckBoxSchatten.RightToLeft = CType(resources.GetObject("CheckBoxSchatten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxSchatten.Size = CType(resources.GetObject("CheckBoxSchatten.Size"), System.Drawing.Size)
        Me.CheckBoxSchatten.TabIndex = CType(resources.GetObject("CheckBoxSchatten.TabIndex"), Integer)
        Me.CheckBoxSchatten.Text = resources.GetString("CheckBoxSchatten.Text")
        Me.CheckBoxSchatten.TextAlign = CType(resources.GetObject("CheckBoxSchatten.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchatten.Visible = CType(resources.GetObject("CheckBoxSchatten.Visible"), Boolean)
        '
        'NumericUpDownSchatten
        '
        Me.NumericUpDownSchatten.AccessibleDescription = resources.GetString("NumericUpDownSchatten.AccessibleDescription")
        Me.NumericUpDownSchatten.AccessibleName = resources.GetString("NumericUpDownSchatten.AccessibleName")
        Me.NumericUpDownSchatten.Anchor = CType(resources.GetObject("NumericUpDownSchatten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSchatten.DecimalPlaces = 2
        Me.NumericUpDownSchatten.Dock = CType(resources.GetObject("NumericUpDownSchatten.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownSchatten.Enabled = CType(resources.GetObject("NumericUpDownSchatten.Enabled"), Boolean)
        Me.NumericUpDownSchatten.Font = CType(resources.GetObject("NumericUpDownSchatten.Font"), System.Drawing.Font)
        Me.NumericUpDownSchatten.ImeMode = CType(resources.GetObject("NumericUpDownSchatten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownSchatten.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSchatten.Location = CType(resources.GetObject("NumericUpDownSchatten.Location"), System.Drawing.Point)
        Me.NumericUpDownSchatten.Name = "NumericUpDownSchatten"
        Me.NumericUpDownSchatten.RightToLeft = CType(resources.GetObject("NumericUpDownSchatten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownSchatten.Size = CType(resources.GetObject("NumericUpDownSchatten.Size"), System.Drawing.Size)
        Me.NumericUpDownSchatten.TabIndex = CType(resources.GetObject("NumericUpDownSchatten.TabIndex"), Integer)
        Me.NumericUpDownSchatten.TextAlign = CType(resources.GetObject("NumericUpDownSchatten.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownSchatten.ThousandsSeparator = CType(resources.GetObject("NumericUpDownSchatten.ThousandsSeparator"), Boolean)
        Me.NumericUpDownSchatten.UpDownAlign = CType(resources.GetObject("NumericUpDownSchatten.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownSchatten.Visible = CType(resources.GetObject("NumericUpDownSchatten.Visible"), Boolean)
        '
        'GroupBoxSchattenFärbungsart
        '
        Me.GroupBoxSchattenFärbungsart.AccessibleDescription = resources.GetString("GroupBoxSchattenFärbungsart.AccessibleDescription")
        Me.GroupBoxSchattenFärbungsart.AccessibleName = resources.GetString("GroupBoxSchattenFärbungsart.AccessibleName")
        Me.GroupBoxSchattenFärbungsart.Anchor = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSchattenFärbungsart.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxSchattenFärbungsart.BackgroundImage = CType(resources.GetObject("GroupBoxSchattenFärbungsart.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf8)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf7)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf6)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf5)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf4)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf3)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf2)
        Me.GroupBoxSchattenFärbungsart.Controls.Add(Me.PictureBoxSchattenFarbverlauf1)
        Me.GroupBoxSchattenFärbungsart.Dock = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSchattenFärbungsart.Enabled = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Enabled"), Boolean)
        Me.GroupBoxSchattenFärbungsart.Font = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Font"), System.Drawing.Font)
        Me.GroupBoxSchattenFärbungsart.ImeMode = CType(resources.GetObject("GroupBoxSchattenFärbungsart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSchattenFärbungsart.Location = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Location"), System.Drawing.Point)
        Me.GroupBoxSchattenFärbungsart.Name = "GroupBoxSchattenFärbungsart"
        Me.GroupBoxSchattenFärbungsart.RightToLeft = CType(resources.GetObject("GroupBoxSchattenFärbungsart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSchattenFärbungsart.Size = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Size"), System.Drawing.Size)
        Me.GroupBoxSchattenFärbungsart.TabIndex = CType(resources.GetObject("GroupBoxSchattenFärbungsart.TabIndex"), Integer)
        Me.GroupBoxSchattenFärbungsart.TabStop = False
        Me.GroupBoxSchattenFärbungsart.Text = resources.GetString("GroupBoxSchattenFärbungsart.Text")
        Me.GroupBoxSchattenFärbungsart.Visible = CType(resources.GetObject("GroupBoxSchattenFärbungsart.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf8
        '
        Me.PictureBoxSchattenFarbverlauf8.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf8.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf8.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf8.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf8.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf8.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf8.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf8.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf8.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf8.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf8.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf8.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf8.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf8.Name = "PictureBoxSchattenFarbverlauf8"
        Me.PictureBoxSchattenFarbverlauf8.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf8.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf8.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf8.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf8.TabStop = False
        Me.PictureBoxSchattenFarbverlauf8.Text = resources.GetString("PictureBoxSchattenFarbverlauf8.Text")
        Me.PictureBoxSchattenFarbverlauf8.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf8.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf7
        '
        Me.PictureBoxSchattenFarbverlauf7.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf7.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf7.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf7.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf7.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf7.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf7.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf7.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf7.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf7.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf7.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf7.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf7.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf7.Name = "PictureBoxSchattenFarbverlauf7"
        Me.PictureBoxSchattenFarbverlauf7.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf7.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf7.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf7.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf7.TabStop = False
        Me.PictureBoxSchattenFarbverlauf7.Text = resources.GetString("PictureBoxSchattenFarbverlauf7.Text")
        Me.PictureBoxSchattenFarbverlauf7.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf7.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf6
        '
        Me.PictureBoxSchattenFarbverlauf6.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf6.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf6.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf6.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf6.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf6.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf6.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf6.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf6.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf6.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf6.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf6.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf6.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf6.Name = "PictureBoxSchattenFarbverlauf6"
        Me.PictureBoxSchattenFarbverlauf6.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf6.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf6.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf6.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf6.TabStop = False
        Me.PictureBoxSchattenFarbverlauf6.Text = resources.GetString("PictureBoxSchattenFarbverlauf6.Text")
        Me.PictureBoxSchattenFarbverlauf6.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf6.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf5
        '
        Me.PictureBoxSchattenFarbverlauf5.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf5.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf5.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf5.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf5.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf5.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf5.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf5.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf5.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf5.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf5.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf5.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf5.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf5.Name = "PictureBoxSchattenFarbverlauf5"
        Me.PictureBoxSchattenFarbverlauf5.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf5.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf5.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf5.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf5.TabStop = False
        Me.PictureBoxSchattenFarbverlauf5.Text = resources.GetString("PictureBoxSchattenFarbverlauf5.Text")
        Me.PictureBoxSchattenFarbverlauf5.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf5.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf4
        '
        Me.PictureBoxSchattenFarbverlauf4.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf4.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf4.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf4.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf4.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf4.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf4.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf4.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf4.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf4.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf4.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf4.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf4.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf4.Name = "PictureBoxSchattenFarbverlauf4"
        Me.PictureBoxSchattenFarbverlauf4.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf4.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf4.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf4.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf4.TabStop = False
        Me.PictureBoxSchattenFarbverlauf4.Text = resources.GetString("PictureBoxSchattenFarbverlauf4.Text")
        Me.PictureBoxSchattenFarbverlauf4.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf4.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf3
        '
        Me.PictureBoxSchattenFarbverlauf3.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf3.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf3.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf3.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf3.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf3.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf3.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf3.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf3.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf3.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf3.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf3.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf3.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf3.Name = "PictureBoxSchattenFarbverlauf3"
        Me.PictureBoxSchattenFarbverlauf3.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf3.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf3.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf3.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf3.TabStop = False
        Me.PictureBoxSchattenFarbverlauf3.Text = resources.GetString("PictureBoxSchattenFarbverlauf3.Text")
        Me.PictureBoxSchattenFarbverlauf3.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf3.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf2
        '
        Me.PictureBoxSchattenFarbverlauf2.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf2.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf2.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf2.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf2.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf2.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf2.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf2.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf2.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf2.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf2.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf2.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf2.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf2.Name = "PictureBoxSchattenFarbverlauf2"
        Me.PictureBoxSchattenFarbverlauf2.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf2.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf2.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf2.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf2.TabStop = False
        Me.PictureBoxSchattenFarbverlauf2.Text = resources.GetString("PictureBoxSchattenFarbverlauf2.Text")
        Me.PictureBoxSchattenFarbverlauf2.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf2.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbverlauf1
        '
        Me.PictureBoxSchattenFarbverlauf1.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbverlauf1.AccessibleDescription")
        Me.PictureBoxSchattenFarbverlauf1.AccessibleName = resources.GetString("PictureBoxSchattenFarbverlauf1.AccessibleName")
        Me.PictureBoxSchattenFarbverlauf1.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbverlauf1.BackColor = System.Drawing.Color.White
        Me.PictureBoxSchattenFarbverlauf1.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbverlauf1.Dock = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbverlauf1.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbverlauf1.Font = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbverlauf1.Image = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbverlauf1.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbverlauf1.Location = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbverlauf1.Name = "PictureBoxSchattenFarbverlauf1"
        Me.PictureBoxSchattenFarbverlauf1.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbverlauf1.Size = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbverlauf1.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbverlauf1.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbverlauf1.TabStop = False
        Me.PictureBoxSchattenFarbverlauf1.Text = resources.GetString("PictureBoxSchattenFarbverlauf1.Text")
        Me.PictureBoxSchattenFarbverlauf1.Visible = CType(resources.GetObject("PictureBoxSchattenFarbverlauf1.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'GroupBoxSchattenrichtung
        '
        Me.GroupBoxSchattenrichtung.AccessibleDescription = resources.GetString("GroupBoxSchattenrichtung.AccessibleDescription")
        Me.GroupBoxSchattenrichtung.AccessibleName = resources.GetString("GroupBoxSchattenrichtung.AccessibleName")
        Me.GroupBoxSchattenrichtung.Anchor = CType(resources.GetObject("GroupBoxSchattenrichtung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSchattenrichtung.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxSchattenrichtung.BackgroundImage = CType(resources.GetObject("GroupBoxSchattenrichtung.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten4)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten3)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten2)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten8)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten7)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten6)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten5)
        Me.GroupBoxSchattenrichtung.Controls.Add(Me.PictureBoxSchatten1)
        Me.GroupBoxSchattenrichtung.Dock = CType(resources.GetObject("GroupBoxSchattenrichtung.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSchattenrichtung.Enabled = CType(resources.GetObject("GroupBoxSchattenrichtung.Enabled"), Boolean)
        Me.GroupBoxSchattenrichtung.Font = CType(resources.GetObject("GroupBoxSchattenrichtung.Font"), System.Drawing.Font)
        Me.GroupBoxSchattenrichtung.ImeMode = CType(resources.GetObject("GroupBoxSchattenrichtung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSchattenrichtung.Location = CType(resources.GetObject("GroupBoxSchattenrichtung.Location"), System.Drawing.Point)
        Me.GroupBoxSchattenrichtung.Name = "GroupBoxSchattenrichtung"
        Me.GroupBoxSchattenrichtung.RightToLeft = CType(resources.GetObject("GroupBoxSchattenrichtung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSchattenrichtung.Size = CType(resources.GetObject("GroupBoxSchattenrichtung.Size"), System.Drawing.Size)
        Me.GroupBoxSchattenrichtung.TabIndex = CType(resources.GetObject("GroupBoxSchattenrichtung.TabIndex"), Integer)
        Me.GroupBoxSchattenrichtung.TabStop = False
        Me.GroupBoxSchattenrichtung.Text = resources.GetString("GroupBoxSchattenrichtung.Text")
        Me.GroupBoxSchattenrichtung.Visible = CType(resources.GetObject("GroupBoxSchattenrichtung.Visible"), Boolean)
        '
        'PictureBoxSchatten4
        '
        Me.PictureBoxSchatten4.AccessibleDescription = resources.GetString("PictureBoxSchatten4.AccessibleDescription")
        Me.PictureBoxSchatten4.AccessibleName = resources.GetString("PictureBoxSchatten4.AccessibleName")
        Me.PictureBoxSchatten4.Anchor = CType(resources.GetObject("PictureBoxSchatten4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten4.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten4.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten4.Dock = CType(resources.GetObject("PictureBoxSchatten4.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten4.Enabled = CType(resources.GetObject("PictureBoxSchatten4.Enabled"), Boolean)
        Me.PictureBoxSchatten4.Font = CType(resources.GetObject("PictureBoxSchatten4.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten4.Image = CType(resources.GetObject("PictureBoxSchatten4.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten4.ImeMode = CType(resources.GetObject("PictureBoxSchatten4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten4.Location = CType(resources.GetObject("PictureBoxSchatten4.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten4.Name = "PictureBoxSchatten4"
        Me.PictureBoxSchatten4.RightToLeft = CType(resources.GetObject("PictureBoxSchatten4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten4.Size = CType(resources.GetObject("PictureBoxSchatten4.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten4.SizeMode = CType(resources.GetObject("PictureBoxSchatten4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten4.TabIndex = CType(resources.GetObject("PictureBoxSchatten4.TabIndex"), Integer)
        Me.PictureBoxSchatten4.TabStop = False
        Me.PictureBoxSchatten4.Text = resources.GetString("PictureBoxSchatten4.Text")
        Me.PictureBoxSchatten4.Visible = CType(resources.GetObject("PictureBoxSchatten4.Visible"), Boolean)
        '
        'PictureBoxSchatten3
        '
        Me.PictureBoxSchatten3.AccessibleDescription = resources.GetString("PictureBoxSchatten3.AccessibleDescription")
        Me.PictureBoxSchatten3.AccessibleName = resources.GetString("PictureBoxSchatten3.AccessibleName")
        Me.PictureBoxSchatten3.Anchor = CType(resources.GetObject("PictureBoxSchatten3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten3.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten3.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten3.Dock = CType(resources.GetObject("PictureBoxSchatten3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten3.Enabled = CType(resources.GetObject("PictureBoxSchatten3.Enabled"), Boolean)
        Me.PictureBoxSchatten3.Font = CType(resources.GetObject("PictureBoxSchatten3.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten3.Image = CType(resources.GetObject("PictureBoxSchatten3.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten3.ImeMode = CType(resources.GetObject("PictureBoxSchatten3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten3.Location = CType(resources.GetObject("PictureBoxSchatten3.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten3.Name = "PictureBoxSchatten3"
        Me.PictureBoxSchatten3.RightToLeft = CType(resources.GetObject("PictureBoxSchatten3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten3.Size = CType(resources.GetObject("PictureBoxSchatten3.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten3.SizeMode = CType(resources.GetObject("PictureBoxSchatten3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten3.TabIndex = CType(resources.GetObject("PictureBoxSchatten3.TabIndex"), Integer)
        Me.PictureBoxSchatten3.TabStop = False
        Me.PictureBoxSchatten3.Text = resources.GetString("PictureBoxSchatten3.Text")
        Me.PictureBoxSchatten3.Visible = CType(resources.GetObject("PictureBoxSchatten3.Visible"), Boolean)
        '
        'PictureBoxSchatten2
        '
        Me.PictureBoxSchatten2.AccessibleDescription = resources.GetString("PictureBoxSchatten2.AccessibleDescription")
        Me.PictureBoxSchatten2.AccessibleName = resources.GetString("PictureBoxSchatten2.AccessibleName")
        Me.PictureBoxSchatten2.Anchor = CType(resources.GetObject("PictureBoxSchatten2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten2.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten2.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten2.Dock = CType(resources.GetObject("PictureBoxSchatten2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten2.Enabled = CType(resources.GetObject("PictureBoxSchatten2.Enabled"), Boolean)
        Me.PictureBoxSchatten2.Font = CType(resources.GetObject("PictureBoxSchatten2.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten2.Image = CType(resources.GetObject("PictureBoxSchatten2.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten2.ImeMode = CType(resources.GetObject("PictureBoxSchatten2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten2.Location = CType(resources.GetObject("PictureBoxSchatten2.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten2.Name = "PictureBoxSchatten2"
        Me.PictureBoxSchatten2.RightToLeft = CType(resources.GetObject("PictureBoxSchatten2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten2.Size = CType(resources.GetObject("PictureBoxSchatten2.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten2.SizeMode = CType(resources.GetObject("PictureBoxSchatten2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten2.TabIndex = CType(resources.GetObject("PictureBoxSchatten2.TabIndex"), Integer)
        Me.PictureBoxSchatten2.TabStop = False
        Me.PictureBoxSchatten2.Text = resources.GetString("PictureBoxSchatten2.Text")
        Me.PictureBoxSchatten2.Visible = CType(resources.GetObject("PictureBoxSchatten2.Visible"), Boolean)
        '
        'PictureBoxSchatten8
        '
        Me.PictureBoxSchatten8.AccessibleDescription = resources.GetString("PictureBoxSchatten8.AccessibleDescription")
        Me.PictureBoxSchatten8.AccessibleName = resources.GetString("PictureBoxSchatten8.AccessibleName")
        Me.PictureBoxSchatten8.Anchor = CType(resources.GetObject("PictureBoxSchatten8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten8.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten8.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten8.Dock = CType(resources.GetObject("PictureBoxSchatten8.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten8.Enabled = CType(resources.GetObject("PictureBoxSchatten8.Enabled"), Boolean)
        Me.PictureBoxSchatten8.Font = CType(resources.GetObject("PictureBoxSchatten8.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten8.Image = CType(resources.GetObject("PictureBoxSchatten8.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten8.ImeMode = CType(resources.GetObject("PictureBoxSchatten8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten8.Location = CType(resources.GetObject("PictureBoxSchatten8.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten8.Name = "PictureBoxSchatten8"
        Me.PictureBoxSchatten8.RightToLeft = CType(resources.GetObject("PictureBoxSchatten8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten8.Size = CType(resources.GetObject("PictureBoxSchatten8.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten8.SizeMode = CType(resources.GetObject("PictureBoxSchatten8.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten8.TabIndex = CType(resources.GetObject("PictureBoxSchatten8.TabIndex"), Integer)
        Me.PictureBoxSchatten8.TabStop = False
        Me.PictureBoxSchatten8.Text = resources.GetString("PictureBoxSchatten8.Text")
        Me.PictureBoxSchatten8.Visible = CType(resources.GetObject("PictureBoxSchatten8.Visible"), Boolean)
        '
        'PictureBoxSchatten7
        '
        Me.PictureBoxSchatten7.AccessibleDescription = resources.GetString("PictureBoxSchatten7.AccessibleDescription")
        Me.PictureBoxSchatten7.AccessibleName = resources.GetString("PictureBoxSchatten7.AccessibleName")
        Me.PictureBoxSchatten7.Anchor = CType(resources.GetObject("PictureBoxSchatten7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten7.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten7.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten7.Dock = CType(resources.GetObject("PictureBoxSchatten7.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten7.Enabled = CType(resources.GetObject("PictureBoxSchatten7.Enabled"), Boolean)
        Me.PictureBoxSchatten7.Font = CType(resources.GetObject("PictureBoxSchatten7.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten7.Image = CType(resources.GetObject("PictureBoxSchatten7.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten7.ImeMode = CType(resources.GetObject("PictureBoxSchatten7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten7.Location = CType(resources.GetObject("PictureBoxSchatten7.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten7.Name = "PictureBoxSchatten7"
        Me.PictureBoxSchatten7.RightToLeft = CType(resources.GetObject("PictureBoxSchatten7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten7.Size = CType(resources.GetObject("PictureBoxSchatten7.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten7.SizeMode = CType(resources.GetObject("PictureBoxSchatten7.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten7.TabIndex = CType(resources.GetObject("PictureBoxSchatten7.TabIndex"), Integer)
        Me.PictureBoxSchatten7.TabStop = False
        Me.PictureBoxSchatten7.Text = resources.GetString("PictureBoxSchatten7.Text")
        Me.PictureBoxSchatten7.Visible = CType(resources.GetObject("PictureBoxSchatten7.Visible"), Boolean)
        '
        'PictureBoxSchatten6
        '
        Me.PictureBoxSchatten6.AccessibleDescription = resources.GetString("PictureBoxSchatten6.AccessibleDescription")
        Me.PictureBoxSchatten6.AccessibleName = resources.GetString("PictureBoxSchatten6.AccessibleName")
        Me.PictureBoxSchatten6.Anchor = CType(resources.GetObject("PictureBoxSchatten6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten6.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten6.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten6.Dock = CType(resources.GetObject("PictureBoxSchatten6.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten6.Enabled = CType(resources.GetObject("PictureBoxSchatten6.Enabled"), Boolean)
        Me.PictureBoxSchatten6.Font = CType(resources.GetObject("PictureBoxSchatten6.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten6.Image = CType(resources.GetObject("PictureBoxSchatten6.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten6.ImeMode = CType(resources.GetObject("PictureBoxSchatten6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten6.Location = CType(resources.GetObject("PictureBoxSchatten6.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten6.Name = "PictureBoxSchatten6"
        Me.PictureBoxSchatten6.RightToLeft = CType(resources.GetObject("PictureBoxSchatten6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten6.Size = CType(resources.GetObject("PictureBoxSchatten6.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten6.SizeMode = CType(resources.GetObject("PictureBoxSchatten6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten6.TabIndex = CType(resources.GetObject("PictureBoxSchatten6.TabIndex"), Integer)
        Me.PictureBoxSchatten6.TabStop = False
        Me.PictureBoxSchatten6.Text = resources.GetString("PictureBoxSchatten6.Text")
        Me.PictureBoxSchatten6.Visible = CType(resources.GetObject("PictureBoxSchatten6.Visible"), Boolean)
        '
        'PictureBoxSchatten5
        '
        Me.PictureBoxSchatten5.AccessibleDescription = resources.GetString("PictureBoxSchatten5.AccessibleDescription")
        Me.PictureBoxSchatten5.AccessibleName = resources.GetString("PictureBoxSchatten5.AccessibleName")
        Me.PictureBoxSchatten5.Anchor = CType(resources.GetObject("PictureBoxSchatten5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten5.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten5.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten5.Dock = CType(resources.GetObject("PictureBoxSchatten5.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten5.Enabled = CType(resources.GetObject("PictureBoxSchatten5.Enabled"), Boolean)
        Me.PictureBoxSchatten5.Font = CType(resources.GetObject("PictureBoxSchatten5.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten5.Image = CType(resources.GetObject("PictureBoxSchatten5.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten5.ImeMode = CType(resources.GetObject("PictureBoxSchatten5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten5.Location = CType(resources.GetObject("PictureBoxSchatten5.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten5.Name = "PictureBoxSchatten5"
        Me.PictureBoxSchatten5.RightToLeft = CType(resources.GetObject("PictureBoxSchatten5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten5.Size = CType(resources.GetObject("PictureBoxSchatten5.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten5.SizeMode = CType(resources.GetObject("PictureBoxSchatten5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten5.TabIndex = CType(resources.GetObject("PictureBoxSchatten5.TabIndex"), Integer)
        Me.PictureBoxSchatten5.TabStop = False
        Me.PictureBoxSchatten5.Text = resources.GetString("PictureBoxSchatten5.Text")
        Me.PictureBoxSchatten5.Visible = CType(resources.GetObject("PictureBoxSchatten5.Visible"), Boolean)
        '
        'PictureBoxSchatten1
        '
        Me.PictureBoxSchatten1.AccessibleDescription = resources.GetString("PictureBoxSchatten1.AccessibleDescription")
        Me.PictureBoxSchatten1.AccessibleName = resources.GetString("PictureBoxSchatten1.AccessibleName")
        Me.PictureBoxSchatten1.Anchor = CType(resources.GetObject("PictureBoxSchatten1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchatten1.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchatten1.BackgroundImage = CType(resources.GetObject("PictureBoxSchatten1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchatten1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchatten1.Dock = CType(resources.GetObject("PictureBoxSchatten1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchatten1.Enabled = CType(resources.GetObject("PictureBoxSchatten1.Enabled"), Boolean)
        Me.PictureBoxSchatten1.Font = CType(resources.GetObject("PictureBoxSchatten1.Font"), System.Drawing.Font)
        Me.PictureBoxSchatten1.Image = CType(resources.GetObject("PictureBoxSchatten1.Image"), System.Drawing.Image)
        Me.PictureBoxSchatten1.ImeMode = CType(resources.GetObject("PictureBoxSchatten1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchatten1.Location = CType(resources.GetObject("PictureBoxSchatten1.Location"), System.Drawing.Point)
        Me.PictureBoxSchatten1.Name = "PictureBoxSchatten1"
        Me.PictureBoxSchatten1.RightToLeft = CType(resources.GetObject("PictureBoxSchatten1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchatten1.Size = CType(resources.GetObject("PictureBoxSchatten1.Size"), System.Drawing.Size)
        Me.PictureBoxSchatten1.SizeMode = CType(resources.GetObject("PictureBoxSchatten1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchatten1.TabIndex = CType(resources.GetObject("PictureBoxSchatten1.TabIndex"), Integer)
        Me.PictureBoxSchatten1.TabStop = False
        Me.PictureBoxSchatten1.Text = resources.GetString("PictureBoxSchatten1.Text")
        Me.PictureBoxSchatten1.Visible = CType(resources.GetObject("PictureBoxSchatten1.Visible"), Boolean)
        '
        'GroupBoxSchattenFüllmuster
        '
        Me.GroupBoxSchattenFüllmuster.AccessibleDescription = resources.GetString("GroupBoxSchattenFüllmuster.AccessibleDescription")
        Me.GroupBoxSchattenFüllmuster.AccessibleName = resources.GetString("GroupBoxSchattenFüllmuster.AccessibleName")
        Me.GroupBoxSchattenFüllmuster.Anchor = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSchattenFüllmuster.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxSchattenFüllmuster.BackgroundImage = CType(resources.GetObject("GroupBoxSchattenFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSchattenFüllmuster.Controls.Add(Me.Panel4)
        Me.GroupBoxSchattenFüllmuster.Dock = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSchattenFüllmuster.Enabled = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Enabled"), Boolean)
        Me.GroupBoxSchattenFüllmuster.Font = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Font"), System.Drawing.Font)
        Me.GroupBoxSchattenFüllmuster.ImeMode = CType(resources.GetObject("GroupBoxSchattenFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSchattenFüllmuster.Location = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Location"), System.Drawing.Point)
        Me.GroupBoxSchattenFüllmuster.Name = "GroupBoxSchattenFüllmuster"
        Me.GroupBoxSchattenFüllmuster.RightToLeft = CType(resources.GetObject("GroupBoxSchattenFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSchattenFüllmuster.Size = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Size"), System.Drawing.Size)
        Me.GroupBoxSchattenFüllmuster.TabIndex = CType(resources.GetObject("GroupBoxSchattenFüllmuster.TabIndex"), Integer)
        Me.GroupBoxSchattenFüllmuster.TabStop = False
        Me.GroupBoxSchattenFüllmuster.Text = resources.GetString("GroupBoxSchattenFüllmuster.Text")
        Me.GroupBoxSchattenFüllmuster.Visible = CType(resources.GetObject("GroupBoxSchattenFüllmuster.Visible"), Boolean)
        '
        'Panel4
        '
        Me.Panel4.AccessibleDescription = resources.GetString("Panel4.AccessibleDescription")
        Me.Panel4.AccessibleName = resources.GetString("Panel4.AccessibleName")
        Me.Panel4.Anchor = CType(resources.GetObject("Panel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = CType(resources.GetObject("Panel4.AutoScroll"), Boolean)
        Me.Panel4.AutoScrollMargin = CType(resources.GetObject("Panel4.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel4.AutoScrollMinSize = CType(resources.GetObject("Panel4.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.PictureBoxSchattenFüllmuster)
        Me.Panel4.Dock = CType(resources.GetObject("Panel4.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel4.Enabled = CType(resources.GetObject("Panel4.Enabled"), Boolean)
        Me.Panel4.Font = CType(resources.GetObject("Panel4.Font"), System.Drawing.Font)
        Me.Panel4.ImeMode = CType(resources.GetObject("Panel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel4.Location = CType(resources.GetObject("Panel4.Location"), System.Drawing.Point)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = CType(resources.GetObject("Panel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel4.Size = CType(resources.GetObject("Panel4.Size"), System.Drawing.Size)
        Me.Panel4.TabIndex = CType(resources.GetObject("Panel4.TabIndex"), Integer)
        Me.Panel4.Text = resources.GetString("Panel4.Text")
        Me.Panel4.Visible = CType(resources.GetObject("Panel4.Visible"), Boolean)
        '
        'PictureBoxSchattenFüllmuster
        '
        Me.PictureBoxSchattenFüllmuster.AccessibleDescription = resources.GetString("PictureBoxSchattenFüllmuster.AccessibleDescription")
        Me.PictureBoxSchattenFüllmuster.AccessibleName = resources.GetString("PictureBoxSchattenFüllmuster.AccessibleName")
        Me.PictureBoxSchattenFüllmuster.Anchor = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFüllmuster.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchattenFüllmuster.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFüllmuster.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFüllmuster.Dock = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFüllmuster.Enabled = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Enabled"), Boolean)
        Me.PictureBoxSchattenFüllmuster.Font = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFüllmuster.Image = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFüllmuster.ImeMode = CType(resources.GetObject("PictureBoxSchattenFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFüllmuster.Location = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFüllmuster.Name = "PictureBoxSchattenFüllmuster"
        Me.PictureBoxSchattenFüllmuster.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFüllmuster.Size = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFüllmuster.SizeMode = CType(resources.GetObject("PictureBoxSchattenFüllmuster.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFüllmuster.TabIndex = CType(resources.GetObject("PictureBoxSchattenFüllmuster.TabIndex"), Integer)
        Me.PictureBoxSchattenFüllmuster.TabStop = False
        Me.PictureBoxSchattenFüllmuster.Text = resources.GetString("PictureBoxSchattenFüllmuster.Text")
        Me.PictureBoxSchattenFüllmuster.Visible = CType(resources.GetObject("PictureBoxSchattenFüllmuster.Visible"), Boolean)
        '
        'GroupBoxSchattenFarbwahl
        '
        Me.GroupBoxSchattenFarbwahl.AccessibleDescription = resources.GetString("GroupBoxSchattenFarbwahl.AccessibleDescription")
        Me.GroupBoxSchattenFarbwahl.AccessibleName = resources.GetString("GroupBoxSchattenFarbwahl.AccessibleName")
        Me.GroupBoxSchattenFarbwahl.Anchor = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSchattenFarbwahl.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxSchattenFarbwahl.BackgroundImage = CType(resources.GetObject("GroupBoxSchattenFarbwahl.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSchattenFarbwahl.Controls.Add(Me.ButtonSchattenMehr)
        Me.GroupBoxSchattenFarbwahl.Controls.Add(Me.PictureBoxSchattenFarbwahl)
        Me.GroupBoxSchattenFarbwahl.Controls.Add(Me.PictureBoxSchattenFarbe2)
        Me.GroupBoxSchattenFarbwahl.Controls.Add(Me.PictureBoxSchattenFarbe1)
        Me.GroupBoxSchattenFarbwahl.Dock = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSchattenFarbwahl.Enabled = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Enabled"), Boolean)
        Me.GroupBoxSchattenFarbwahl.Font = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Font"), System.Drawing.Font)
        Me.GroupBoxSchattenFarbwahl.ImeMode = CType(resources.GetObject("GroupBoxSchattenFarbwahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSchattenFarbwahl.Location = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Location"), System.Drawing.Point)
        Me.GroupBoxSchattenFarbwahl.Name = "GroupBoxSchattenFarbwahl"
        Me.GroupBoxSchattenFarbwahl.RightToLeft = CType(resources.GetObject("GroupBoxSchattenFarbwahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSchattenFarbwahl.Size = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Size"), System.Drawing.Size)
        Me.GroupBoxSchattenFarbwahl.TabIndex = CType(resources.GetObject("GroupBoxSchattenFarbwahl.TabIndex"), Integer)
        Me.GroupBoxSchattenFarbwahl.TabStop = False
        Me.GroupBoxSchattenFarbwahl.Text = resources.GetString("GroupBoxSchattenFarbwahl.Text")
        Me.GroupBoxSchattenFarbwahl.Visible = CType(resources.GetObject("GroupBoxSchattenFarbwahl.Visible"), Boolean)
        '
        'ButtonSchattenMehr
        '
        Me.ButtonSchattenMehr.AccessibleDescription = resources.GetString("ButtonSchattenMehr.AccessibleDescription")
        Me.ButtonSchattenMehr.AccessibleName = resources.GetString("ButtonSchattenMehr.AccessibleName")
        Me.ButtonSchattenMehr.Anchor = CType(resources.GetObject("ButtonSchattenMehr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonSchattenMehr.BackgroundImage = CType(resources.GetObject("ButtonSchattenMehr.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSchattenMehr.Dock = CType(resources.GetObject("ButtonSchattenMehr.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonSchattenMehr.Enabled = CType(resources.GetObject("ButtonSchattenMehr.Enabled"), Boolean)
        Me.ButtonSchattenMehr.FlatStyle = CType(resources.GetObject("ButtonSchattenMehr.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonSchattenMehr.Font = CType(resources.GetObject("ButtonSchattenMehr.Font"), System.Drawing.Font)
        Me.ButtonSchattenMehr.Image = CType(resources.GetObject("ButtonSchattenMehr.Image"), System.Drawing.Image)
        Me.ButtonSchattenMehr.ImageAlign = CType(resources.GetObject("ButtonSchattenMehr.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonSchattenMehr.ImageIndex = CType(resources.GetObject("ButtonSchattenMehr.ImageIndex"), Integer)
        Me.ButtonSchattenMehr.ImeMode = CType(resources.GetObject("ButtonSchattenMehr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonSchattenMehr.Location = CType(resources.GetObject("ButtonSchattenMehr.Location"), System.Drawing.Point)
        Me.ButtonSchattenMehr.Name = "ButtonSchattenMehr"
        Me.ButtonSchattenMehr.RightToLeft = CType(resources.GetObject("ButtonSchattenMehr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonSchattenMehr.Size = CType(resources.GetObject("ButtonSchattenMehr.Size"), System.Drawing.Size)
        Me.ButtonSchattenMehr.TabIndex = CType(resources.GetObject("ButtonSchattenMehr.TabIndex"), Integer)
        Me.ButtonSchattenMehr.Text = resources.GetString("ButtonSchattenMehr.Text")
        Me.ButtonSchattenMehr.TextAlign = CType(resources.GetObject("ButtonSchattenMehr.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonSchattenMehr.Visible = CType(resources.GetObject("ButtonSchattenMehr.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbwahl
        '
        Me.PictureBoxSchattenFarbwahl.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbwahl.AccessibleDescription")
        Me.PictureBoxSchattenFarbwahl.AccessibleName = resources.GetString("PictureBoxSchattenFarbwahl.AccessibleName")
        Me.PictureBoxSchattenFarbwahl.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbwahl.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchattenFarbwahl.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbwahl.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbwahl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbwahl.Dock = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbwahl.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbwahl.Font = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbwahl.Image = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbwahl.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbwahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbwahl.Location = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbwahl.Name = "PictureBoxSchattenFarbwahl"
        Me.PictureBoxSchattenFarbwahl.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbwahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbwahl.Size = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbwahl.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbwahl.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbwahl.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbwahl.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbwahl.TabStop = False
        Me.PictureBoxSchattenFarbwahl.Text = resources.GetString("PictureBoxSchattenFarbwahl.Text")
        Me.PictureBoxSchattenFarbwahl.Visible = CType(resources.GetObject("PictureBoxSchattenFarbwahl.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbe2
        '
        Me.PictureBoxSchattenFarbe2.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbe2.AccessibleDescription")
        Me.PictureBoxSchattenFarbe2.AccessibleName = resources.GetString("PictureBoxSchattenFarbe2.AccessibleName")
        Me.PictureBoxSchattenFarbe2.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbe2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbe2.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxSchattenFarbe2.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbe2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSchattenFarbe2.Dock = CType(resources.GetObject("PictureBoxSchattenFarbe2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbe2.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbe2.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbe2.Font = CType(resources.GetObject("PictureBoxSchattenFarbe2.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbe2.Image = CType(resources.GetObject("PictureBoxSchattenFarbe2.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbe2.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbe2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbe2.Location = CType(resources.GetObject("PictureBoxSchattenFarbe2.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbe2.Name = "PictureBoxSchattenFarbe2"
        Me.PictureBoxSchattenFarbe2.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbe2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbe2.Size = CType(resources.GetObject("PictureBoxSchattenFarbe2.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbe2.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbe2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbe2.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbe2.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbe2.TabStop = False
        Me.PictureBoxSchattenFarbe2.Text = resources.GetString("PictureBoxSchattenFarbe2.Text")
        Me.PictureBoxSchattenFarbe2.Visible = CType(resources.GetObject("PictureBoxSchattenFarbe2.Visible"), Boolean)
        '
        'PictureBoxSchattenFarbe1
        '
        Me.PictureBoxSchattenFarbe1.AccessibleDescription = resources.GetString("PictureBoxSchattenFarbe1.AccessibleDescription")
        Me.PictureBoxSchattenFarbe1.AccessibleName = resources.GetString("PictureBoxSchattenFarbe1.AccessibleName")
        Me.PictureBoxSchattenFarbe1.Anchor = CType(resources.GetObject("PictureBoxSchattenFarbe1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenFarbe1.BackColor = System.Drawing.Color.Black
        Me.PictureBoxSchattenFarbe1.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenFarbe1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbe1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSchattenFarbe1.Dock = CType(resources.GetObject("PictureBoxSchattenFarbe1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenFarbe1.Enabled = CType(resources.GetObject("PictureBoxSchattenFarbe1.Enabled"), Boolean)
        Me.PictureBoxSchattenFarbe1.Font = CType(resources.GetObject("PictureBoxSchattenFarbe1.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenFarbe1.Image = CType(resources.GetObject("PictureBoxSchattenFarbe1.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenFarbe1.ImeMode = CType(resources.GetObject("PictureBoxSchattenFarbe1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenFarbe1.Location = CType(resources.GetObject("PictureBoxSchattenFarbe1.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenFarbe1.Name = "PictureBoxSchattenFarbe1"
        Me.PictureBoxSchattenFarbe1.RightToLeft = CType(resources.GetObject("PictureBoxSchattenFarbe1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenFarbe1.Size = CType(resources.GetObject("PictureBoxSchattenFarbe1.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenFarbe1.SizeMode = CType(resources.GetObject("PictureBoxSchattenFarbe1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenFarbe1.TabIndex = CType(resources.GetObject("PictureBoxSchattenFarbe1.TabIndex"), Integer)
        Me.PictureBoxSchattenFarbe1.TabStop = False
        Me.PictureBoxSchattenFarbe1.Text = resources.GetString("PictureBoxSchattenFarbe1.Text")
        Me.PictureBoxSchattenFarbe1.Visible = CType(resources.GetObject("PictureBoxSchattenFarbe1.Visible"), Boolean)
        '
        'GroupBoxSchattenBildmuster
        '
        Me.GroupBoxSchattenBildmuster.AccessibleDescription = resources.GetString("GroupBoxSchattenBildmuster.AccessibleDescription")
        Me.GroupBoxSchattenBildmuster.AccessibleName = resources.GetString("GroupBoxSchattenBildmuster.AccessibleName")
        Me.GroupBoxSchattenBildmuster.Anchor = CType(resources.GetObject("GroupBoxSchattenBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSchattenBildmuster.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxSchattenBildmuster.BackgroundImage = CType(resources.GetObject("GroupBoxSchattenBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.CheckBoxSchattenStretch)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.CheckBoxSchattenTransparent)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.TextBoxSchattenBilddatei)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.Label9)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.TrackBarSchattenGamme)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.LinkLabelSchattenBilddatei)
        Me.GroupBoxSchattenBildmuster.Controls.Add(Me.Panel3)
        Me.GroupBoxSchattenBildmuster.Dock = CType(resources.GetObject("GroupBoxSchattenBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSchattenBildmuster.Enabled = CType(resources.GetObject("GroupBoxSchattenBildmuster.Enabled"), Boolean)
        Me.GroupBoxSchattenBildmuster.Font = CType(resources.GetObject("GroupBoxSchattenBildmuster.Font"), System.Drawing.Font)
        Me.GroupBoxSchattenBildmuster.ImeMode = CType(resources.GetObject("GroupBoxSchattenBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSchattenBildmuster.Location = CType(resources.GetObject("GroupBoxSchattenBildmuster.Location"), System.Drawing.Point)
        Me.GroupBoxSchattenBildmuster.Name = "GroupBoxSchattenBildmuster"
        Me.GroupBoxSchattenBildmuster.RightToLeft = CType(resources.GetObject("GroupBoxSchattenBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSchattenBildmuster.Size = CType(resources.GetObject("GroupBoxSchattenBildmuster.Size"), System.Drawing.Size)
        Me.GroupBoxSchattenBildmuster.TabIndex = CType(resources.GetObject("GroupBoxSchattenBildmuster.TabIndex"), Integer)
        Me.GroupBoxSchattenBildmuster.TabStop = False
        Me.GroupBoxSchattenBildmuster.Text = resources.GetString("GroupBoxSchattenBildmuster.Text")
        Me.GroupBoxSchattenBildmuster.Visible = CType(resources.GetObject("GroupBoxSchattenBildmuster.Visible"), Boolean)
        '
        'CheckBoxSchattenStretch
        '
        Me.CheckBoxSchattenStretch.AccessibleDescription = resources.GetString("CheckBoxSchattenStretch.AccessibleDescription")
        Me.CheckBoxSchattenStretch.AccessibleName = resources.GetString("CheckBoxSchattenStretch.AccessibleName")
        Me.CheckBoxSchattenStretch.Anchor = CType(resources.GetObject("CheckBoxSchattenStretch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSchattenStretch.Appearance = CType(resources.GetObject("CheckBoxSchattenStretch.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxSchattenStretch.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSchattenStretch.BackgroundImage = CType(resources.GetObject("CheckBoxSchattenStretch.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxSchattenStretch.CheckAlign = CType(resources.GetObject("CheckBoxSchattenStretch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenStretch.Dock = CType(resources.GetObject("CheckBoxSchattenStretch.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxSchattenStretch.Enabled = CType(resources.GetObject("CheckBoxSchattenStretch.Enabled"), Boolean)
        Me.CheckBoxSchattenStretch.FlatStyle = CType(resources.GetObject("CheckBoxSchattenStretch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxSchattenStretch.Font = CType(resources.GetObject("CheckBoxSchattenStretch.Font"), System.Drawing.Font)
        Me.CheckBoxSchattenStretch.Image = CType(resources.GetObject("CheckBoxSchattenStretch.Image"), System.Drawing.Image)
        Me.CheckBoxSchattenStretch.ImageAlign = CType(resources.GetObject("CheckBoxSchattenStretch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenStretch.ImageIndex = CType(resources.GetObject("CheckBoxSchattenStretch.ImageIndex"), Integer)
        Me.CheckBoxSchattenStretch.ImeMode = CType(resources.GetObject("CheckBoxSchattenStretch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxSchattenStretch.Location = CType(resources.GetObject("CheckBoxSchattenStretch.Location"), System.Drawing.Point)
        Me.CheckBoxSchattenStretch.Name = "CheckBoxSchattenStretch"
        Me.CheckBoxSchattenStretch.RightToLeft = CType(resources.GetObject("CheckBoxSchattenStretch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxSchattenStretch.Size = CType(resources.GetObject("CheckBoxSchattenStretch.Size"), System.Drawing.Size)
        Me.CheckBoxSchattenStretch.TabIndex = CType(resources.GetObject("CheckBoxSchattenStretch.TabIndex"), Integer)
        Me.CheckBoxSchattenStretch.Text = resources.GetString("CheckBoxSchattenStretch.Text")
        Me.CheckBoxSchattenStretch.TextAlign = CType(resources.GetObject("CheckBoxSchattenStretch.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenStretch.Visible = CType(resources.GetObject("CheckBoxSchattenStretch.Visible"), Boolean)
        '
        'CheckBoxSchattenTransparent
        '
        Me.CheckBoxSchattenTransparent.AccessibleDescription = resources.GetString("CheckBoxSchattenTransparent.AccessibleDescription")
        Me.CheckBoxSchattenTransparent.AccessibleName = resources.GetString("CheckBoxSchattenTransparent.AccessibleName")
        Me.CheckBoxSchattenTransparent.Anchor = CType(resources.GetObject("CheckBoxSchattenTransparent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSchattenTransparent.Appearance = CType(resources.GetObject("CheckBoxSchattenTransparent.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxSchattenTransparent.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSchattenTransparent.BackgroundImage = CType(resources.GetObject("CheckBoxSchattenTransparent.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxSchattenTransparent.CheckAlign = CType(resources.GetObject("CheckBoxSchattenTransparent.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenTransparent.Dock = CType(resources.GetObject("CheckBoxSchattenTransparent.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxSchattenTransparent.Enabled = CType(resources.GetObject("CheckBoxSchattenTransparent.Enabled"), Boolean)
        Me.CheckBoxSchattenTransparent.FlatStyle = CType(resources.GetObject("CheckBoxSchattenTransparent.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxSchattenTransparent.Font = CType(resources.GetObject("CheckBoxSchattenTransparent.Font"), System.Drawing.Font)
        Me.CheckBoxSchattenTransparent.Image = CType(resources.GetObject("CheckBoxSchattenTransparent.Image"), System.Drawing.Image)
        Me.CheckBoxSchattenTransparent.ImageAlign = CType(resources.GetObject("CheckBoxSchattenTransparent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenTransparent.ImageIndex = CType(resources.GetObject("CheckBoxSchattenTransparent.ImageIndex"), Integer)
        Me.CheckBoxSchattenTransparent.ImeMode = CType(resources.GetObject("CheckBoxSchattenTransparent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxSchattenTransparent.Location = CType(resources.GetObject("CheckBoxSchattenTransparent.Location"), System.Drawing.Point)
        Me.CheckBoxSchattenTransparent.Name = "CheckBoxSchattenTransparent"
        Me.CheckBoxSchattenTransparent.RightToLeft = CType(resources.GetObject("CheckBoxSchattenTransparent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxSchattenTransparent.Size = CType(resources.GetObject("CheckBoxSchattenTransparent.Size"), System.Drawing.Size)
        Me.CheckBoxSchattenTransparent.TabIndex = CType(resources.GetObject("CheckBoxSchattenTransparent.TabIndex"), Integer)
        Me.CheckBoxSchattenTransparent.Text = resources.GetString("CheckBoxSchattenTransparent.Text")
        Me.CheckBoxSchattenTransparent.TextAlign = CType(resources.GetObject("CheckBoxSchattenTransparent.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchattenTransparent.Visible = CType(resources.GetObject("CheckBoxSchattenTransparent.Visible"), Boolean)
        '
        'TextBoxSchattenBilddatei
        '
        Me.TextBoxSchattenBilddatei.AccessibleDescription = resources.GetString("TextBoxSchattenBilddatei.AccessibleDescription")
        Me.TextBoxSchattenBilddatei.AccessibleName = resources.GetString("TextBoxSchattenBilddatei.AccessibleName")
        Me.TextBoxSchattenBilddatei.Anchor = CType(resources.GetObject("TextBoxSchattenBilddatei.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSchattenBilddatei.AutoSize = CType(resources.GetObject("TextBoxSchattenBilddatei.AutoSize"), Boolean)
        Me.TextBoxSchattenBilddatei.BackgroundImage = CType(resources.GetObject("TextBoxSchattenBilddatei.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxSchattenBilddatei.Dock = CType(resources.GetObject("TextBoxSchattenBilddatei.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxSchattenBilddatei.Enabled = CType(resources.GetObject("TextBoxSchattenBilddatei.Enabled"), Boolean)
        Me.TextBoxSchattenBilddatei.Font = CType(resources.GetObject("TextBoxSchattenBilddatei.Font"), System.Drawing.Font)
        Me.TextBoxSchattenBilddatei.ImeMode = CType(resources.GetObject("TextBoxSchattenBilddatei.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxSchattenBilddatei.Location = CType(resources.GetObject("TextBoxSchattenBilddatei.Location"), System.Drawing.Point)
        Me.TextBoxSchattenBilddatei.MaxLength = CType(resources.GetObject("TextBoxSchattenBilddatei.MaxLength"), Integer)
        Me.TextBoxSchattenBilddatei.Multiline = CType(resources.GetObject("TextBoxSchattenBilddatei.Multiline"), Boolean)
        Me.TextBoxSchattenBilddatei.Name = "TextBoxSchattenBilddatei"
        Me.TextBoxSchattenBilddatei.PasswordChar = CType(resources.GetObject("TextBoxSchattenBilddatei.PasswordChar"), Char)
        Me.TextBoxSchattenBilddatei.ReadOnly = True
        Me.TextBoxSchattenBilddatei.RightToLeft = CType(resources.GetObject("TextBoxSchattenBilddatei.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxSchattenBilddatei.ScrollBars = CType(resources.GetObject("TextBoxSchattenBilddatei.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxSchattenBilddatei.Size = CType(resources.GetObject("TextBoxSchattenBilddatei.Size"), System.Drawing.Size)
        Me.TextBoxSchattenBilddatei.TabIndex = CType(resources.GetObject("TextBoxSchattenBilddatei.TabIndex"), Integer)
        Me.TextBoxSchattenBilddatei.Text = resources.GetString("TextBoxSchattenBilddatei.Text")
        Me.TextBoxSchattenBilddatei.TextAlign = CType(resources.GetObject("TextBoxSchattenBilddatei.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxSchattenBilddatei.Visible = CType(resources.GetObject("TextBoxSchattenBilddatei.Visible"), Boolean)
        Me.TextBoxSchattenBilddatei.WordWrap = CType(resources.GetObject("TextBoxSchattenBilddatei.WordWrap"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'TrackBarSchattenGamme
        '
        Me.TrackBarSchattenGamme.AccessibleDescription = resources.GetString("TrackBarSchattenGamme.AccessibleDescription")
        Me.TrackBarSchattenGamme.AccessibleName = resources.GetString("TrackBarSchattenGamme.AccessibleName")
        Me.TrackBarSchattenGamme.Anchor = CType(resources.GetObject("TrackBarSchattenGamme.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarSchattenGamme.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarSchattenGamme.BackgroundImage = CType(resources.GetObject("TrackBarSchattenGamme.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarSchattenGamme.Dock = CType(resources.GetObject("TrackBarSchattenGamme.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarSchattenGamme.Enabled = CType(resources.GetObject("TrackBarSchattenGamme.Enabled"), Boolean)
        Me.TrackBarSchattenGamme.Font = CType(resources.GetObject("TrackBarSchattenGamme.Font"), System.Drawing.Font)
        Me.TrackBarSchattenGamme.ImeMode = CType(resources.GetObject("TrackBarSchattenGamme.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarSchattenGamme.Location = CType(resources.GetObject("TrackBarSchattenGamme.Location"), System.Drawing.Point)
        Me.TrackBarSchattenGamme.Maximum = 20
        Me.TrackBarSchattenGamme.Minimum = 1
        Me.TrackBarSchattenGamme.Name = "TrackBarSchattenGamme"
        Me.TrackBarSchattenGamme.Orientation = CType(resources.GetObject("TrackBarSchattenGamme.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarSchattenGamme.RightToLeft = CType(resources.GetObject("TrackBarSchattenGamme.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarSchattenGamme.Size = CType(resources.GetObject("TrackBarSchattenGamme.Size"), System.Drawing.Size)
        Me.TrackBarSchattenGamme.TabIndex = CType(resources.GetObject("TrackBarSchattenGamme.TabIndex"), Integer)
        Me.TrackBarSchattenGamme.Text = resources.GetString("TrackBarSchattenGamme.Text")
        Me.TrackBarSchattenGamme.TickFrequency = 10
        Me.TrackBarSchattenGamme.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarSchattenGamme.Value = 1
        Me.TrackBarSchattenGamme.Visible = CType(resources.GetObject("TrackBarSchattenGamme.Visible"), Boolean)
        '
        'LinkLabelSchattenBilddatei
        '
        Me.LinkLabelSchattenBilddatei.AccessibleDescription = resources.GetString("LinkLabelSchattenBilddatei.AccessibleDescription")
        Me.LinkLabelSchattenBilddatei.AccessibleName = resources.GetString("LinkLabelSchattenBilddatei.AccessibleName")
        Me.LinkLabelSchattenBilddatei.Anchor = CType(resources.GetObject("LinkLabelSchattenBilddatei.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelSchattenBilddatei.AutoSize = CType(resources.GetObject("LinkLabelSchattenBilddatei.AutoSize"), Boolean)
        Me.LinkLabelSchattenBilddatei.Dock = CType(resources.GetObject("LinkLabelSchattenBilddatei.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelSchattenBilddatei.Enabled = CType(resources.GetObject("LinkLabelSchattenBilddatei.Enabled"), Boolean)
        Me.LinkLabelSchattenBilddatei.Font = CType(resources.GetObject("LinkLabelSchattenBilddatei.Font"), System.Drawing.Font)
        Me.LinkLabelSchattenBilddatei.Image = CType(resources.GetObject("LinkLabelSchattenBilddatei.Image"), System.Drawing.Image)
        Me.LinkLabelSchattenBilddatei.ImageAlign = CType(resources.GetObject("LinkLabelSchattenBilddatei.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelSchattenBilddatei.ImageIndex = CType(resources.GetObject("LinkLabelSchattenBilddatei.ImageIndex"), Integer)
        Me.LinkLabelSchattenBilddatei.ImeMode = CType(resources.GetObject("LinkLabelSchattenBilddatei.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelSchattenBilddatei.LinkArea = CType(resources.GetObject("LinkLabelSchattenBilddatei.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelSchattenBilddatei.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabelSchattenBilddatei.Location = CType(resources.GetObject("LinkLabelSchattenBilddatei.Location"), System.Drawing.Point)
        Me.LinkLabelSchattenBilddatei.Name = "LinkLabelSchattenBilddatei"
        Me.LinkLabelSchattenBilddatei.RightToLeft = CType(resources.GetObject("LinkLabelSchattenBilddatei.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabelSchattenBilddatei.Size = CType(resources.GetObject("LinkLabelSchattenBilddatei.Size"), System.Drawing.Size)
        Me.LinkLabelSchattenBilddatei.TabIndex = CType(resources.GetObject("LinkLabelSchattenBilddatei.TabIndex"), Integer)
        Me.LinkLabelSchattenBilddatei.TabStop = True
        Me.LinkLabelSchattenBilddatei.Text = resources.GetString("LinkLabelSchattenBilddatei.Text")
        Me.LinkLabelSchattenBilddatei.TextAlign = CType(resources.GetObject("LinkLabelSchattenBilddatei.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelSchattenBilddatei.Visible = CType(resources.GetObject("LinkLabelSchattenBilddatei.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.PictureBoxSchattenBildmuster)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'PictureBoxSchattenBildmuster
        '
        Me.PictureBoxSchattenBildmuster.AccessibleDescription = resources.GetString("PictureBoxSchattenBildmuster.AccessibleDescription")
        Me.PictureBoxSchattenBildmuster.AccessibleName = resources.GetString("PictureBoxSchattenBildmuster.AccessibleName")
        Me.PictureBoxSchattenBildmuster.Anchor = CType(resources.GetObject("PictureBoxSchattenBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchattenBildmuster.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxSchattenBildmuster.BackgroundImage = CType(resources.GetObject("PictureBoxSchattenBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchattenBildmuster.Dock = CType(resources.GetObject("PictureBoxSchattenBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchattenBildmuster.Enabled = CType(resources.GetObject("PictureBoxSchattenBildmuster.Enabled"), Boolean)
        Me.PictureBoxSchattenBildmuster.Font = CType(resources.GetObject("PictureBoxSchattenBildmuster.Font"), System.Drawing.Font)
        Me.PictureBoxSchattenBildmuster.Image = CType(resources.GetObject("PictureBoxSchattenBildmuster.Image"), System.Drawing.Image)
        Me.PictureBoxSchattenBildmuster.ImeMode = CType(resources.GetObject("PictureBoxSchattenBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchattenBildmuster.Location = CType(resources.GetObject("PictureBoxSchattenBildmuster.Location"), System.Drawing.Point)
        Me.PictureBoxSchattenBildmuster.Name = "PictureBoxSchattenBildmuster"
        Me.PictureBoxSchattenBildmuster.RightToLeft = CType(resources.GetObject("PictureBoxSchattenBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchattenBildmuster.Size = CType(resources.GetObject("PictureBoxSchattenBildmuster.Size"), System.Drawing.Size)
        Me.PictureBoxSchattenBildmuster.SizeMode = CType(resources.GetObject("PictureBoxSchattenBildmuster.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchattenBildmuster.TabIndex = CType(resources.GetObject("PictureBoxSchattenBildmuster.TabIndex"), Integer)
        Me.PictureBoxSchattenBildmuster.TabStop = False
        Me.PictureBoxSchattenBildmuster.Text = resources.GetString("PictureBoxSchattenBildmuster.Text")
        Me.PictureBoxSchattenBildmuster.Visible = CType(resources.GetObject("PictureBoxSchattenBildmuster.Visible"), Boolean)
        '
        'FrmEinstSchatten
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
        Me.Controls.Add(Me.CheckBoxSchattenverlauf)
        Me.Controls.Add(Me.CheckBoxSchatten)
        Me.Controls.Add(Me.NumericUpDownSchatten)
        Me.Controls.Add(Me.GroupBoxSchattenFärbungsart)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBoxSchattenrichtung)
        Me.Controls.Add(Me.GroupBoxSchattenBildmuster)
        Me.Controls.Add(Me.GroupBoxSchattenFarbwahl)
        Me.Controls.Add(Me.GroupBoxSchattenFüllmuster)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstSchatten"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.NumericUpDownSchatten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSchattenFärbungsart.ResumeLayout(False)
        Me.GroupBoxSchattenrichtung.ResumeLayout(False)
        Me.GroupBoxSchattenFüllmuster.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBoxSchattenFarbwahl.ResumeLayout(False)
        Me.GroupBoxSchattenBildmuster.ResumeLayout(False)
        CType(Me.TrackBarSchattenGamme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
