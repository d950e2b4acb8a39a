Partial Public Class FrmEinstRahmen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht empfehlenswert.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstRahmen))
        Me.CheckBoxLinie = New System.Windows.Forms.CheckBox
        Me.PictureBoxLinienart = New System.Windows.Forms.PictureBox
        Me.GroupBoxFärbungsart = New System.Windows.Forms.GroupBox
        Me.PictureBoxFarbverlauf8 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFarbverlauf1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.NumericUpDownFormRahmenStärke = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBoxFüllmuster = New System.Windows.Forms.GroupBox
        Me.PanelFüllmuster = New System.Windows.Forms.Panel
        Me.PictureBoxFüllmuster = New System.Windows.Forms.PictureBox
        Me.GroupBoxFarbwahl = New System.Windows.Forms.GroupBox
        Me.ButtonRahmenColorMehr = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRahmenFarbe2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRahmenFarbe1 = New System.Windows.Forms.PictureBox
        Me.GroupBoxBildmuster = New System.Windows.Forms.GroupBox
        Me.CheckBoxRahmenStretch = New System.Windows.Forms.CheckBox
        Me.CheckBoxRahmenTansparenz = New System.Windows.Forms.CheckBox
        Me.TextBoxRahmenBilddatei = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TrackBarBildmusterHelligkeit = New System.Windows.Forms.TrackBar
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PanelBildmuster = New System.Windows.Forms.Panel
        Me.PictureBoxBildmuster = New System.Windows.Forms.PictureBox
        Me.GroupBoxFärbungsart.SuspendLayout()
        CType(Me.NumericUpDownFormRahmenStärke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFüllmuster.SuspendLayout()
        Me.PanelFüllmuster.SuspendLayout()
        Me.GroupBoxFarbwahl.SuspendLayout()
        Me.GroupBoxBildmuster.SuspendLayout()
        CType(Me.TrackBarBildmusterHelligkeit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBildmuster.SuspendLayout()
        Me.SuspendLayout()
        'CheckBoxLinie
        Me.CheckBoxLinie.AccessibleDescription = resources.GetString("CheckBoxLinie.AccessibleDescription")
        Me.CheckBoxLinie.AccessibleName = resources.GetString("CheckBoxLinie.AccessibleName")
        Me.CheckBoxLinie.Anchor = CType(resources.GetObject("CheckBoxLinie.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxLinie.Appearance = CType(resources.GetObject("CheckBoxLinie.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxLinie.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxLinie.BackgroundImage = CType(resources.GetObject("CheckBoxLinie.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxLinie.CheckAlign = CType(resources.GetObject("CheckBoxLinie.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxLinie.Dock = CType(resources.GetObject("CheckBoxLinie.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxLinie.Enabled = CType(resources.GetObject("CheckBoxLinie.Enabled"), Boolean)
        Me.CheckBoxLinie.FlatStyle = CType(resources.GetObject("CheckBoxLinie.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxLinie.Font = CType(resources.GetObject("CheckBoxLinie.Font"), System.Drawing.Font)
        Me.CheckBoxLinie.Image = CType(resources.GetObject("CheckBoxLinie.Image"), System.Drawing.Image)
        Me.CheckBoxLinie.ImageAlign = CType(resources.GetObject("CheckBoxLinie.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxLinie.ImageIndex = CType(resources.GetObject("CheckBoxLinie.ImageIndex"), Integer)
        Me.CheckBoxLinie.ImeMode = CType(resources.GetObject("CheckBoxLinie.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxLinie.Location = CType(resources.GetObject("CheckBoxLinie.Location"), System.Drawing.Point)
        Me.CheckBoxLinie.Name = "CheckBoxLinie"
        Me.CheckBoxLinie.RightToLeft = CType(resources.GetObject("CheckBoxLinie.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxLinie.Size = CType(resources.GetObject("CheckBoxLinie.Size"), System.Drawing.Size)
        Me.CheckBoxLinie.TabIndex = CType(resources.GetObject("CheckBoxLinie.TabIndex"), Integer)
        Me.CheckBoxLinie.Text = resources.GetString("CheckBoxLinie.Text")
        Me.CheckBoxLinie.TextAlign = CType(resources.GetObject("CheckBoxLinie.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxLinie.Visible = CType(resources.GetObject("CheckBoxLinie.Visible"), Boolean)
        'PictureBoxLinienart
        Me.PictureBoxLinienart.AccessibleDescription = resources.GetString("PictureBoxLinienart.AccessibleDescription")
        Me.PictureBoxLinienart.AccessibleName = resources.GetString("PictureBoxLinienart.AccessibleName")
        Me.PictureBoxLinienart.Anchor = CType(resources.GetObject("PictureBoxLinienart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxLinienart.BackColor = System.Drawing.Color.White
        Me.PictureBoxLinienart.BackgroundImage = CType(resources.GetObject("PictureBoxLinienart.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLinienart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxLinienart.Dock = CType(resources.GetObject("PictureBoxLinienart.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxLinienart.Enabled = CType(resources.GetObject("PictureBoxLinienart.Enabled"), Boolean)
        Me.PictureBoxLinienart.Font = CType(resources.GetObject("PictureBoxLinienart.Font"), System.Drawing.Font)
        Me.PictureBoxLinienart.Image = CType(resources.GetObject("PictureBoxLinienart.Image"), System.Drawing.Image)
        Me.PictureBoxLinienart.ImeMode = CType(resources.GetObject("PictureBoxLinienart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxLinienart.Location = CType(resources.GetObject("PictureBoxLinienart.Location"), System.Drawing.Point)
        Me.PictureBoxLinienart.Name = "PictureBoxLinienart"
        Me.PictureBoxLinienart.RightToLeft = CType(resources.GetObject("PictureBoxLinienart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxLinienart.Size = CType(resources.GetObject("PictureBoxLinienart.Size"), System.Drawing.Size)
        Me.PictureBoxLinienart.SizeMode = CType(resources.GetObject("PictureBoxLinienart.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxLinienart.TabIndex = CType(resources.GetObject("PictureBoxLinienart.TabIndex"), Integer)
        Me.PictureBoxLinienart.TabStop = False
        Me.PictureBoxLinienart.Text = resources.GetString("PictureBoxLinienart.Text")
        Me.PictureBoxLinienart.Visible = CType(resources.GetObject("PictureBoxLinienart.Visible"), Boolean)
        'GroupBoxFärbungsart
        Me.GroupBoxFärbungsart.AccessibleDescription = resources.GetString("GroupBoxFärbungsart.AccessibleDescription")
        Me.GroupBoxFärbungsart.AccessibleName = resources.GetString("GroupBoxFärbungsart.AccessibleName")
        Me.GroupBoxFärbungsart.Anchor = CType(resources.GetObject("GroupBoxFärbungsart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFärbungsart.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFärbungsart.BackgroundImage = CType(resources.GetObject("GroupBoxFärbungsart.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf8)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf7)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf6)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf5)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf4)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf3)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf2)
        Me.GroupBoxFärbungsart.Controls.Add(Me.PictureBoxFarbverlauf1)
        Me.GroupBoxFärbungsart.Dock = CType(resources.GetObject("GroupBoxFärbungsart.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFärbungsart.Enabled = CType(resources.GetObject("GroupBoxFärbungsart.Enabled"), Boolean)
        Me.GroupBoxFärbungsart.Font = CType(resources.GetObject("GroupBoxFärbungsart.Font"), System.Drawing.Font)
        Me.GroupBoxFärbungsart.ImeMode = CType(resources.GetObject("GroupBoxFärbungsart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFärbungsart.Location = CType(resources.GetObject("GroupBoxFärbungsart.Location"), System.Drawing.Point)
        Me.GroupBoxFärbungsart.Name = "GroupBoxFärbungsart"
        Me.GroupBoxFärbungsart.RightToLeft = CType(resources.GetObject("GroupBoxFärbungsart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFärbungsart.Size = CType(resources.GetObject("GroupBoxFärbungsart.Size"), System.Drawing.Size)
        Me.GroupBoxFärbungsart.TabIndex = CType(resources.GetObject("GroupBoxFärbungsart.TabIndex"), Integer)
        Me.GroupBoxFärbungsart.TabStop = False
        Me.GroupBoxFärbungsart.Text = resources.GetString("GroupBoxFärbungsart.Text")
        Me.GroupBoxFärbungsart.Visible = CType(resources.GetObject("GroupBoxFärbungsart.Visible"), Boolean)
        'PictureBoxFarbverlauf8
        Me.PictureBoxFarbverlauf8.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf8.AccessibleDescription")
        Me.PictureBoxFarbverlauf8.AccessibleName = resources.GetString("PictureBoxFarbverlauf8.AccessibleName")
        Me.PictureBoxFarbverlauf8.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf8.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf8.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf8.Dock = CType(resources.GetObject("PictureBoxFarbverlauf8.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf8.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf8.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf8.Font = CType(resources.GetObject("PictureBoxFarbverlauf8.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf8.Image = CType(resources.GetObject("PictureBoxFarbverlauf8.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf8.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf8.Location = CType(resources.GetObject("PictureBoxFarbverlauf8.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf8.Name = "PictureBoxFarbverlauf8"
        Me.PictureBoxFarbverlauf8.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf8.Size = CType(resources.GetObject("PictureBoxFarbverlauf8.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf8.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf8.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf8.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf8.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf8.TabStop = False
        Me.PictureBoxFarbverlauf8.Text = resources.GetString("PictureBoxFarbverlauf8.Text")
        Me.PictureBoxFarbverlauf8.Visible = CType(resources.GetObject("PictureBoxFarbverlauf8.Visible"), Boolean)
        'PictureBoxFarbverlauf7
        Me.PictureBoxFarbverlauf7.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf7.AccessibleDescription")
        Me.PictureBoxFarbverlauf7.AccessibleName = resources.GetString("PictureBoxFarbverlauf7.AccessibleName")
        Me.PictureBoxFarbverlauf7.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf7.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf7.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf7.Dock = CType(resources.GetObject("PictureBoxFarbverlauf7.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf7.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf7.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf7.Font = CType(resources.GetObject("PictureBoxFarbverlauf7.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf7.Image = CType(resources.GetObject("PictureBoxFarbverlauf7.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf7.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf7.Location = CType(resources.GetObject("PictureBoxFarbverlauf7.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf7.Name = "PictureBoxFarbverlauf7"
        Me.PictureBoxFarbverlauf7.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf7.Size = CType(resources.GetObject("PictureBoxFarbverlauf7.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf7.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf7.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf7.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf7.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf7.TabStop = False
        Me.PictureBoxFarbverlauf7.Text = resources.GetString("PictureBoxFarbverlauf7.Text")
        Me.PictureBoxFarbverlauf7.Visible = CType(resources.GetObject("PictureBoxFarbverlauf7.Visible"), Boolean)
        'PictureBoxFarbverlauf6
        Me.PictureBoxFarbverlauf6.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf6.AccessibleDescription")
        Me.PictureBoxFarbverlauf6.AccessibleName = resources.GetString("PictureBoxFarbverlauf6.AccessibleName")
        Me.PictureBoxFarbverlauf6.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf6.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf6.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf6.Dock = CType(resources.GetObject("PictureBoxFarbverlauf6.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf6.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf6.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf6.Font = CType(resources.GetObject("PictureBoxFarbverlauf6.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf6.Image = CType(resources.GetObject("PictureBoxFarbverlauf6.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf6.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf6.Location = CType(resources.GetObject("PictureBoxFarbverlauf6.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf6.Name = "PictureBoxFarbverlauf6"
        Me.PictureBoxFarbverlauf6.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf6.Size = CType(resources.GetObject("PictureBoxFarbverlauf6.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf6.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf6.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf6.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf6.TabStop = False
        Me.PictureBoxFarbverlauf6.Text = resources.GetString("PictureBoxFarbverlauf6.Text")
        Me.PictureBoxFarbverlauf6.Visible = CType(resources.GetObject("PictureBoxFarbverlauf6.Visible"), Boolean)
        'PictureBoxFarbverlauf5
        Me.PictureBoxFarbverlauf5.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf5.AccessibleDescription")
        Me.PictureBoxFarbverlauf5.AccessibleName = resources.GetString("PictureBoxFarbverlauf5.AccessibleName")
        Me.PictureBoxFarbverlauf5.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf5.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf5.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf5.Dock = CType(resources.GetObject("PictureBoxFarbverlauf5.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf5.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf5.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf5.Font = CType(resources.GetObject("PictureBoxFarbverlauf5.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf5.Image = CType(resources.GetObject("PictureBoxFarbverlauf5.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf5.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf5.Location = CType(resources.GetObject("PictureBoxFarbverlauf5.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf5.Name = "PictureBoxFarbverlauf5"
        Me.PictureBoxFarbverlauf5.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf5.Size = CType(resources.GetObject("PictureBoxFarbverlauf5.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf5.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf5.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf5.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf5.TabStop = False
        Me.PictureBoxFarbverlauf5.Text = resources.GetString("PictureBoxFarbverlauf5.Text")
        Me.PictureBoxFarbverlauf5.Visible = CType(resources.GetObject("PictureBoxFarbverlauf5.Visible"), Boolean)
        'PictureBoxFarbverlauf4
        Me.PictureBoxFarbverlauf4.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf4.AccessibleDescription")
        Me.PictureBoxFarbverlauf4.AccessibleName = resources.GetString("PictureBoxFarbverlauf4.AccessibleName")
        Me.PictureBoxFarbverlauf4.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf4.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf4.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf4.Dock = CType(resources.GetObject("PictureBoxFarbverlauf4.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf4.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf4.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf4.Font = CType(resources.GetObject("PictureBoxFarbverlauf4.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf4.Image = CType(resources.GetObject("PictureBoxFarbverlauf4.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf4.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf4.Location = CType(resources.GetObject("PictureBoxFarbverlauf4.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf4.Name = "PictureBoxFarbverlauf4"
        Me.PictureBoxFarbverlauf4.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf4.Size = CType(resources.GetObject("PictureBoxFarbverlauf4.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf4.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf4.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf4.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf4.TabStop = False
        Me.PictureBoxFarbverlauf4.Text = resources.GetString("PictureBoxFarbverlauf4.Text")
        Me.PictureBoxFarbverlauf4.Visible = CType(resources.GetObject("PictureBoxFarbverlauf4.Visible"), Boolean)
        'PictureBoxFarbverlauf3
        Me.PictureBoxFarbverlauf3.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf3.AccessibleDescription")
        Me.PictureBoxFarbverlauf3.AccessibleName = resources.GetString("PictureBoxFarbverlauf3.AccessibleName")
        Me.PictureBoxFarbverlauf3.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf3.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf3.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf3.Dock = CType(resources.GetObject("PictureBoxFarbverlauf3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf3.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf3.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf3.Font = CType(resources.GetObject("PictureBoxFarbverlauf3.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf3.Image = CType(resources.GetObject("PictureBoxFarbverlauf3.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf3.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf3.Location = CType(resources.GetObject("PictureBoxFarbverlauf3.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf3.Name = "PictureBoxFarbverlauf3"
        Me.PictureBoxFarbverlauf3.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf3.Size = CType(resources.GetObject("PictureBoxFarbverlauf3.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf3.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf3.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf3.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf3.TabStop = False
        Me.PictureBoxFarbverlauf3.Text = resources.GetString("PictureBoxFarbverlauf3.Text")
        Me.PictureBoxFarbverlauf3.Visible = CType(resources.GetObject("PictureBoxFarbverlauf3.Visible"), Boolean)
        'PictureBoxFarbverlauf2
        Me.PictureBoxFarbverlauf2.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf2.AccessibleDescription")
        Me.PictureBoxFarbverlauf2.AccessibleName = resources.GetString("PictureBoxFarbverlauf2.AccessibleName")
        Me.PictureBoxFarbverlauf2.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf2.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf2.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf2.Dock = CType(resources.GetObject("PictureBoxFarbverlauf2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf2.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf2.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf2.Font = CType(resources.GetObject("PictureBoxFarbverlauf2.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf2.Image = CType(resources.GetObject("PictureBoxFarbverlauf2.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf2.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf2.Location = CType(resources.GetObject("PictureBoxFarbverlauf2.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf2.Name = "PictureBoxFarbverlauf2"
        Me.PictureBoxFarbverlauf2.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf2.Size = CType(resources.GetObject("PictureBoxFarbverlauf2.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf2.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf2.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf2.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf2.TabStop = False
        Me.PictureBoxFarbverlauf2.Text = resources.GetString("PictureBoxFarbverlauf2.Text")
        Me.PictureBoxFarbverlauf2.Visible = CType(resources.GetObject("PictureBoxFarbverlauf2.Visible"), Boolean)
        'PictureBoxFarbverlauf1
        Me.PictureBoxFarbverlauf1.AccessibleDescription = resources.GetString("PictureBoxFarbverlauf1.AccessibleDescription")
        Me.PictureBoxFarbverlauf1.AccessibleName = resources.GetString("PictureBoxFarbverlauf1.AccessibleName")
        Me.PictureBoxFarbverlauf1.Anchor = CType(resources.GetObject("PictureBoxFarbverlauf1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFarbverlauf1.BackColor = System.Drawing.Color.White
        Me.PictureBoxFarbverlauf1.BackgroundImage = CType(resources.GetObject("PictureBoxFarbverlauf1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFarbverlauf1.Dock = CType(resources.GetObject("PictureBoxFarbverlauf1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFarbverlauf1.Enabled = CType(resources.GetObject("PictureBoxFarbverlauf1.Enabled"), Boolean)
        Me.PictureBoxFarbverlauf1.Font = CType(resources.GetObject("PictureBoxFarbverlauf1.Font"), System.Drawing.Font)
        Me.PictureBoxFarbverlauf1.Image = CType(resources.GetObject("PictureBoxFarbverlauf1.Image"), System.Drawing.Image)
        Me.PictureBoxFarbverlauf1.ImeMode = CType(resources.GetObject("PictureBoxFarbverlauf1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFarbverlauf1.Location = CType(resources.GetObject("PictureBoxFarbverlauf1.Location"), System.Drawing.Point)
        Me.PictureBoxFarbverlauf1.Name = "PictureBoxFarbverlauf1"
        Me.PictureBoxFarbverlauf1.RightToLeft = CType(resources.GetObject("PictureBoxFarbverlauf1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFarbverlauf1.Size = CType(resources.GetObject("PictureBoxFarbverlauf1.Size"), System.Drawing.Size)
        Me.PictureBoxFarbverlauf1.SizeMode = CType(resources.GetObject("PictureBoxFarbverlauf1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFarbverlauf1.TabIndex = CType(resources.GetObject("PictureBoxFarbverlauf1.TabIndex"), Integer)
        Me.PictureBoxFarbverlauf1.TabStop = False
        Me.PictureBoxFarbverlauf1.Text = resources.GetString("PictureBoxFarbverlauf1.Text")
        Me.PictureBoxFarbverlauf1.Visible = CType(resources.GetObject("PictureBoxFarbverlauf1.Visible"), Boolean)
        'Label6
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        'NumericUpDownFormRahmenStärke
        Me.NumericUpDownFormRahmenStärke.AccessibleDescription = resources.GetString("NumericUpDownFormRahmenStärke.AccessibleDescription")
        Me.NumericUpDownFormRahmenStärke.AccessibleName = resources.GetString("NumericUpDownFormRahmenStärke.AccessibleName")
        Me.NumericUpDownFormRahmenStärke.Anchor = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFormRahmenStärke.DecimalPlaces = 2
        Me.NumericUpDownFormRahmenStärke.Dock = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFormRahmenStärke.Enabled = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Enabled"), Boolean)
        Me.NumericUpDownFormRahmenStärke.Font = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Font"), System.Drawing.Font)
        Me.NumericUpDownFormRahmenStärke.ImeMode = CType(resources.GetObject("NumericUpDownFormRahmenStärke.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFormRahmenStärke.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownFormRahmenStärke.Location = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Location"), System.Drawing.Point)
        Me.NumericUpDownFormRahmenStärke.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownFormRahmenStärke.Name = "NumericUpDownFormRahmenStärke"
        Me.NumericUpDownFormRahmenStärke.RightToLeft = CType(resources.GetObject("NumericUpDownFormRahmenStärke.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFormRahmenStärke.Size = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Size"), System.Drawing.Size)
        Me.NumericUpDownFormRahmenStärke.TabIndex = CType(resources.GetObject("NumericUpDownFormRahmenStärke.TabIndex"), Integer)
        Me.NumericUpDownFormRahmenStärke.TextAlign = CType(resources.GetObject("NumericUpDownFormRahmenStärke.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFormRahmenStärke.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFormRahmenStärke.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFormRahmenStärke.UpDownAlign = CType(resources.GetObject("NumericUpDownFormRahmenStärke.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFormRahmenStärke.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownFormRahmenStärke.Visible = CType(resources.GetObject("NumericUpDownFormRahmenStärke.Visible"), Boolean)
        'Label5
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        'GroupBoxFüllmuster
        Me.GroupBoxFüllmuster.AccessibleDescription = resources.GetString("GroupBoxFüllmuster.AccessibleDescription")
        Me.GroupBoxFüllmuster.AccessibleName = resources.GetString("GroupBoxFüllmuster.AccessibleName")
        Me.GroupBoxFüllmuster.Anchor = CType(resources.GetObject("GroupBoxFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFüllmuster.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFüllmuster.BackgroundImage = CType(resources.GetObject("GroupBoxFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFüllmuster.Controls.Add(Me.PanelFüllmuster)
        Me.GroupBoxFüllmuster.Dock = CType(resources.GetObject("GroupBoxFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFüllmuster.Enabled = CType(resources.GetObject("GroupBoxFüllmuster.Enabled"), Boolean)
        Me.GroupBoxFüllmuster.Font = CType(resources.GetObject("GroupBoxFüllmuster.Font"), System.Drawing.Font)
        Me.GroupBoxFüllmuster.ImeMode = CType(resources.GetObject("GroupBoxFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFüllmuster.Location = CType(resources.GetObject("GroupBoxFüllmuster.Location"), System.Drawing.Point)
        Me.GroupBoxFüllmuster.Name = "GroupBoxFüllmuster"
        Me.GroupBoxFüllmuster.RightToLeft = CType(resources.GetObject("GroupBoxFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFüllmuster.Size = CType(resources.GetObject("GroupBoxFüllmuster.Size"), System.Drawing.Size)
        Me.GroupBoxFüllmuster.TabIndex = CType(resources.GetObject("GroupBoxFüllmuster.TabIndex"), Integer)
        Me.GroupBoxFüllmuster.TabStop = False
        Me.GroupBoxFüllmuster.Text = resources.GetString("GroupBoxFüllmuster.Text")
        Me.GroupBoxFüllmuster.Visible = CType(resources.GetObject("GroupBoxFüllmuster.Visible"), Boolean)
        'PanelFüllmuster
        Me.PanelFüllmuster.AccessibleDescription = resources.GetString("PanelFüllmuster.AccessibleDescription")
        Me.PanelFüllmuster.AccessibleName = resources.GetString("PanelFüllmuster.AccessibleName")
        Me.PanelFüllmuster.Anchor = CType(resources.GetObject("PanelFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelFüllmuster.AutoScroll = CType(resources.GetObject("PanelFüllmuster.AutoScroll"), Boolean)
        Me.PanelFüllmuster.AutoScrollMargin = CType(resources.GetObject("PanelFüllmuster.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelFüllmuster.AutoScrollMinSize = CType(resources.GetObject("PanelFüllmuster.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelFüllmuster.BackgroundImage = CType(resources.GetObject("PanelFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.PanelFüllmuster.Controls.Add(Me.PictureBoxFüllmuster)
        Me.PanelFüllmuster.Dock = CType(resources.GetObject("PanelFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelFüllmuster.Enabled = CType(resources.GetObject("PanelFüllmuster.Enabled"), Boolean)
        Me.PanelFüllmuster.Font = CType(resources.GetObject("PanelFüllmuster.Font"), System.Drawing.Font)
        Me.PanelFüllmuster.ImeMode = CType(resources.GetObject("PanelFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelFüllmuster.Location = CType(resources.GetObject("PanelFüllmuster.Location"), System.Drawing.Point)
        Me.PanelFüllmuster.Name = "PanelFüllmuster"
        Me.PanelFüllmuster.RightToLeft = CType(resources.GetObject("PanelFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelFüllmuster.Size = CType(resources.GetObject("PanelFüllmuster.Size"), System.Drawing.Size)
        Me.PanelFüllmuster.TabIndex = CType(resources.GetObject("PanelFüllmuster.TabIndex"), Integer)
        Me.PanelFüllmuster.Text = resources.GetString("PanelFüllmuster.Text")
        Me.PanelFüllmuster.Visible = CType(resources.GetObject("PanelFüllmuster.Visible"), Boolean)
        'PictureBoxFüllmuster
        Me.PictureBoxFüllmuster.AccessibleDescription = resources.GetString("PictureBoxFüllmuster.AccessibleDescription")
        Me.PictureBoxFüllmuster.AccessibleName = resources.GetString("PictureBoxFüllmuster.AccessibleName")
        Me.PictureBoxFüllmuster.Anchor = CType(resources.GetObject("PictureBoxFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllmuster.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxFüllmuster.BackgroundImage = CType(resources.GetObject("PictureBoxFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllmuster.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllmuster.Dock = CType(resources.GetObject("PictureBoxFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllmuster.Enabled = CType(resources.GetObject("PictureBoxFüllmuster.Enabled"), Boolean)
        Me.PictureBoxFüllmuster.Font = CType(resources.GetObject("PictureBoxFüllmuster.Font"), System.Drawing.Font)
        Me.PictureBoxFüllmuster.Image = CType(resources.GetObject("PictureBoxFüllmuster.Image"), System.Drawing.Image)
        Me.PictureBoxFüllmuster.ImeMode = CType(resources.GetObject("PictureBoxFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllmuster.Location = CType(resources.GetObject("PictureBoxFüllmuster.Location"), System.Drawing.Point)
        Me.PictureBoxFüllmuster.Name = "PictureBoxFüllmuster"
        Me.PictureBoxFüllmuster.RightToLeft = CType(resources.GetObject("PictureBoxFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllmuster.Size = CType(resources.GetObject("PictureBoxFüllmuster.Size"), System.Drawing.Size)
        Me.PictureBoxFüllmuster.SizeMode = CType(resources.GetObject("PictureBoxFüllmuster.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllmuster.TabIndex = CType(resources.GetObject("PictureBoxFüllmuster.TabIndex"), Integer)
        Me.PictureBoxFüllmuster.TabStop = False
        Me.PictureBoxFüllmuster.Text = resources.GetString("PictureBoxFüllmuster.Text")
        Me.PictureBoxFüllmuster.Visible = CType(resources.GetObject("PictureBoxFüllmuster.Visible"), Boolean)
        'GroupBoxFarbwahl
        Me.GroupBoxFarbwahl.AccessibleDescription = resources.GetString("GroupBoxFarbwahl.AccessibleDescription")
        Me.GroupBoxFarbwahl.AccessibleName = resources.GetString("GroupBoxFarbwahl.AccessibleName")
        Me.GroupBoxFarbwahl.Anchor = CType(resources.GetObject("GroupBoxFarbwahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFarbwahl.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFarbwahl.BackgroundImage = CType(resources.GetObject("GroupBoxFarbwahl.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFarbwahl.Controls.Add(Me.ButtonRahmenColorMehr)
        Me.GroupBoxFarbwahl.Controls.Add(Me.PictureBox1)
        Me.GroupBoxFarbwahl.Controls.Add(Me.PictureBoxRahmenFarbe2)
        Me.GroupBoxFarbwahl.Controls.Add(Me.PictureBoxRahmenFarbe1)
        Me.GroupBoxFarbwahl.Dock = CType(resources.GetObject("GroupBoxFarbwahl.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFarbwahl.Enabled = CType(resources.GetObject("GroupBoxFarbwahl.Enabled"), Boolean)
        Me.GroupBoxFarbwahl.Font = CType(resources.GetObject("GroupBoxFarbwahl.Font"), System.Drawing.Font)
        Me.GroupBoxFarbwahl.ImeMode = CType(resources.GetObject("GroupBoxFarbwahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFarbwahl.Location = CType(resources.GetObject("GroupBoxFarbwahl.Location"), System.Drawing.Point)
        Me.GroupBoxFarbwahl.Name = "GroupBoxFarbwahl"
        Me.GroupBoxFarbwahl.RightToLeft = CType(resources.GetObject("GroupBoxFarbwahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFarbwahl.Size = CType(resources.GetObject("GroupBoxFarbwahl.Size"), System.Drawing.Size)
        Me.GroupBoxFarbwahl.TabIndex = CType(resources.GetObject("GroupBoxFarbwahl.TabIndex"), Integer)
        Me.GroupBoxFarbwahl.TabStop = False
        Me.GroupBoxFarbwahl.Text = resources.GetString("GroupBoxFarbwahl.Text")
        Me.GroupBoxFarbwahl.Visible = CType(resources.GetObject("GroupBoxFarbwahl.Visible"), Boolean)
        'ButtonRahmenColorMehr
        Me.ButtonRahmenColorMehr.AccessibleDescription = resources.GetString("ButtonRahmenColorMehr.AccessibleDescription")
        Me.ButtonRahmenColorMehr.AccessibleName = resources.GetString("ButtonRahmenColorMehr.AccessibleName")
        Me.ButtonRahmenColorMehr.Anchor = CType(resources.GetObject("ButtonRahmenColorMehr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonRahmenColorMehr.BackgroundImage = CType(resources.GetObject("ButtonRahmenColorMehr.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRahmenColorMehr.Dock = CType(resources.GetObject("ButtonRahmenColorMehr.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonRahmenColorMehr.Enabled = CType(resources.GetObject("ButtonRahmenColorMehr.Enabled"), Boolean)
        Me.ButtonRahmenColorMehr.FlatStyle = CType(resources.GetObject("ButtonRahmenColorMehr.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonRahmenColorMehr.Font = CType(resources.GetObject("ButtonRahmenColorMehr.Font"), System.Drawing.Font)
        Me.ButtonRahmenColorMehr.Image = CType(resources.GetObject("ButtonRahmenColorMehr.Image"), System.Drawing.Image)
        Me.ButtonRahmenColorMehr.ImageAlign = CType(resources.GetObject("ButtonRahmenColorMehr.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonRahmenColorMehr.ImageIndex = CType(resources.GetObject("ButtonRahmenColorMehr.ImageIndex"), Integer)
        Me.ButtonRahmenColorMehr.ImeMode = CType(resources.GetObject("ButtonRahmenColorMehr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonRahmenColorMehr.Location = CType(resources.GetObject("ButtonRahmenColorMehr.Location"), System.Drawing.Point)
        Me.ButtonRahmenColorMehr.Name = "ButtonRahmenColorMehr"
        Me.ButtonRahmenColorMehr.RightToLeft = CType(resources.GetObject("ButtonRahmenColorMehr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonRahmenColorMehr.Size = CType(resources.GetObject("ButtonRahmenColorMehr.Size"), System.Drawing.Size)
        Me.ButtonRahmenColorMehr.TabIndex = CType(resources.GetObject("ButtonRahmenColorMehr.TabIndex"), Integer)
        Me.ButtonRahmenColorMehr.Text = resources.GetString("ButtonRahmenColorMehr.Text")
        Me.ButtonRahmenColorMehr.TextAlign = CType(resources.GetObject("ButtonRahmenColorMehr.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonRahmenColorMehr.Visible = CType(resources.GetObject("ButtonRahmenColorMehr.Visible"), Boolean)
        'PictureBox1
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        'PictureBoxRahmenFarbe2
        Me.PictureBoxRahmenFarbe2.AccessibleDescription = resources.GetString("PictureBoxRahmenFarbe2.AccessibleDescription")
        Me.PictureBoxRahmenFarbe2.AccessibleName = resources.GetString("PictureBoxRahmenFarbe2.AccessibleName")
        Me.PictureBoxRahmenFarbe2.Anchor = CType(resources.GetObject("PictureBoxRahmenFarbe2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxRahmenFarbe2.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxRahmenFarbe2.BackgroundImage = CType(resources.GetObject("PictureBoxRahmenFarbe2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxRahmenFarbe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxRahmenFarbe2.Dock = CType(resources.GetObject("PictureBoxRahmenFarbe2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxRahmenFarbe2.Enabled = CType(resources.GetObject("PictureBoxRahmenFarbe2.Enabled"), Boolean)
        Me.PictureBoxRahmenFarbe2.Font = CType(resources.GetObject("PictureBoxRahmenFarbe2.Font"), System.Drawing.Font)
        Me.PictureBoxRahmenFarbe2.Image = CType(resources.GetObject("PictureBoxRahmenFarbe2.Image"), System.Drawing.Image)
        Me.PictureBoxRahmenFarbe2.ImeMode = CType(resources.GetObject("PictureBoxRahmenFarbe2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxRahmenFarbe2.Location = CType(resources.GetObject("PictureBoxRahmenFarbe2.Location"), System.Drawing.Point)
        Me.PictureBoxRahmenFarbe2.Name = "PictureBoxRahmenFarbe2"
        Me.PictureBoxRahmenFarbe2.RightToLeft = CType(resources.GetObject("PictureBoxRahmenFarbe2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxRahmenFarbe2.Size = CType(resources.GetObject("PictureBoxRahmenFarbe2.Size"), System.Drawing.Size)
        Me.PictureBoxRahmenFarbe2.SizeMode = CType(resources.GetObject("PictureBoxRahmenFarbe2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxRahmenFarbe2.TabIndex = CType(resources.GetObject("PictureBoxRahmenFarbe2.TabIndex"), Integer)
        Me.PictureBoxRahmenFarbe2.TabStop = False
        Me.PictureBoxRahmenFarbe2.Text = resources.GetString("PictureBoxRahmenFarbe2.Text")
        Me.PictureBoxRahmenFarbe2.Visible = CType(resources.GetObject("PictureBoxRahmenFarbe2.Visible"), Boolean)
        'PictureBoxRahmenFarbe1
        Me.PictureBoxRahmenFarbe1.AccessibleDescription = resources.GetString("PictureBoxRahmenFarbe1.AccessibleDescription")
        Me.PictureBoxRahmenFarbe1.AccessibleName = resources.GetString("PictureBoxRahmenFarbe1.AccessibleName")
        Me.PictureBoxRahmenFarbe1.Anchor = CType(resources.GetObject("PictureBoxRahmenFarbe1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxRahmenFarbe1.BackColor = System.Drawing.Color.Black
        Me.PictureBoxRahmenFarbe1.BackgroundImage = CType(resources.GetObject("PictureBoxRahmenFarbe1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxRahmenFarbe1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxRahmenFarbe1.Dock = CType(resources.GetObject("PictureBoxRahmenFarbe1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxRahmenFarbe1.Enabled = CType(resources.GetObject("PictureBoxRahmenFarbe1.Enabled"), Boolean)
        Me.PictureBoxRahmenFarbe1.Font = CType(resources.GetObject("PictureBoxRahmenFarbe1.Font"), System.Drawing.Font)
        Me.PictureBoxRahmenFarbe1.Image = CType(resources.GetObject("PictureBoxRahmenFarbe1.Image"), System.Drawing.Image)
        Me.PictureBoxRahmenFarbe1.ImeMode = CType(resources.GetObject("PictureBoxRahmenFarbe1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxRahmenFarbe1.Location = CType(resources.GetObject("PictureBoxRahmenFarbe1.Location"), System.Drawing.Point)
        Me.PictureBoxRahmenFarbe1.Name = "PictureBoxRahmenFarbe1"
        Me.PictureBoxRahmenFarbe1.RightToLeft = CType(resources.GetObject("PictureBoxRahmenFarbe1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxRahmenFarbe1.Size = CType(resources.GetObject("PictureBoxRahmenFarbe1.Size"), System.Drawing.Size)
        Me.PictureBoxRahmenFarbe1.SizeMode = CType(resources.GetObject("PictureBoxRahmenFarbe1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxRahmenFarbe1.TabIndex = CType(resources.GetObject("PictureBoxRahmenFarbe1.TabIndex"), Integer)
        Me.PictureBoxRahmenFarbe1.TabStop = False
        Me.PictureBoxRahmenFarbe1.Text = resources.GetString("PictureBoxRahmenFarbe1.Text")
        Me.PictureBoxRahmenFarbe1.Visible = CType(resources.GetObject("PictureBoxRahmenFarbe1.Visible"), Boolean)
        'GroupBoxBildmuster
        Me.GroupBoxBildmuster.AccessibleDescription = resources.GetString("GroupBoxBildmuster.AccessibleDescription")
        Me.GroupBoxBildmuster.AccessibleName = resources.GetString("GroupBoxBildmuster.AccessibleName")
        Me.GroupBoxBildmuster.Anchor = CType(resources.GetObject("GroupBoxBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxBildmuster.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxBildmuster.BackgroundImage = CType(resources.GetObject("GroupBoxBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxBildmuster.Controls.Add(Me.CheckBoxRahmenStretch)
        Me.GroupBoxBildmuster.Controls.Add(Me.CheckBoxRahmenTansparenz)
        Me.GroupBoxBildmuster.Controls.Add(Me.TextBoxRahmenBilddatei)
        Me.GroupBoxBildmuster.Controls.Add(Me.Label7)
        Me.GroupBoxBildmuster.Controls.Add(Me.TrackBarBildmusterHelligkeit)
        Me.GroupBoxBildmuster.Controls.Add(Me.LinkLabel1)
        Me.GroupBoxBildmuster.Controls.Add(Me.PanelBildmuster)
        Me.GroupBoxBildmuster.Dock = CType(resources.GetObject("GroupBoxBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxBildmuster.Enabled = CType(resources.GetObject("GroupBoxBildmuster.Enabled"), Boolean)
        Me.GroupBoxBildmuster.Font = CType(resources.GetObject("GroupBoxBildmuster.Font"), System.Drawing.Font)
        Me.GroupBoxBildmuster.ImeMode = CType(resources.GetObject("GroupBoxBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxBildmuster.Location = CType(resources.GetObject("GroupBoxBildmuster.Location"), System.Drawing.Point)
        Me.GroupBoxBildmuster.Name = "GroupBoxBildmuster"
        Me.GroupBoxBildmuster.RightToLeft = CType(resources.GetObject("GroupBoxBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxBildmuster.Size = CType(resources.GetObject("GroupBoxBildmuster.Size"), System.Drawing.Size)
        Me.GroupBoxBildmuster.TabIndex = CType(resources.GetObject("GroupBoxBildmuster.TabIndex"), Integer)
        Me.GroupBoxBildmuster.TabStop = False
        Me.GroupBoxBildmuster.Text = resources.GetString("GroupBoxBildmuster.Text")
        Me.GroupBoxBildmuster.Visible = CType(resources.GetObject("GroupBoxBildmuster.Visible"), Boolean)
        'CheckBoxRahmenStretch
        Me.CheckBoxRahmenStretch.AccessibleDescription = resources.GetString("CheckBoxRahmenStretch.AccessibleDescription")
        Me.CheckBoxRahmenStretch.AccessibleName = resources.GetString("CheckBoxRahmenStretch.AccessibleName")
        Me.CheckBoxRahmenStretch.Anchor = CType(resources.GetObject("CheckBoxRahmenStretch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRahmenStretch.Appearance = CType(resources.GetObject("CheckBoxRahmenStretch.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxRahmenStretch.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxRahmenStretch.BackgroundImage = CType(resources.GetObject("CheckBoxRahmenStretch.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxRahmenStretch.CheckAlign = CType(resources.GetObject("CheckBoxRahmenStretch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenStretch.Dock = CType(resources.GetObject("CheckBoxRahmenStretch.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxRahmenStretch.Enabled = CType(resources.GetObject("CheckBoxRahmenStretch.Enabled"), Boolean)
        Me.CheckBoxRahmenStretch.FlatStyle = CType(resources.GetObject("CheckBoxRahmenStretch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxRahmenStretch.Font = CType(resources.GetObject("CheckBoxRahmenStretch.Font"), System.Drawing.Font)
        Me.CheckBoxRahmenStretch.Image = CType(resources.GetObject("CheckBoxRahmenStretch.Image"), System.Drawing.Image)
        Me.CheckBoxRahmenStretch.ImageAlign = CType(resources.GetObject("CheckBoxRahmenStretch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenStretch.ImageIndex = CType(resources.GetObject("CheckBoxRahmenStretch.ImageIndex"), Integer)
        Me.CheckBoxRahmenStretch.ImeMode = CType(resources.GetObject("CheckBoxRahmenStretch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxRahmenStretch.Location = CType(resources.GetObject("CheckBoxRahmenStretch.Location"), System.Drawing.Point)
        Me.CheckBoxRahmenStretch.Name = "CheckBoxRahmenStretch"
        Me.CheckBoxRahmenStretch.RightToLeft = CType(resources.GetObject("CheckBoxRahmenStretch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxRahmenStretch.Size = CType(resources.GetObject("CheckBoxRahmenStretch.Size"), System.Drawing.Size)
        Me.CheckBoxRahmenStretch.TabIndex = CType(resources.GetObject("CheckBoxRahmenStretch.TabIndex"), Integer)
        Me.CheckBoxRahmenStretch.Text = resources.GetString("CheckBoxRahmenStretch.Text")
        Me.CheckBoxRahmenStretch.TextAlign = CType(resources.GetObject("CheckBoxRahmenStretch.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenStretch.Visible = CType(resources.GetObject("CheckBoxRahmenStretch.Visible"), Boolean)
        'CheckBoxRahmenTansparenz
        Me.CheckBoxRahmenTansparenz.AccessibleDescription = resources.GetString("CheckBoxRahmenTansparenz.AccessibleDescription")
        Me.CheckBoxRahmenTansparenz.AccessibleName = resources.GetString("CheckBoxRahmenTansparenz.AccessibleName")
        Me.CheckBoxRahmenTansparenz.Anchor = CType(resources.GetObject("CheckBoxRahmenTansparenz.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRahmenTansparenz.Appearance = CType(resources.GetObject("CheckBoxRahmenTansparenz.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxRahmenTansparenz.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxRahmenTansparenz.BackgroundImage = CType(resources.GetObject("CheckBoxRahmenTansparenz.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxRahmenTansparenz.CheckAlign = CType(resources.GetObject("CheckBoxRahmenTansparenz.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenTansparenz.Dock = CType(resources.GetObject("CheckBoxRahmenTansparenz.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxRahmenTansparenz.Enabled = CType(resources.GetObject("CheckBoxRahmenTansparenz.Enabled"), Boolean)
        Me.CheckBoxRahmenTansparenz.FlatStyle = CType(resources.GetObject("CheckBoxRahmenTansparenz.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxRahmenTansparenz.Font = CType(resources.GetObject("CheckBoxRahmenTansparenz.Font"), System.Drawing.Font)
        Me.CheckBoxRahmenTansparenz.Image = CType(resources.GetObject("CheckBoxRahmenTansparenz.Image"), System.Drawing.Image)
        Me.CheckBoxRahmenTansparenz.ImageAlign = CType(resources.GetObject("CheckBoxRahmenTansparenz.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenTansparenz.ImageIndex = CType(resources.GetObject("CheckBoxRahmenTansparenz.ImageIndex"), Integer)
        Me.CheckBoxRahmenTansparenz.ImeMode = CType(resources.GetObject("CheckBoxRahmenTansparenz.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxRahmenTansparenz.Location = CType(resources.GetObject("CheckBoxRahmenTansparenz.Location"), System.Drawing.Point)
        Me.CheckBoxRahmenTansparenz.Name = "CheckBoxRahmenTansparenz"
        Me.CheckBoxRahmenTansparenz.RightToLeft = CType(resources.GetObject("CheckBoxRahmenTansparenz.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxRahmenTansparenz.Size = CType(resources.GetObject("CheckBoxRahmenTansparenz.Size"), System.Drawing.Size)
        Me.CheckBoxRahmenTansparenz.TabIndex = CType(resources.GetObject("CheckBoxRahmenTansparenz.TabIndex"), Integer)
        Me.CheckBoxRahmenTansparenz.Text = resources.GetString("CheckBoxRahmenTansparenz.Text")
        Me.CheckBoxRahmenTansparenz.TextAlign = CType(resources.GetObject("CheckBoxRahmenTansparenz.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenTansparenz.Visible = CType(resources.GetObject("CheckBoxRahmenTansparenz.Visible"), Boolean)
        'TextBoxRahmenBilddatei
        Me.TextBoxRahmenBilddatei.AccessibleDescription = resources.GetString("TextBoxRahmenBilddatei.AccessibleDescription")
        Me.TextBoxRahmenBilddatei.AccessibleName = resources.GetString("TextBoxRahmenBilddatei.AccessibleName")
        Me.TextBoxRahmenBilddatei.Anchor = CType(resources.GetObject("TextBoxRahmenBilddatei.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRahmenBilddatei.AutoSize = CType(resources.GetObject("TextBoxRahmenBilddatei.AutoSize"), Boolean)
        Me.TextBoxRahmenBilddatei.BackgroundImage = CType(resources.GetObject("TextBoxRahmenBilddatei.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxRahmenBilddatei.Dock = CType(resources.GetObject("TextBoxRahmenBilddatei.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxRahmenBilddatei.Enabled = CType(resources.GetObject("TextBoxRahmenBilddatei.Enabled"), Boolean)
        Me.TextBoxRahmenBilddatei.Font = CType(resources.GetObject("TextBoxRahmenBilddatei.Font"), System.Drawing.Font)
        Me.TextBoxRahmenBilddatei.ImeMode = CType(resources.GetObject("TextBoxRahmenBilddatei.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxRahmenBilddatei.Location = CType(resources.GetObject("TextBoxRahmenBilddatei.Location"), System.Drawing.Point)
        Me.TextBoxRahmenBilddatei.MaxLength = CType(resources.GetObject("TextBoxRahmenBilddatei.MaxLength"), Integer)
        Me.TextBoxRahmenBilddatei.Multiline = CType(resources.GetObject("TextBoxRahmenBilddatei.Multiline"), Boolean)
        Me.TextBoxRahmenBilddatei.Name = "TextBoxRahmenBilddatei"
        Me.TextBoxRahmenBilddatei.PasswordChar = CType(resources.GetObject("TextBoxRahmenBilddatei.PasswordChar"), Char)
        Me.TextBoxRahmenBilddatei.ReadOnly = True
        Me.TextBoxRahmenBilddatei.RightToLeft = CType(resources.GetObject("TextBoxRahmenBilddatei.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxRahmenBilddatei.ScrollBars = CType(resources.GetObject("TextBoxRahmenBilddatei.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxRahmenBilddatei.Size = CType(resources.GetObject("TextBoxRahmenBilddatei.Size"), System.Drawing.Size)
        Me.TextBoxRahmenBilddatei.TabIndex = CType(resources.GetObject("TextBoxRahmenBilddatei.TabIndex"), Integer)
        Me.TextBoxRahmenBilddatei.Text = resources.GetString("TextBoxRahmenBilddatei.Text")
        Me.TextBoxRahmenBilddatei.TextAlign = CType(resources.GetObject("TextBoxRahmenBilddatei.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxRahmenBilddatei.Visible = CType(resources.GetObject("TextBoxRahmenBilddatei.Visible"), Boolean)
        Me.TextBoxRahmenBilddatei.WordWrap = CType(resources.GetObject("TextBoxRahmenBilddatei.WordWrap"), Boolean)
        'Label7
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        'TrackBarBildmusterHelligkeit
        Me.TrackBarBildmusterHelligkeit.AccessibleDescription = resources.GetString("TrackBarBildmusterHelligkeit.AccessibleDescription")
        Me.TrackBarBildmusterHelligkeit.AccessibleName = resources.GetString("TrackBarBildmusterHelligkeit.AccessibleName")
        Me.TrackBarBildmusterHelligkeit.Anchor = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarBildmusterHelligkeit.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarBildmusterHelligkeit.BackgroundImage = CType(resources.GetObject("TrackBarBildmusterHelligkeit.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarBildmusterHelligkeit.Dock = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarBildmusterHelligkeit.Enabled = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Enabled"), Boolean)
        Me.TrackBarBildmusterHelligkeit.Font = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Font"), System.Drawing.Font)
        Me.TrackBarBildmusterHelligkeit.ImeMode = CType(resources.GetObject("TrackBarBildmusterHelligkeit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarBildmusterHelligkeit.Location = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Location"), System.Drawing.Point)
        Me.TrackBarBildmusterHelligkeit.Maximum = 20
        Me.TrackBarBildmusterHelligkeit.Minimum = 1
        Me.TrackBarBildmusterHelligkeit.Name = "TrackBarBildmusterHelligkeit"
        Me.TrackBarBildmusterHelligkeit.Orientation = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarBildmusterHelligkeit.RightToLeft = CType(resources.GetObject("TrackBarBildmusterHelligkeit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarBildmusterHelligkeit.Size = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Size"), System.Drawing.Size)
        Me.TrackBarBildmusterHelligkeit.TabIndex = CType(resources.GetObject("TrackBarBildmusterHelligkeit.TabIndex"), Integer)
        Me.TrackBarBildmusterHelligkeit.Text = resources.GetString("TrackBarBildmusterHelligkeit.Text")
        Me.TrackBarBildmusterHelligkeit.TickFrequency = 10
        Me.TrackBarBildmusterHelligkeit.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarBildmusterHelligkeit.Value = 1
        Me.TrackBarBildmusterHelligkeit.Visible = CType(resources.GetObject("TrackBarBildmusterHelligkeit.Visible"), Boolean)
        'LinkLabel1
        Me.LinkLabel1.AccessibleDescription = resources.GetString("LinkLabel1.AccessibleDescription")
        Me.LinkLabel1.AccessibleName = resources.GetString("LinkLabel1.AccessibleName")
        Me.LinkLabel1.Anchor = CType(resources.GetObject("LinkLabel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = CType(resources.GetObject("LinkLabel1.AutoSize"), Boolean)
        Me.LinkLabel1.Dock = CType(resources.GetObject("LinkLabel1.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel1.Enabled = CType(resources.GetObject("LinkLabel1.Enabled"), Boolean)
        Me.LinkLabel1.Font = CType(resources.GetObject("LinkLabel1.Font"), System.Drawing.Font)
        Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
        Me.LinkLabel1.ImageAlign = CType(resources.GetObject("LinkLabel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.ImageIndex = CType(resources.GetObject("LinkLabel1.ImageIndex"), Integer)
        Me.LinkLabel1.ImeMode = CType(resources.GetObject("LinkLabel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel1.LinkArea = CType(resources.GetObject("LinkLabel1.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Location = CType(resources.GetObject("LinkLabel1.Location"), System.Drawing.Point)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.RightToLeft = CType(resources.GetObject("LinkLabel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel1.Size = CType(resources.GetObject("LinkLabel1.Size"), System.Drawing.Size)
        Me.LinkLabel1.TabIndex = CType(resources.GetObject("LinkLabel1.TabIndex"), Integer)
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = resources.GetString("LinkLabel1.Text")
        Me.LinkLabel1.TextAlign = CType(resources.GetObject("LinkLabel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.Visible = CType(resources.GetObject("LinkLabel1.Visible"), Boolean)
        'PanelBildmuster
        Me.PanelBildmuster.AccessibleDescription = resources.GetString("PanelBildmuster.AccessibleDescription")
        Me.PanelBildmuster.AccessibleName = resources.GetString("PanelBildmuster.AccessibleName")
        Me.PanelBildmuster.Anchor = CType(resources.GetObject("PanelBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelBildmuster.AutoScroll = CType(resources.GetObject("PanelBildmuster.AutoScroll"), Boolean)
        Me.PanelBildmuster.AutoScrollMargin = CType(resources.GetObject("PanelBildmuster.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelBildmuster.AutoScrollMinSize = CType(resources.GetObject("PanelBildmuster.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelBildmuster.BackgroundImage = CType(resources.GetObject("PanelBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.PanelBildmuster.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBildmuster.Controls.Add(Me.PictureBoxBildmuster)
        Me.PanelBildmuster.Dock = CType(resources.GetObject("PanelBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelBildmuster.Enabled = CType(resources.GetObject("PanelBildmuster.Enabled"), Boolean)
        Me.PanelBildmuster.Font = CType(resources.GetObject("PanelBildmuster.Font"), System.Drawing.Font)
        Me.PanelBildmuster.ImeMode = CType(resources.GetObject("PanelBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelBildmuster.Location = CType(resources.GetObject("PanelBildmuster.Location"), System.Drawing.Point)
        Me.PanelBildmuster.Name = "PanelBildmuster"
        Me.PanelBildmuster.RightToLeft = CType(resources.GetObject("PanelBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelBildmuster.Size = CType(resources.GetObject("PanelBildmuster.Size"), System.Drawing.Size)
        Me.PanelBildmuster.TabIndex = CType(resources.GetObject("PanelBildmuster.TabIndex"), Integer)
        Me.PanelBildmuster.Text = resources.GetString("PanelBildmuster.Text")
        Me.PanelBildmuster.Visible = CType(resources.GetObject("PanelBildmuster.Visible"), Boolean)
        'PictureBoxBildmuster
        Me.PictureBoxBildmuster.AccessibleDescription = resources.GetString("PictureBoxBildmuster.AccessibleDescription")
        Me.PictureBoxBildmuster.AccessibleName = resources.GetString("PictureBoxBildmuster.AccessibleName")
        Me.PictureBoxBildmuster.Anchor = CType(resources.GetObject("PictureBoxBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxBildmuster.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxBildmuster.BackgroundImage = CType(resources.GetObject("PictureBoxBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxBildmuster.Dock = CType(resources.GetObject("PictureBoxBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxBildmuster.Enabled = CType(resources.GetObject("PictureBoxBildmuster.Enabled"), Boolean)
        Me.PictureBoxBildmuster.Font = CType(resources.GetObject("PictureBoxBildmuster.Font"), System.Drawing.Font)
        Me.PictureBoxBildmuster.Image = CType(resources.GetObject("PictureBoxBildmuster.Image"), System.Drawing.Image)
        Me.PictureBoxBildmuster.ImeMode = CType(resources.GetObject("PictureBoxBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxBildmuster.Location = CType(resources.GetObject("PictureBoxBildmuster.Location"), System.Drawing.Point)
        Me.PictureBoxBildmuster.Name = "PictureBoxBildmuster"
        Me.PictureBoxBildmuster.RightToLeft = CType(resources.GetObject("PictureBoxBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxBildmuster.Size = CType(resources.GetObject("PictureBoxBildmuster.Size"), System.Drawing.Size)
        Me.PictureBoxBildmuster.SizeMode = CType(resources.GetObject("PictureBoxBildmuster.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxBildmuster.TabIndex = CType(resources.GetObject("PictureBoxBildmuster.TabIndex"), Integer)
        Me.PictureBoxBildmuster.TabStop = False
        Me.PictureBoxBildmuster.Text = resources.GetString("PictureBoxBildmuster.Text")
        Me.PictureBoxBildmuster.Visible = CType(resources.GetObject("PictureBoxBildmuster.Visible"), Boolean)
        'FrmEinstRahmen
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
        Me.Controls.Add(Me.CheckBoxLinie)
        Me.Controls.Add(Me.PictureBoxLinienart)
        Me.Controls.Add(Me.GroupBoxFärbungsart)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NumericUpDownFormRahmenStärke)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBoxBildmuster)
        Me.Controls.Add(Me.GroupBoxFarbwahl)
        Me.Controls.Add(Me.GroupBoxFüllmuster)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstRahmen"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBoxFärbungsart.ResumeLayout(False)
        CType(Me.NumericUpDownFormRahmenStärke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFüllmuster.ResumeLayout(False)
        Me.PanelFüllmuster.ResumeLayout(False)
        Me.GroupBoxFarbwahl.ResumeLayout(False)
        Me.GroupBoxBildmuster.ResumeLayout(False)
        CType(Me.TrackBarBildmusterHelligkeit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBildmuster.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
