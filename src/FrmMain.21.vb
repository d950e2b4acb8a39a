Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
		'
		'NumericUpDownKarteBreite
		'
		Me.NumericUpDownKarteBreite.Anchor = CType(resources.GetObject("NumericUpDownKarteBreite.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownKarteBreite.DecimalPlaces = 2
		Me.NumericUpDownKarteBreite.Dock = CType(resources.GetObject("NumericUpDownKarteBreite.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownKarteBreite.Enabled = CType(resources.GetObject("NumericUpDownKarteBreite.Enabled"), Boolean)
		Me.NumericUpDownKarteBreite.Font = CType(resources.GetObject("NumericUpDownKarteBreite.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownKarteBreite, resources.GetString("NumericUpDownKarteBreite.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownKarteBreite, CType(resources.GetObject("NumericUpDownKarteBreite.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownKarteBreite, resources.GetString("NumericUpDownKarteBreite.HelpString"))
		Me.NumericUpDownKarteBreite.ImeMode = CType(resources.GetObject("NumericUpDownKarteBreite.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownKarteBreite.Location = CType(resources.GetObject("NumericUpDownKarteBreite.Location"), System.Drawing.Point)
		Me.NumericUpDownKarteBreite.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.NumericUpDownKarteBreite.Name = "NumericUpDownKarteBreite"
		Me.NumericUpDownKarteBreite.RightToLeft = CType(resources.GetObject("NumericUpDownKarteBreite.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownKarteBreite, CType(resources.GetObject("NumericUpDownKarteBreite.ShowHelp"), Boolean))
		Me.NumericUpDownKarteBreite.Size = CType(resources.GetObject("NumericUpDownKarteBreite.Size"), System.Drawing.Size)
		Me.NumericUpDownKarteBreite.TabIndex = CType(resources.GetObject("NumericUpDownKarteBreite.TabIndex"), Integer)
		Me.NumericUpDownKarteBreite.TextAlign = CType(resources.GetObject("NumericUpDownKarteBreite.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownKarteBreite.ThousandsSeparator = CType(resources.GetObject("NumericUpDownKarteBreite.ThousandsSeparator"), Boolean)
		Me.NumericUpDownKarteBreite.UpDownAlign = CType(resources.GetObject("NumericUpDownKarteBreite.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownKarteBreite.Value = New Decimal(New Integer() {10, 0, 0, 0})
		Me.NumericUpDownKarteBreite.Visible = CType(resources.GetObject("NumericUpDownKarteBreite.Visible"), Boolean)
		'
		'Label22
		'
		Me.Label22.AccessibleDescription = resources.GetString("Label22.AccessibleDescription")
		Me.Label22.AccessibleName = resources.GetString("Label22.AccessibleName")
		Me.Label22.Anchor = CType(resources.GetObject("Label22.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label22.AutoSize = CType(resources.GetObject("Label22.AutoSize"), Boolean)
		Me.Label22.Dock = CType(resources.GetObject("Label22.Dock"), System.Windows.Forms.DockStyle)
		Me.Label22.Enabled = CType(resources.GetObject("Label22.Enabled"), Boolean)
		Me.Label22.Font = CType(resources.GetObject("Label22.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.Label22, resources.GetString("Label22.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.Label22, CType(resources.GetObject("Label22.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.Label22, resources.GetString("Label22.HelpString"))
		Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
		Me.Label22.ImageAlign = CType(resources.GetObject("Label22.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label22.ImageIndex = CType(resources.GetObject("Label22.ImageIndex"), Integer)
		Me.Label22.ImeMode = CType(resources.GetObject("Label22.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label22.Location = CType(resources.GetObject("Label22.Location"), System.Drawing.Point)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = CType(resources.GetObject("Label22.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
		Me.Label22.Size = CType(resources.GetObject("Label22.Size"), System.Drawing.Size)
		Me.Label22.TabIndex = CType(resources.GetObject("Label22.TabIndex"), Integer)
		Me.Label22.Text = resources.GetString("Label22.Text")
		Me.Label22.TextAlign = CType(resources.GetObject("Label22.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label22.Visible = CType(resources.GetObject("Label22.Visible"), Boolean)
		'
		'GroupBoxGridSize
		'
		Me.GroupBoxGridSize.AccessibleDescription = resources.GetString("GroupBoxGridSize.AccessibleDescription")
		Me.GroupBoxGridSize.AccessibleName = resources.GetString("GroupBoxGridSize.AccessibleName")
		Me.GroupBoxGridSize.Anchor = CType(resources.GetObject("GroupBoxGridSize.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBoxGridSize.BackColor = System.Drawing.Color.Transparent
		Me.GroupBoxGridSize.BackgroundImage = CType(resources.GetObject("GroupBoxGridSize.BackgroundImage"), System.Drawing.Image)
		Me.GroupBoxGridSize.Controls.Add(Me.NumericUpDownGridHeight)
		Me.GroupBoxGridSize.Controls.Add(Me.Label19)
		Me.GroupBoxGridSize.Controls.Add(Me.NumericUpDownGridWidht)
		Me.GroupBoxGridSize.Controls.Add(Me.Label20)
		Me.GroupBoxGridSize.Dock = CType(resources.GetObject("GroupBoxGridSize.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBoxGridSize.Enabled = CType(resources.GetObject("GroupBoxGridSize.Enabled"), Boolean)
		Me.GroupBoxGridSize.Font = CType(resources.GetObject("GroupBoxGridSize.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxGridSize, resources.GetString("GroupBoxGridSize.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxGridSize, CType(resources.GetObject("GroupBoxGridSize.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.GroupBoxGridSize, resources.GetString("GroupBoxGridSize.HelpString"))
		Me.GroupBoxGridSize.ImeMode = CType(resources.GetObject("GroupBoxGridSize.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBoxGridSize.Location = CType(resources.GetObject("GroupBoxGridSize.Location"), System.Drawing.Point)
		Me.GroupBoxGridSize.Name = "GroupBoxGridSize"
		Me.GroupBoxGridSize.RightToLeft = CType(resources.GetObject("GroupBoxGridSize.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.GroupBoxGridSize, CType(resources.GetObject("GroupBoxGridSize.ShowHelp"), Boolean))
		Me.GroupBoxGridSize.Size = CType(resources.GetObject("GroupBoxGridSize.Size"), System.Drawing.Size)
		Me.GroupBoxGridSize.TabIndex = CType(resources.GetObject("GroupBoxGridSize.TabIndex"), Integer)
		Me.GroupBoxGridSize.TabStop = False
		Me.GroupBoxGridSize.Text = resources.GetString("GroupBoxGridSize.Text")
		Me.GroupBoxGridSize.Visible = CType(resources.GetObject("GroupBoxGridSize.Visible"), Boolean)
		'
		'NumericUpDownGridHeight
		'
		Me.NumericUpDownGridHeight.AccessibleDescription = resources.GetString("NumericUpDownGridHeight.AccessibleDescription")
		Me.NumericUpDownGridHeight.AccessibleName = resources.GetString("NumericUpDownGridHeight.AccessibleName")
		Me.NumericUpDownGridHeight.Anchor = CType(resources.GetObject("NumericUpDownGridHeight.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownGridHeight.DecimalPlaces = 2
		Me.NumericUpDownGridHeight.Dock = CType(resources.GetObject("NumericUpDownGridHeight.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownGridHeight.Enabled = CType(resources.GetObject("NumericUpDownGridHeight.Enabled"), Boolean)
		Me.NumericUpDownGridHeight.Font = CType(resources.GetObject("NumericUpDownGridHeight.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownGridHeight, resources.GetString("NumericUpDownGridHeight.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownGridHeight, CType(resources.GetObject("NumericUpDownGridHeight.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownGridHeight, resources.GetString("NumericUpDownGridHeight.HelpString"))
		Me.NumericUpDownGridHeight.ImeMode = CType(resources.GetObject("NumericUpDownGridHeight.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownGridHeight.Location = CType(resources.GetObject("NumericUpDownGridHeight.Location"), System.Drawing.Point)
		Me.NumericUpDownGridHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownGridHeight.Name = "NumericUpDownGridHeight"
		Me.NumericUpDownGridHeight.RightToLeft = CType(resources.GetObject("NumericUpDownGridHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownGridHeight, CType(resources.GetObject("NumericUpDownGridHeight.ShowHelp"), Boolean))
		Me.NumericUpDownGridHeight.Size = CType(resources.GetObject("NumericUpDownGridHeight.Size"), System.Drawing.Size)
		Me.NumericUpDownGridHeight.TabIndex = CType(resources.GetObject("NumericUpDownGridHeight.TabIndex"), Integer)
		Me.NumericUpDownGridHeight.TextAlign = CType(resources.GetObject("NumericUpDownGridHeight.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownGridHeight.ThousandsSeparator = CType(resources.GetObject("NumericUpDownGridHeight.ThousandsSeparator"), Boolean)
		Me.NumericUpDownGridHeight.UpDownAlign = CType(resources.GetObject("NumericUpDownGridHeight.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownGridHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownGridHeight.Visible = CType(resources.GetObject("NumericUpDownGridHeight.Visible"), Boolean)
		'
		'Label19
		'
		Me.Label19.AccessibleDescription = resources.GetString("Label19.AccessibleDescription")
		Me.Label19.AccessibleName = resources.GetString("Label19.AccessibleName")
		Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
		Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
		Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
		Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.Label19, resources.GetString("Label19.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.Label19, CType(resources.GetObject("Label19.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.Label19, resources.GetString("Label19.HelpString"))
		Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
		Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
		Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
		Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
		Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
		Me.Label19.Text = resources.GetString("Label19.Text")
		Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
		'
		'NumericUpDownGridWidht
		'
		Me.NumericUpDownGridWidht.AccessibleDescription = resources.GetString("NumericUpDownGridWidht.AccessibleDescription")
		Me.NumericUpDownGridWidht.AccessibleName = resources.GetString("NumericUpDownGridWidht.AccessibleName")
		Me.NumericUpDownGridWidht.Anchor = CType(resources.GetObject("NumericUpDownGridWidht.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownGridWidht.DecimalPlaces = 2
		Me.NumericUpDownGridWidht.Dock = CType(resources.GetObject("NumericUpDownGridWidht.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownGridWidht.Enabled = CType(resources.GetObject("NumericUpDownGridWidht.Enabled"), Boolean)
		Me.NumericUpDownGridWidht.Font = CType(resources.GetObject("NumericUpDownGridWidht.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownGridWidht, resources.GetString("NumericUpDownGridWidht.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownGridWidht, CType(resources.GetObject("NumericUpDownGridWidht.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownGridWidht, resources.GetString("NumericUpDownGridWidht.HelpString"))
		Me.NumericUpDownGridWidht.ImeMode = CType(resources.GetObject("NumericUpDownGridWidht.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownGridWidht.Location = CType(resources.GetObject("NumericUpDownGridWidht.Location"), System.Drawing.Point)
		Me.NumericUpDownGridWidht.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownGridWidht.Name = "NumericUpDownGridWidht"
		Me.NumericUpDownGridWidht.RightToLeft = CType(resources.GetObject("NumericUpDownGridWidht.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownGridWidht, CType(resources.GetObject("NumericUpDownGridWidht.ShowHelp"), Boolean))
		Me.NumericUpDownGridWidht.Size = CType(resources.GetObject("NumericUpDownGridWidht.Size"), System.Drawing.Size)
		Me.NumericUpDownGridWidht.TabIndex = CType(resources.GetObject("NumericUpDownGridWidht.TabIndex"), Integer)
		Me.NumericUpDownGridWidht.TextAlign = CType(resources.GetObject("NumericUpDownGridWidht.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownGridWidht.ThousandsSeparator = CType(resources.GetObject("NumericUpDownGridWidht.ThousandsSeparator"), Boolean)
		Me.NumericUpDownGridWidht.UpDownAlign = CType(resources.GetObject("NumericUpDownGridWidht.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownGridWidht.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownGridWidht.Visible = CType(resources.GetObject("NumericUpDownGridWidht.Visible"), Boolean)
		'
		'Label20
		'
		Me.Label20.AccessibleDescription = resources.GetString("Label20.AccessibleDescription")
		Me.Label20.AccessibleName = resources.GetString("Label20.AccessibleName")
		Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
		Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
		Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
		Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.Label20, resources.GetString("Label20.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.Label20, CType(resources.GetObject("Label20.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.Label20, resources.GetString("Label20.HelpString"))
		Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
		Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
		Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
		Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
		Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
		Me.Label20.Text = resources.GetString("Label20.Text")
		Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
		'
		'GroupBoxSeitenränder
		'
		Me.GroupBoxSeitenränder.AccessibleDescription = resources.GetString("GroupBoxSeitenränder.AccessibleDescription")
		Me.GroupBoxSeitenränder.AccessibleName = resources.GetString("GroupBoxSeitenränder.AccessibleName")
		Me.GroupBoxSeitenränder.Anchor = CType(resources.GetObject("GroupBoxSeitenränder.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBoxSeitenränder.BackColor = System.Drawing.Color.Transparent
		Me.GroupBoxSeitenränder.BackgroundImage = CType(resources.GetObject("GroupBoxSeitenränder.BackgroundImage"), System.Drawing.Image)
		Me.GroupBoxSeitenränder.Controls.Add(Me.NumericUpDownRandUnten)
		Me.GroupBoxSeitenränder.Controls.Add(Me.Label17)
		Me.GroupBoxSeitenränder.Controls.Add(Me.NumericUpDownRandRechts)
		Me.GroupBoxSeitenränder.Controls.Add(Me.Label16)
		Me.GroupBoxSeitenränder.Controls.Add(Me.NumericUpDownRandOben)
		Me.GroupBoxSeitenränder.Controls.Add(Me.Label14)
		Me.GroupBoxSeitenränder.Controls.Add(Me.NumericUpDownRandLinks)
		Me.GroupBoxSeitenränder.Controls.Add(Me.Label13)
		Me.GroupBoxSeitenränder.Dock = CType(resources.GetObject("GroupBoxSeitenränder.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBoxSeitenränder.Enabled = CType(resources.GetObject("GroupBoxSeitenränder.Enabled"), Boolean)
		Me.GroupBoxSeitenränder.Font = CType(resources.GetObject("GroupBoxSeitenränder.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxSeitenränder, resources.GetString("GroupBoxSeitenränder.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxSeitenränder, CType(resources.GetObject("GroupBoxSeitenränder.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.GroupBoxSeitenränder, resources.GetString("GroupBoxSeitenränder.HelpString"))
		Me.GroupBoxSeitenränder.ImeMode = CType(resources.GetObject("GroupBoxSeitenränder.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBoxSeitenränder.Location = CType(resources.GetObject("GroupBoxSeitenränder.Location"), System.Drawing.Point)
		Me.GroupBoxSeitenränder.Name = "GroupBoxSeitenränder"
		Me.GroupBoxSeitenränder.RightToLeft = CType(resources.GetObject("GroupBoxSeitenränder.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.GroupBoxSeitenränder, CType(resources.GetObject("GroupBoxSeitenränder.ShowHelp"), Boolean))
		Me.GroupBoxSeitenränder.Size = CType(resources.GetObject("GroupBoxSeitenränder.Size"), System.Drawing.Size)
		Me.GroupBoxSeitenränder.TabIndex = CType(resources.GetObject("GroupBoxSeitenränder.TabIndex"), Integer)
		Me.GroupBoxSeitenränder.TabStop = False
		Me.GroupBoxSeitenränder.Text = resources.GetString("GroupBoxSeitenränder.Text")
		Me.GroupBoxSeitenränder.Visible = CType(resources.GetObject("GroupBoxSeitenränder.Visible"), Boolean)
		'
		'NumericUpDownRandUnten
		'
		Me.NumericUpDownRandUnten.AccessibleDescription = resources.GetString("NumericUpDownRandUnten.AccessibleDescription")
		Me.NumericUpDownRandUnten.AccessibleName = resources.GetString("NumericUpDownRandUnten.AccessibleName")
		Me.NumericUpDownRandUnten.Anchor = CType(resources.GetObject("NumericUpDownRandUnten.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownRandUnten.DecimalPlaces = 2
		Me.NumericUpDownRandUnten.Dock = CType(resources.GetObject("NumericUpDownRandUnten.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownRandUnten.Enabled = CType(resources.GetObject("NumericUpDownRandUnten.Enabled"), Boolean)
		Me.NumericUpDownRandUnten.Font = CType(resources.GetObject("NumericUpDownRandUnten.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownRandUnten, resources.GetString("NumericUpDownRandUnten.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownRandUnten, CType(resources.GetObject("NumericUpDownRandUnten.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownRandUnten, resources.GetString("NumericUpDownRandUnten.HelpString"))
		Me.NumericUpDownRandUnten.ImeMode = CType(resources.GetObject("NumericUpDownRandUnten.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownRandUnten.Location = CType(resources.GetObject("NumericUpDownRandUnten.Location"), System.Drawing.Point)
		Me.NumericUpDownRandUnten.Name = "NumericUpDownRandUnten"
		Me.NumericUpDownRandUnten.RightToLeft = CType(resources.GetObject("NumericUpDownRandUnten.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownRandUnten, CType(resources.GetObject("NumericUpDownRandUnten.ShowHelp"), Boolean))
		Me.NumericUpDownRandUnten.Size = CType(resources.GetObject("NumericUpDownRandUnten.Size"), System.Drawing.Size)
		Me.NumericUpDownRandUnten.TabIndex = CType(resources.GetObject("NumericUpDownRandUnten.TabIndex"), Integer)
		Me.NumericUpDownRandUnten.TextAlign = CType(resources.GetObject("NumericUpDownRandUnten.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownRandUnten.ThousandsSeparator = CType(resources.GetObject("NumericUpDownRandUnten.ThousandsSeparator"), Boolean)
		Me.NumericUpDownRandUnten.UpDownAlign = CType(resources.GetObject("NumericUpDownRandUnten.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownRandUnten.Visible = CType(resources.GetObject("NumericUpDownRandUnten.Visible"), Boolean)
		'
		'Label17
		'
		Me.Label17.AccessibleDescription = resources.GetString("Label17.AccessibleDescription")
		Me.Label17.AccessibleName = resources.GetString("Label17.AccessibleName")
		Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
		Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
		Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
		Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.Label17, resources.GetString("Label17.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.Label17, CType(resources.GetObject("Label17.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.Label17, resources.GetString("Label17.HelpString"))
		Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
		Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
		Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
		Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
		Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
		Me.Label17.Text = resources.GetString("Label17.Text")
		Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
		'
		'NumericUpDownRandRechts
		'
		Me.NumericUpDownRandRechts.AccessibleDescription = resources.GetString("NumericUpDownRandRechts.AccessibleDescription")
		Me.NumericUpDownRandRechts.AccessibleName = resources.GetString("NumericUpDownRandRechts.AccessibleName")
		Me.NumericUpDownRandRechts.Anchor = CType(resources.GetObject("NumericUpDownRandRechts.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownRandRechts.DecimalPlaces = 2
		Me.NumericUpDownRandRechts.Dock = CType(resources.GetObject("NumericUpDownRandRechts.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownRandRechts.Enabled = CType(resources.GetObject("NumericUpDownRandRechts.Enabled"), Boolean)
		Me.NumericUpDownRandRechts.Font = CType(resources.GetObject("NumericUpDownRandRechts.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownRandRechts, resources.GetString("NumericUpDownRandRechts.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownRandRechts, CType(resources.GetObject("NumericUpDownRandRechts.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownRandRechts, resources.GetString("NumericUpDownRandRechts.HelpString"))
		Me.NumericUpDownRandRechts.ImeMode = CType(resources.GetObject("NumericUpDownRandRechts.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownRandRechts.Location = CType(resources.GetObject("NumericUpDownRandRechts.Location"), System.Drawing.Point)
		Me.NumericUpDownRandRechts.Name = "NumericUpDownRandRechts"
		Me.NumericUpDownRandRechts.RightToLeft = CType(resources.GetObject("NumericUpDownRandRechts.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownRandRechts, CType(resources.GetObject("NumericUpDownRandRechts.ShowHelp"), Boolean))
		Me.NumericUpDownRandRechts.Size = CType(resources.GetObject("NumericUpDownRandRechts.Size"), System.Drawing.Size)
		Me.NumericUpDownRandRechts.TabIndex = CType(resources.GetObject("NumericUpDownRandRechts.TabIndex"), Integer)
		Me.NumericUpDownRandRechts.TextAlign = CType(resources.GetObject("NumericUpDownRandRechts.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownRandRechts.ThousandsSeparator = CType(resources.GetObject("NumericUpDownRandRechts.ThousandsSeparator"), Boolean)
		Me.NumericUpDownRandRechts.UpDownAlign = CType(resources.GetObject("NumericUpDownRandRechts.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownRandRechts.Visible = CType(resources.GetObject("NumericUpDownRandRechts.Visible"), Boolean)
		'
		'Label16
		'
		Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
		Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
		Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
		Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
		Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
		Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.Label16, resources.GetString("Label16.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.Label16, CType(resources.GetObject("Label16.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.Label16, resources.GetString("Label16.HelpString"))
		Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
		Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
		Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
		Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
		Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
		Me.Label16.Text = resources.GetString("Label16.Text")
		Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
		'
		'NumericUpDownRandOben
		'
		Me.NumericUpDownRandOben.AccessibleDescription = resources.GetString("NumericUpDownRandOben.AccessibleDescription")
		Me.NumericUpDownRandOben.AccessibleName = resources.GetString("NumericUpDownRandOben.AccessibleName")
		Me.NumericUpDownRandOben.Anchor = CType(resources.GetObject("NumericUpDownRandOben.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownRandOben.DecimalPlaces = 2
		Me.NumericUpDownRandOben.Dock = CType(resources.GetObject("NumericUpDownRandOben.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownRandOben.Enabled = CType(resources.GetObject("NumericUpDownRandOben.Enabled"), Boolean)
		Me.NumericUpDownRandOben.Font = CType(resources.GetObject("NumericUpDownRandOben.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownRandOben, resources.GetString("NumericUpDownRandOben.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownRandOben, CType(resources.GetObject("NumericUpDownRandOben.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownRandOben, resources.GetString("NumericUpDownRandOben.HelpString"))
		Me.NumericUpDownRandOben.ImeMode = CType(resources.GetObject("NumericUpDownRandOben.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownRandOben.Location = CType(resources.GetObject("NumericUpDownRandOben.Location"), System.Drawing.Point)
		Me.NumericUpDownRandOben.Name = "NumericUpDownRandOben"
		Me.NumericUpDownRandOben.RightToLeft = CType(resources.GetObject("NumericUpDownRandOben.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownRandOben, CType(resources.GetObject("NumericUpDownRandOben.ShowHelp"), Boolean))
		Me.NumericUpDownRandOben.Size = CType(resources.GetObject("NumericUpDownRandOben.Size"), System.Drawing.Size)
		Me.NumericUpDownRandOben.TabIndex = CType(resources.GetObject("NumericUpDownRandOben.TabIndex"), Integer)
		Me.NumericUpDownRandOben.TextAlign = CType(resources.GetObject("NumericUpDownRandOben.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownRandOben.ThousandsSeparator = CType(resources.GetObject("NumericUpDownRandOben.ThousandsSeparator"), Boolean)
		Me.NumericUpDownRandOben.UpDownAlign = CType(resources.GetObject("NumericUpDownRandOben.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownRandOben.Visible = CType(resources.GetObject("NumericUpDownRandOben.Visible"), Boolean)
		'
		'Label14
		'
		Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
		Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
		Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
		Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
		Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
		Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.Label14, resources.GetString("Label14.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.Label14, CType(resources.GetObject("Label14.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.Label14, resources.GetString("Label14.HelpString"))
		Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
		Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
		Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
		Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
		Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
		Me.Label14.Text = resources.GetString("Label14.Text")
		Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
		'
		'NumericUpDownRandLinks
		'
		Me.NumericUpDownRandLinks.AccessibleDescription = resources.GetString("NumericUpDownRandLinks.AccessibleDescription")
		Me.NumericUpDownRandLinks.AccessibleName = resources.GetString("NumericUpDownRandLinks.AccessibleName")
		Me.NumericUpDownRandLinks.Anchor = CType(resources.GetObject("NumericUpDownRandLinks.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NumericUpDownRandLinks.DecimalPlaces = 2
		Me.NumericUpDownRandLinks.Dock = CType(resources.GetObject("NumericUpDownRandLinks.Dock"), System.Windows.Forms.DockStyle)
		Me.NumericUpDownRandLinks.Enabled = CType(resources.GetObject("NumericUpDownRandLinks.Enabled"), Boolean)
		Me.NumericUpDownRandLinks.Font = CType(resources.GetObject("NumericUpDownRandLinks.Font"), System.Drawing.Font)
		Me.HelpProvider1.SetHelpKeyword(Me.NumericUpDownRandLinks, resources.GetString("NumericUpDownRandLinks.HelpKeyword"))
		Me.HelpProvider1.SetHelpNavigator(Me.NumericUpDownRandLinks, CType(resources.GetObject("NumericUpDownRandLinks.HelpNavigator"), System.Windows.Forms.HelpNavigator))
		Me.HelpProvider1.SetHelpString(Me.NumericUpDownRandLinks, resources.GetString("NumericUpDownRandLinks.HelpString"))
		Me.NumericUpDownRandLinks.ImeMode = CType(resources.GetObject("NumericUpDownRandLinks.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NumericUpDownRandLinks.Location = CType(resources.GetObject("NumericUpDownRandLinks.Location"), System.Drawing.Point)
		Me.NumericUpDownRandLinks.Name = "NumericUpDownRandLinks"
		Me.NumericUpDownRandLinks.RightToLeft = CType(resources.GetObject("NumericUpDownRandLinks.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HelpProvider1.SetShowHelp(Me.NumericUpDownRandLinks, CType(resources.GetObject("NumericUpDownRandLinks.ShowHelp"), Boolean))
		Me.NumericUpDownRandLinks.Size = CType(resources.GetObject("NumericUpDownRandLinks.Size"), System.Drawing.Size)
		Me.NumericUpDownRandLinks.TabIndex = CType(resources.GetObject("NumericUpDownRandLinks.TabIndex"), Integer)
		Me.NumericUpDownRandLinks.TextAlign = CType(resources.GetObject("NumericUpDownRandLinks.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NumericUpDownRandLinks.ThousandsSeparator = CType(resources.GetObject("NumericUpDownRandLinks.ThousandsSeparator"), Boolean)
		Me.NumericUpDownRandLinks.UpDownAlign = CType(resources.GetObject("NumericUpDownRandLinks.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NumericUpDownRandLinks.Visible = CType(resources.GetObject("NumericUpDownRandLinks.Visible"), Boolean)
		'
		'Label13
		'
		Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
		Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
		Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
	End Sub

End Class
