Partial Public Class FrmEinstKalenderRahmen
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    'Für die Unterstützung des Designers wird folgende Prozedur benötigt.
    'Sie kann mit dem Windows Form Designer geändert werden.  Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstKalenderRahmen))
        Me.GroupBoxFrames = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBoxPicture = New System.Windows.Forms.PictureBox
        Me.CheckBoxPicture = New System.Windows.Forms.CheckBox
        Me.PictureBoxTitle = New System.Windows.Forms.PictureBox
        Me.CheckBoxTitle = New System.Windows.Forms.CheckBox
        Me.TrackBarTitle = New System.Windows.Forms.TrackBar
        Me.TrackBarPicture = New System.Windows.Forms.TrackBar
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBoxTagSo = New System.Windows.Forms.PictureBox
        Me.PictureBoxTagSa = New System.Windows.Forms.PictureBox
        Me.PictureBoxTagMo = New System.Windows.Forms.PictureBox
        Me.CheckBoxTag = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TrackBarDateWeekday = New System.Windows.Forms.TrackBar
        Me.PictureBoxTerminSo = New System.Windows.Forms.PictureBox
        Me.PictureBoxTerminSa = New System.Windows.Forms.PictureBox
        Me.PictureBoxTerminMo = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBoxDatumSo = New System.Windows.Forms.PictureBox
        Me.PictureBoxDatumSa = New System.Windows.Forms.PictureBox
        Me.PictureBoxDatumMo = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBoxTermin = New System.Windows.Forms.CheckBox
        Me.CheckBoxDatum = New System.Windows.Forms.CheckBox
        Me.PictureBoxKalender = New System.Windows.Forms.PictureBox
        Me.CheckBoxKalender = New System.Windows.Forms.CheckBox
        Me.PictureBoxMonat = New System.Windows.Forms.PictureBox
        Me.CheckBoxMonat = New System.Windows.Forms.CheckBox
        Me.PictureBoxHintergrund = New System.Windows.Forms.PictureBox
        Me.CheckBoxHintergrund = New System.Windows.Forms.CheckBox
        Me.TrackBarZahlWochentag = New System.Windows.Forms.TrackBar
        Me.TrackBarMonat = New System.Windows.Forms.TrackBar
        Me.TrackBarKalender = New System.Windows.Forms.TrackBar
        Me.GroupBoxFrames.SuspendLayout()
        CType(Me.TrackBarTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarDateWeekday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarZahlWochentag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarMonat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKalender, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxFrames
        '
        Me.GroupBoxFrames.AccessibleDescription = resources.GetString("GroupBoxFrames.AccessibleDescription")
        Me.GroupBoxFrames.AccessibleName = resources.GetString("GroupBoxFrames.AccessibleName")
        Me.GroupBoxFrames.Anchor = CType(resources.GetObject("GroupBoxFrames.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFrames.BackgroundImage = CType(resources.GetObject("GroupBoxFrames.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFrames.Controls.Add(Me.Label14)
        Me.GroupBoxFrames.Controls.Add(Me.Label15)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxPicture)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxPicture)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTitle)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxTitle)
        Me.GroupBoxFrames.Controls.Add(Me.TrackBarTitle)
        Me.GroupBoxFrames.Controls.Add(Me.TrackBarPicture)
        Me.GroupBoxFrames.Controls.Add(Me.Label11)
        Me.GroupBoxFrames.Controls.Add(Me.Label12)
        Me.GroupBoxFrames.Controls.Add(Me.Label13)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTagSo)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTagSa)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTagMo)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxTag)
        Me.GroupBoxFrames.Controls.Add(Me.Label10)
        Me.GroupBoxFrames.Controls.Add(Me.Label6)
        Me.GroupBoxFrames.Controls.Add(Me.Label4)
        Me.GroupBoxFrames.Controls.Add(Me.Label1)
        Me.GroupBoxFrames.Controls.Add(Me.TrackBarDateWeekday)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTerminSo)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTerminSa)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxTerminMo)
        Me.GroupBoxFrames.Controls.Add(Me.Label7)
        Me.GroupBoxFrames.Controls.Add(Me.Label8)
        Me.GroupBoxFrames.Controls.Add(Me.Label9)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxDatumSo)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxDatumSa)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxDatumMo)
        Me.GroupBoxFrames.Controls.Add(Me.Label3)
        Me.GroupBoxFrames.Controls.Add(Me.Label2)
        Me.GroupBoxFrames.Controls.Add(Me.Label5)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxTermin)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxDatum)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxKalender)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxKalender)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxMonat)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxMonat)
        Me.GroupBoxFrames.Controls.Add(Me.PictureBoxHintergrund)
        Me.GroupBoxFrames.Controls.Add(Me.CheckBoxHintergrund)
        Me.GroupBoxFrames.Controls.Add(Me.TrackBarZahlWochentag)
        Me.GroupBoxFrames.Controls.Add(Me.TrackBarMonat)
        Me.GroupBoxFrames.Controls.Add(Me.TrackBarKalender)
        Me.GroupBoxFrames.Dock = CType(resources.GetObject("GroupBoxFrames.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFrames.Enabled = CType(resources.GetObject("GroupBoxFrames.Enabled"), Boolean)
        Me.GroupBoxFrames.Font = CType(resources.GetObject("GroupBoxFrames.Font"), System.Drawing.Font)
        Me.GroupBoxFrames.ImeMode = CType(resources.GetObject("GroupBoxFrames.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFrames.Location = CType(resources.GetObject("GroupBoxFrames.Location"), System.Drawing.Point)
        Me.GroupBoxFrames.Name = "GroupBoxFrames"
        Me.GroupBoxFrames.RightToLeft = CType(resources.GetObject("GroupBoxFrames.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFrames.Size = CType(resources.GetObject("GroupBoxFrames.Size"), System.Drawing.Size)
        Me.GroupBoxFrames.TabIndex = CType(resources.GetObject("GroupBoxFrames.TabIndex"), Integer)
        Me.GroupBoxFrames.TabStop = False
        Me.GroupBoxFrames.Text = resources.GetString("GroupBoxFrames.Text")
        Me.GroupBoxFrames.Visible = CType(resources.GetObject("GroupBoxFrames.Visible"), Boolean)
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
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'PictureBoxPicture
        '
        Me.PictureBoxPicture.AccessibleDescription = resources.GetString("PictureBoxPicture.AccessibleDescription")
        Me.PictureBoxPicture.AccessibleName = resources.GetString("PictureBoxPicture.AccessibleName")
        Me.PictureBoxPicture.Anchor = CType(resources.GetObject("PictureBoxPicture.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxPicture.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxPicture.BackgroundImage = CType(resources.GetObject("PictureBoxPicture.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxPicture.Dock = CType(resources.GetObject("PictureBoxPicture.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxPicture.Enabled = CType(resources.GetObject("PictureBoxPicture.Enabled"), Boolean)
        Me.PictureBoxPicture.Font = CType(resources.GetObject("PictureBoxPicture.Font"), System.Drawing.Font)
        Me.PictureBoxPicture.Image = CType(resources.GetObject("PictureBoxPicture.Image"), System.Drawing.Image)
        Me.PictureBoxPicture.ImeMode = CType(resources.GetObject("PictureBoxPicture.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxPicture.Location = CType(resources.GetObject("PictureBoxPicture.Location"), System.Drawing.Point)
        Me.PictureBoxPicture.Name = "PictureBoxPicture"
        Me.PictureBoxPicture.RightToLeft = CType(resources.GetObject("PictureBoxPicture.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxPicture.Size = CType(resources.GetObject("PictureBoxPicture.Size"), System.Drawing.Size)
        Me.PictureBoxPicture.SizeMode = CType(resources.GetObject("PictureBoxPicture.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxPicture.TabIndex = CType(resources.GetObject("PictureBoxPicture.TabIndex"), Integer)
        Me.PictureBoxPicture.TabStop = False
        Me.PictureBoxPicture.Text = resources.GetString("PictureBoxPicture.Text")
        Me.PictureBoxPicture.Visible = CType(resources.GetObject("PictureBoxPicture.Visible"), Boolean)
        '
        'CheckBoxPicture
        '
        Me.CheckBoxPicture.AccessibleDescription = resources.GetString("CheckBoxPicture.AccessibleDescription")
        Me.CheckBoxPicture.AccessibleName = resources.GetString("CheckBoxPicture.AccessibleName")
        Me.CheckBoxPicture.Anchor = CType(resources.GetObject("CheckBoxPicture.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxPicture.Appearance = CType(resources.GetObject("CheckBoxPicture.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxPicture.BackgroundImage = CType(resources.GetObject("CheckBoxPicture.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxPicture.CheckAlign = CType(resources.GetObject("CheckBoxPicture.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxPicture.Dock = CType(resources.GetObject("CheckBoxPicture.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxPicture.Enabled = CType(resources.GetObject("CheckBoxPicture.Enabled"), Boolean)
        Me.CheckBoxPicture.FlatStyle = CType(resources.GetObject("CheckBoxPicture.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxPicture.Font = CType(resources.GetObject("CheckBoxPicture.Font"), System.Drawing.Font)
        Me.CheckBoxPicture.Image = CType(resources.GetObject("CheckBoxPicture.Image"), System.Drawing.Image)
        Me.CheckBoxPicture.ImageAlign = CType(resources.GetObject("CheckBoxPicture.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxPicture.ImageIndex = CType(resources.GetObject("CheckBoxPicture.ImageIndex"), Integer)
        Me.CheckBoxPicture.ImeMode = CType(resources.GetObject("CheckBoxPicture.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxPicture.Location = CType(resources.GetObject("CheckBoxPicture.Location"), System.Drawing.Point)
        Me.CheckBoxPicture.Name = "CheckBoxPicture"
        Me.CheckBoxPicture.RightToLeft = CType(resources.GetObject("CheckBoxPicture.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxPicture.Size = CType(resources.GetObject("CheckBoxPicture.Size"), System.Drawing.Size)
        Me.CheckBoxPicture.TabIndex = CType(resources.GetObject("CheckBoxPicture.TabIndex"), Integer)
        Me.CheckBoxPicture.Text = resources.GetString("CheckBoxPicture.Text")
        Me.CheckBoxPicture.TextAlign = CType(resources.GetObject("CheckBoxPicture.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxPicture.Visible = CType(resources.GetObject("CheckBoxPicture.Visible"), Boolean)
        '
        'PictureBoxTitle
        '
        Me.PictureBoxTitle.AccessibleDescription = resources.GetString("PictureBoxTitle.AccessibleDescription")
        Me.PictureBoxTitle.AccessibleName = resources.GetString("PictureBoxTitle.AccessibleName")
        Me.PictureBoxTitle.Anchor = CType(resources.GetObject("PictureBoxTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTitle.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTitle.BackgroundImage = CType(resources.GetObject("PictureBoxTitle.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTitle.Dock = CType(resources.GetObject("PictureBoxTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTitle.Enabled = CType(resources.GetObject("PictureBoxTitle.Enabled"), Boolean)
        Me.PictureBoxTitle.Font = CType(resources.GetObject("PictureBoxTitle.Font"), System.Drawing.Font)
        Me.PictureBoxTitle.Image = CType(resources.GetObject("PictureBoxTitle.Image"), System.Drawing.Image)
        Me.PictureBoxTitle.ImeMode = CType(resources.GetObject("PictureBoxTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTitle.Location = CType(resources.GetObject("PictureBoxTitle.Location"), System.Drawing.Point)
        Me.PictureBoxTitle.Name = "PictureBoxTitle"
        Me.PictureBoxTitle.RightToLeft = CType(resources.GetObject("PictureBoxTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTitle.Size = CType(resources.GetObject("PictureBoxTitle.Size"), System.Drawing.Size)
        Me.PictureBoxTitle.SizeMode = CType(resources.GetObject("PictureBoxTitle.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTitle.TabIndex = CType(resources.GetObject("PictureBoxTitle.TabIndex"), Integer)
        Me.PictureBoxTitle.TabStop = False
        Me.PictureBoxTitle.Text = resources.GetString("PictureBoxTitle.Text")
        Me.PictureBoxTitle.Visible = CType(resources.GetObject("PictureBoxTitle.Visible"), Boolean)
        '
        'CheckBoxTitle
        '
        Me.CheckBoxTitle.AccessibleDescription = resources.GetString("CheckBoxTitle.AccessibleDescription")
        Me.CheckBoxTitle.AccessibleName = resources.GetString("CheckBoxTitle.AccessibleName")
        Me.CheckBoxTitle.Anchor = CType(resources.GetObject("CheckBoxTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTitle.Appearance = CType(resources.GetObject("CheckBoxTitle.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTitle.BackgroundImage = CType(resources.GetObject("CheckBoxTitle.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTitle.CheckAlign = CType(resources.GetObject("CheckBoxTitle.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTitle.Dock = CType(resources.GetObject("CheckBoxTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTitle.Enabled = CType(resources.GetObject("CheckBoxTitle.Enabled"), Boolean)
        Me.CheckBoxTitle.FlatStyle = CType(resources.GetObject("CheckBoxTitle.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTitle.Font = CType(resources.GetObject("CheckBoxTitle.Font"), System.Drawing.Font)
        Me.CheckBoxTitle.Image = CType(resources.GetObject("CheckBoxTitle.Image"), System.Drawing.Image)
        Me.CheckBoxTitle.ImageAlign = CType(resources.GetObject("CheckBoxTitle.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTitle.ImageIndex = CType(resources.GetObject("CheckBoxTitle.ImageIndex"), Integer)
        Me.CheckBoxTitle.ImeMode = CType(resources.GetObject("CheckBoxTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTitle.Location = CType(resources.GetObject("CheckBoxTitle.Location"), System.Drawing.Point)
        Me.CheckBoxTitle.Name = "CheckBoxTitle"
        Me.CheckBoxTitle.RightToLeft = CType(resources.GetObject("CheckBoxTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTitle.Size = CType(resources.GetObject("CheckBoxTitle.Size"), System.Drawing.Size)
        Me.CheckBoxTitle.TabIndex = CType(resources.GetObject("CheckBoxTitle.TabIndex"), Integer)
        Me.CheckBoxTitle.Text = resources.GetString("CheckBoxTitle.Text")
        Me.CheckBoxTitle.TextAlign = CType(resources.GetObject("CheckBoxTitle.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTitle.Visible = CType(resources.GetObject("CheckBoxTitle.Visible"), Boolean)
        '
        'TrackBarTitle
        '
        Me.TrackBarTitle.AccessibleDescription = resources.GetString("TrackBarTitle.AccessibleDescription")
        Me.TrackBarTitle.AccessibleName = resources.GetString("TrackBarTitle.AccessibleName")
        Me.TrackBarTitle.Anchor = CType(resources.GetObject("TrackBarTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarTitle.BackgroundImage = CType(resources.GetObject("TrackBarTitle.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarTitle.Dock = CType(resources.GetObject("TrackBarTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarTitle.Enabled = CType(resources.GetObject("TrackBarTitle.Enabled"), Boolean)
        Me.TrackBarTitle.Font = CType(resources.GetObject("TrackBarTitle.Font"), System.Drawing.Font)
        Me.TrackBarTitle.ImeMode = CType(resources.GetObject("TrackBarTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarTitle.Location = CType(resources.GetObject("TrackBarTitle.Location"), System.Drawing.Point)
        Me.TrackBarTitle.Maximum = 50
        Me.TrackBarTitle.Minimum = 1
        Me.TrackBarTitle.Name = "TrackBarTitle"
        Me.TrackBarTitle.Orientation = CType(resources.GetObject("TrackBarTitle.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarTitle.RightToLeft = CType(resources.GetObject("TrackBarTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarTitle.Size = CType(resources.GetObject("TrackBarTitle.Size"), System.Drawing.Size)
        Me.TrackBarTitle.TabIndex = CType(resources.GetObject("TrackBarTitle.TabIndex"), Integer)
        Me.TrackBarTitle.Text = resources.GetString("TrackBarTitle.Text")
        Me.TrackBarTitle.TickFrequency = 10
        Me.TrackBarTitle.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.TrackBarTitle.Value = 10
        Me.TrackBarTitle.Visible = CType(resources.GetObject("TrackBarTitle.Visible"), Boolean)
        '
        'TrackBarPicture
        '
        Me.TrackBarPicture.AccessibleDescription = resources.GetString("TrackBarPicture.AccessibleDescription")
        Me.TrackBarPicture.AccessibleName = resources.GetString("TrackBarPicture.AccessibleName")
        Me.TrackBarPicture.Anchor = CType(resources.GetObject("TrackBarPicture.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarPicture.BackgroundImage = CType(resources.GetObject("TrackBarPicture.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarPicture.Dock = CType(resources.GetObject("TrackBarPicture.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarPicture.Enabled = CType(resources.GetObject("TrackBarPicture.Enabled"), Boolean)
        Me.TrackBarPicture.Font = CType(resources.GetObject("TrackBarPicture.Font"), System.Drawing.Font)
        Me.TrackBarPicture.ImeMode = CType(resources.GetObject("TrackBarPicture.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarPicture.Location = CType(resources.GetObject("TrackBarPicture.Location"), System.Drawing.Point)
        Me.TrackBarPicture.Maximum = 90
        Me.TrackBarPicture.Minimum = 5
        Me.TrackBarPicture.Name = "TrackBarPicture"
        Me.TrackBarPicture.Orientation = CType(resources.GetObject("TrackBarPicture.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarPicture.RightToLeft = CType(resources.GetObject("TrackBarPicture.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarPicture.Size = CType(resources.GetObject("TrackBarPicture.Size"), System.Drawing.Size)
        Me.TrackBarPicture.TabIndex = CType(resources.GetObject("TrackBarPicture.TabIndex"), Integer)
        Me.TrackBarPicture.Text = resources.GetString("TrackBarPicture.Text")
        Me.TrackBarPicture.TickFrequency = 10
        Me.TrackBarPicture.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.TrackBarPicture.Value = 10
        Me.TrackBarPicture.Visible = CType(resources.GetObject("TrackBarPicture.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'PictureBoxTagSo
        '
        Me.PictureBoxTagSo.AccessibleDescription = resources.GetString("PictureBoxTagSo.AccessibleDescription")
        Me.PictureBoxTagSo.AccessibleName = resources.GetString("PictureBoxTagSo.AccessibleName")
        Me.PictureBoxTagSo.Anchor = CType(resources.GetObject("PictureBoxTagSo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTagSo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTagSo.BackgroundImage = CType(resources.GetObject("PictureBoxTagSo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTagSo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTagSo.Dock = CType(resources.GetObject("PictureBoxTagSo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTagSo.Enabled = CType(resources.GetObject("PictureBoxTagSo.Enabled"), Boolean)
        Me.PictureBoxTagSo.Font = CType(resources.GetObject("PictureBoxTagSo.Font"), System.Drawing.Font)
        Me.PictureBoxTagSo.Image = CType(resources.GetObject("PictureBoxTagSo.Image"), System.Drawing.Image)
        Me.PictureBoxTagSo.ImeMode = CType(resources.GetObject("PictureBoxTagSo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTagSo.Location = CType(resources.GetObject("PictureBoxTagSo.Location"), System.Drawing.Point)
        Me.PictureBoxTagSo.Name = "PictureBoxTagSo"
        Me.PictureBoxTagSo.RightToLeft = CType(resources.GetObject("PictureBoxTagSo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTagSo.Size = CType(resources.GetObject("PictureBoxTagSo.Size"), System.Drawing.Size)
        Me.PictureBoxTagSo.SizeMode = CType(resources.GetObject("PictureBoxTagSo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTagSo.TabIndex = CType(resources.GetObject("PictureBoxTagSo.TabIndex"), Integer)
        Me.PictureBoxTagSo.TabStop = False
        Me.PictureBoxTagSo.Text = resources.GetString("PictureBoxTagSo.Text")
        Me.PictureBoxTagSo.Visible = CType(resources.GetObject("PictureBoxTagSo.Visible"), Boolean)
        '
        'PictureBoxTagSa
        '
        Me.PictureBoxTagSa.AccessibleDescription = resources.GetString("PictureBoxTagSa.AccessibleDescription")
        Me.PictureBoxTagSa.AccessibleName = resources.GetString("PictureBoxTagSa.AccessibleName")
        Me.PictureBoxTagSa.Anchor = CType(resources.GetObject("PictureBoxTagSa.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTagSa.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTagSa.BackgroundImage = CType(resources.GetObject("PictureBoxTagSa.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTagSa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTagSa.Dock = CType(resources.GetObject("PictureBoxTagSa.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTagSa.Enabled = CType(resources.GetObject("PictureBoxTagSa.Enabled"), Boolean)
        Me.PictureBoxTagSa.Font = CType(resources.GetObject("PictureBoxTagSa.Font"), System.Drawing.Font)
        Me.PictureBoxTagSa.Image = CType(resources.GetObject("PictureBoxTagSa.Image"), System.Drawing.Image)
        Me.PictureBoxTagSa.ImeMode = CType(resources.GetObject("PictureBoxTagSa.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTagSa.Location = CType(resources.GetObject("PictureBoxTagSa.Location"), System.Drawing.Point)
        Me.PictureBoxTagSa.Name = "PictureBoxTagSa"
        Me.PictureBoxTagSa.RightToLeft = CType(resources.GetObject("PictureBoxTagSa.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTagSa.Size = CType(resources.GetObject("PictureBoxTagSa.Size"), System.Drawing.Size)
        Me.PictureBoxTagSa.SizeMode = CType(resources.GetObject("PictureBoxTagSa.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTagSa.TabIndex = CType(resources.GetObject("PictureBoxTagSa.TabIndex"), Integer)
        Me.PictureBoxTagSa.TabStop = False
        Me.PictureBoxTagSa.Text = resources.GetString("PictureBoxTagSa.Text")
        Me.PictureBoxTagSa.Visible = CType(resources.GetObject("PictureBoxTagSa.Visible"), Boolean)
        '
        'PictureBoxTagMo
        '
        Me.PictureBoxTagMo.AccessibleDescription = resources.GetString("PictureBoxTagMo.AccessibleDescription")
        Me.PictureBoxTagMo.AccessibleName = resources.GetString("PictureBoxTagMo.AccessibleName")
        Me.PictureBoxTagMo.Anchor = CType(resources.GetObject("PictureBoxTagMo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTagMo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTagMo.BackgroundImage = CType(resources.GetObject("PictureBoxTagMo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTagMo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTagMo.Dock = CType(resources.GetObject("PictureBoxTagMo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTagMo.Enabled = CType(resources.GetObject("PictureBoxTagMo.Enabled"), Boolean)
        Me.PictureBoxTagMo.Font = CType(resources.GetObject("PictureBoxTagMo.Font"), System.Drawing.Font)
        Me.PictureBoxTagMo.Image = CType(resources.GetObject("PictureBoxTagMo.Image"), System.Drawing.Image)
        Me.PictureBoxTagMo.ImeMode = CType(resources.GetObject("PictureBoxTagMo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTagMo.Location = CType(resources.GetObject("PictureBoxTagMo.Location"), System.Drawing.Point)
        Me.PictureBoxTagMo.Name = "PictureBoxTagMo"
        Me.PictureBoxTagMo.RightToLeft = CType(resources.GetObject("PictureBoxTagMo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTagMo.Size = CType(resources.GetObject("PictureBoxTagMo.Size"), System.Drawing.Size)
        Me.PictureBoxTagMo.SizeMode = CType(resources.GetObject("PictureBoxTagMo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTagMo.TabIndex = CType(resources.GetObject("PictureBoxTagMo.TabIndex"), Integer)
        Me.PictureBoxTagMo.TabStop = False
        Me.PictureBoxTagMo.Text = resources.GetString("PictureBoxTagMo.Text")
        Me.PictureBoxTagMo.Visible = CType(resources.GetObject("PictureBoxTagMo.Visible"), Boolean)
        '
        'CheckBoxTag
        '
        Me.CheckBoxTag.AccessibleDescription = resources.GetString("CheckBoxTag.AccessibleDescription")
        Me.CheckBoxTag.AccessibleName = resources.GetString("CheckBoxTag.AccessibleName")
        Me.CheckBoxTag.Anchor = CType(resources.GetObject("CheckBoxTag.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTag.Appearance = CType(resources.GetObject("CheckBoxTag.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTag.BackgroundImage = CType(resources.GetObject("CheckBoxTag.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTag.CheckAlign = CType(resources.GetObject("CheckBoxTag.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTag.Dock = CType(resources.GetObject("CheckBoxTag.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTag.Enabled = CType(resources.GetObject("CheckBoxTag.Enabled"), Boolean)
        Me.CheckBoxTag.FlatStyle = CType(resources.GetObject("CheckBoxTag.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTag.Font = CType(resources.GetObject("CheckBoxTag.Font"), System.Drawing.Font)
        Me.CheckBoxTag.Image = CType(resources.GetObject("CheckBoxTag.Image"), System.Drawing.Image)
        Me.CheckBoxTag.ImageAlign = CType(resources.GetObject("CheckBoxTag.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTag.ImageIndex = CType(resources.GetObject("CheckBoxTag.ImageIndex"), Integer)
        Me.CheckBoxTag.ImeMode = CType(resources.GetObject("CheckBoxTag.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTag.Location = CType(resources.GetObject("CheckBoxTag.Location"), System.Drawing.Point)
        Me.CheckBoxTag.Name = "CheckBoxTag"
        Me.CheckBoxTag.RightToLeft = CType(resources.GetObject("CheckBoxTag.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTag.Size = CType(resources.GetObject("CheckBoxTag.Size"), System.Drawing.Size)
        Me.CheckBoxTag.TabIndex = CType(resources.GetObject("CheckBoxTag.TabIndex"), Integer)
        Me.CheckBoxTag.Text = resources.GetString("CheckBoxTag.Text")
        Me.CheckBoxTag.TextAlign = CType(resources.GetObject("CheckBoxTag.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTag.Visible = CType(resources.GetObject("CheckBoxTag.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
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
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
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
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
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
        'TrackBarDateWeekday
        '
        Me.TrackBarDateWeekday.AccessibleDescription = resources.GetString("TrackBarDateWeekday.AccessibleDescription")
        Me.TrackBarDateWeekday.AccessibleName = resources.GetString("TrackBarDateWeekday.AccessibleName")
        Me.TrackBarDateWeekday.Anchor = CType(resources.GetObject("TrackBarDateWeekday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarDateWeekday.BackgroundImage = CType(resources.GetObject("TrackBarDateWeekday.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarDateWeekday.Dock = CType(resources.GetObject("TrackBarDateWeekday.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarDateWeekday.Enabled = CType(resources.GetObject("TrackBarDateWeekday.Enabled"), Boolean)
        Me.TrackBarDateWeekday.Font = CType(resources.GetObject("TrackBarDateWeekday.Font"), System.Drawing.Font)
        Me.TrackBarDateWeekday.ImeMode = CType(resources.GetObject("TrackBarDateWeekday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarDateWeekday.Location = CType(resources.GetObject("TrackBarDateWeekday.Location"), System.Drawing.Point)
        Me.TrackBarDateWeekday.Maximum = 100
        Me.TrackBarDateWeekday.Name = "TrackBarDateWeekday"
        Me.TrackBarDateWeekday.Orientation = CType(resources.GetObject("TrackBarDateWeekday.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarDateWeekday.RightToLeft = CType(resources.GetObject("TrackBarDateWeekday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarDateWeekday.Size = CType(resources.GetObject("TrackBarDateWeekday.Size"), System.Drawing.Size)
        Me.TrackBarDateWeekday.TabIndex = CType(resources.GetObject("TrackBarDateWeekday.TabIndex"), Integer)
        Me.TrackBarDateWeekday.Text = resources.GetString("TrackBarDateWeekday.Text")
        Me.TrackBarDateWeekday.TickFrequency = 10
        Me.TrackBarDateWeekday.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.TrackBarDateWeekday.Value = 10
        Me.TrackBarDateWeekday.Visible = CType(resources.GetObject("TrackBarDateWeekday.Visible"), Boolean)
        '
        'PictureBoxTerminSo
        '
        Me.PictureBoxTerminSo.AccessibleDescription = resources.GetString("PictureBoxTerminSo.AccessibleDescription")
        Me.PictureBoxTerminSo.AccessibleName = resources.GetString("PictureBoxTerminSo.AccessibleName")
        Me.PictureBoxTerminSo.Anchor = CType(resources.GetObject("PictureBoxTerminSo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTerminSo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTerminSo.BackgroundImage = CType(resources.GetObject("PictureBoxTerminSo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTerminSo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTerminSo.Dock = CType(resources.GetObject("PictureBoxTerminSo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTerminSo.Enabled = CType(resources.GetObject("PictureBoxTerminSo.Enabled"), Boolean)
        Me.PictureBoxTerminSo.Font = CType(resources.GetObject("PictureBoxTerminSo.Font"), System.Drawing.Font)
        Me.PictureBoxTerminSo.Image = CType(resources.GetObject("PictureBoxTerminSo.Image"), System.Drawing.Image)
        Me.PictureBoxTerminSo.ImeMode = CType(resources.GetObject("PictureBoxTerminSo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTerminSo.Location = CType(resources.GetObject("PictureBoxTerminSo.Location"), System.Drawing.Point)
        Me.PictureBoxTerminSo.Name = "PictureBoxTerminSo"
        Me.PictureBoxTerminSo.RightToLeft = CType(resources.GetObject("PictureBoxTerminSo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTerminSo.Size = CType(resources.GetObject("PictureBoxTerminSo.Size"), System.Drawing.Size)
        Me.PictureBoxTerminSo.SizeMode = CType(resources.GetObject("PictureBoxTerminSo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTerminSo.TabIndex = CType(resources.GetObject("PictureBoxTerminSo.TabIndex"), Integer)
        Me.PictureBoxTerminSo.TabStop = False
        Me.PictureBoxTerminSo.Text = resources.GetString("PictureBoxTerminSo.Text")
        Me.PictureBoxTerminSo.Visible = CType(resources.GetObject("PictureBoxTerminSo.Visible"), Boolean)
        '
        'PictureBoxTerminSa
        '
        Me.PictureBoxTerminSa.AccessibleDescription = resources.GetString("PictureBoxTerminSa.AccessibleDescription")
        Me.PictureBoxTerminSa.AccessibleName = resources.GetString("PictureBoxTerminSa.AccessibleName")
        Me.PictureBoxTerminSa.Anchor = CType(resources.GetObject("PictureBoxTerminSa.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTerminSa.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTerminSa.BackgroundImage = CType(resources.GetObject("PictureBoxTerminSa.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTerminSa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTerminSa.Dock = CType(resources.GetObject("PictureBoxTerminSa.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTerminSa.Enabled = CType(resources.GetObject("PictureBoxTerminSa.Enabled"), Boolean)
        Me.PictureBoxTerminSa.Font = CType(resources.GetObject("PictureBoxTerminSa.Font"), System.Drawing.Font)
        Me.PictureBoxTerminSa.Image = CType(resources.GetObject("PictureBoxTerminSa.Image"), System.Drawing.Image)
        Me.PictureBoxTerminSa.ImeMode = CType(resources.GetObject("PictureBoxTerminSa.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTerminSa.Location = CType(resources.GetObject("PictureBoxTerminSa.Location"), System.Drawing.Point)
        Me.PictureBoxTerminSa.Name = "PictureBoxTerminSa"
        Me.PictureBoxTerminSa.RightToLeft = CType(resources.GetObject("PictureBoxTerminSa.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTerminSa.Size = CType(resources.GetObject("PictureBoxTerminSa.Size"), System.Drawing.Size)
        Me.PictureBoxTerminSa.SizeMode = CType(resources.GetObject("PictureBoxTerminSa.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTerminSa.TabIndex = CType(resources.GetObject("PictureBoxTerminSa.TabIndex"), Integer)
        Me.PictureBoxTerminSa.TabStop = False
        Me.PictureBoxTerminSa.Text = resources.GetString("PictureBoxTerminSa.Text")
        Me.PictureBoxTerminSa.Visible = CType(resources.GetObject("PictureBoxTerminSa.Visible"), Boolean)
        '
        'PictureBoxTerminMo
        '
        Me.PictureBoxTerminMo.AccessibleDescription = resources.GetString("PictureBoxTerminMo.AccessibleDescription")
        Me.PictureBoxTerminMo.AccessibleName = resources.GetString("PictureBoxTerminMo.AccessibleName")
        Me.PictureBoxTerminMo.Anchor = CType(resources.GetObject("PictureBoxTerminMo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTerminMo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTerminMo.BackgroundImage = CType(resources.GetObject("PictureBoxTerminMo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTerminMo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTerminMo.Dock = CType(resources.GetObject("PictureBoxTerminMo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTerminMo.Enabled = CType(resources.GetObject("PictureBoxTerminMo.Enabled"), Boolean)
        Me.PictureBoxTerminMo.Font = CType(resources.GetObject("PictureBoxTerminMo.Font"), System.Drawing.Font)
        Me.PictureBoxTerminMo.Image = CType(resources.GetObject("PictureBoxTerminMo.Image"), System.Drawing.Image)
        Me.PictureBoxTerminMo.ImeMode = CType(resources.GetObject("PictureBoxTerminMo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTerminMo.Location = CType(resources.GetObject("PictureBoxTerminMo.Location"), System.Drawing.Point)
        Me.PictureBoxTerminMo.Name = "PictureBoxTerminMo"
        Me.PictureBoxTerminMo.RightToLeft = CType(resources.GetObject("PictureBoxTerminMo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTerminMo.Size = CType(resources.GetObject("PictureBoxTerminMo.Size"), System.Drawing.Size)
        Me.PictureBoxTerminMo.SizeMode = CType(resources.GetObject("PictureBoxTerminMo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTerminMo.TabIndex = CType(resources.GetObject("PictureBoxTerminMo.TabIndex"), Integer)
        Me.PictureBoxTerminMo.TabStop = False
        Me.PictureBoxTerminMo.Text = resources.GetString("PictureBoxTerminMo.Text")
        Me.PictureBoxTerminMo.Visible = CType(resources.GetObject("PictureBoxTerminMo.Visible"), Boolean)
        '
        'Label7
        '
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
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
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
        'PictureBoxDatumSo
        '
        Me.PictureBoxDatumSo.AccessibleDescription = resources.GetString("PictureBoxDatumSo.AccessibleDescription")
        Me.PictureBoxDatumSo.AccessibleName = resources.GetString("PictureBoxDatumSo.AccessibleName")
        Me.PictureBoxDatumSo.Anchor = CType(resources.GetObject("PictureBoxDatumSo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxDatumSo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxDatumSo.BackgroundImage = CType(resources.GetObject("PictureBoxDatumSo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxDatumSo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDatumSo.Dock = CType(resources.GetObject("PictureBoxDatumSo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxDatumSo.Enabled = CType(resources.GetObject("PictureBoxDatumSo.Enabled"), Boolean)
        Me.PictureBoxDatumSo.Font = CType(resources.GetObject("PictureBoxDatumSo.Font"), System.Drawing.Font)
        Me.PictureBoxDatumSo.Image = CType(resources.GetObject("PictureBoxDatumSo.Image"), System.Drawing.Image)
        Me.PictureBoxDatumSo.ImeMode = CType(resources.GetObject("PictureBoxDatumSo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxDatumSo.Location = CType(resources.GetObject("PictureBoxDatumSo.Location"), System.Drawing.Point)
        Me.PictureBoxDatumSo.Name = "PictureBoxDatumSo"
        Me.PictureBoxDatumSo.RightToLeft = CType(resources.GetObject("PictureBoxDatumSo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxDatumSo.Size = CType(resources.GetObject("PictureBoxDatumSo.Size"), System.Drawing.Size)
        Me.PictureBoxDatumSo.SizeMode = CType(resources.GetObject("PictureBoxDatumSo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxDatumSo.TabIndex = CType(resources.GetObject("PictureBoxDatumSo.TabIndex"), Integer)
        Me.PictureBoxDatumSo.TabStop = False
        Me.PictureBoxDatumSo.Text = resources.GetString("PictureBoxDatumSo.Text")
        Me.PictureBoxDatumSo.Visible = CType(resources.GetObject("PictureBoxDatumSo.Visible"), Boolean)
        '
        'PictureBoxDatumSa
        '
        Me.PictureBoxDatumSa.AccessibleDescription = resources.GetString("PictureBoxDatumSa.AccessibleDescription")
        Me.PictureBoxDatumSa.AccessibleName = resources.GetString("PictureBoxDatumSa.AccessibleName")
        Me.PictureBoxDatumSa.Anchor = CType(resources.GetObject("PictureBoxDatumSa.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxDatumSa.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxDatumSa.BackgroundImage = CType(resources.GetObject("PictureBoxDatumSa.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxDatumSa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDatumSa.Dock = CType(resources.GetObject("PictureBoxDatumSa.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxDatumSa.Enabled = CType(resources.GetObject("PictureBoxDatumSa.Enabled"), Boolean)
        Me.PictureBoxDatumSa.Font = CType(resources.GetObject("PictureBoxDatumSa.Font"), System.Drawing.Font)
        Me.PictureBoxDatumSa.Image = CType(resources.GetObject("PictureBoxDatumSa.Image"), System.Drawing.Image)
        Me.PictureBoxDatumSa.ImeMode = CType(resources.GetObject("PictureBoxDatumSa.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxDatumSa.Location = CType(resources.GetObject("PictureBoxDatumSa.Location"), System.Drawing.Point)
        Me.PictureBoxDatumSa.Name = "PictureBoxDatumSa"
        Me.PictureBoxDatumSa.RightToLeft = CType(resources.GetObject("PictureBoxDatumSa.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxDatumSa.Size = CType(resources.GetObject("PictureBoxDatumSa.Size"), System.Drawing.Size)
        Me.PictureBoxDatumSa.SizeMode = CType(resources.GetObject("PictureBoxDatumSa.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxDatumSa.TabIndex = CType(resources.GetObject("PictureBoxDatumSa.TabIndex"), Integer)
        Me.PictureBoxDatumSa.TabStop = False
        Me.PictureBoxDatumSa.Text = resources.GetString("PictureBoxDatumSa.Text")
        Me.PictureBoxDatumSa.Visible = CType(resources.GetObject("PictureBoxDatumSa.Visible"), Boolean)
        '
        'PictureBoxDatumMo
        '
        Me.PictureBoxDatumMo.AccessibleDescription = resources.GetString("PictureBoxDatumMo.AccessibleDescription")
        Me.PictureBoxDatumMo.AccessibleName = resources.GetString("PictureBoxDatumMo.AccessibleName")
        Me.PictureBoxDatumMo.Anchor = CType(resources.GetObject("PictureBoxDatumMo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxDatumMo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxDatumMo.BackgroundImage = CType(resources.GetObject("PictureBoxDatumMo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxDatumMo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDatumMo.Dock = CType(resources.GetObject("PictureBoxDatumMo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxDatumMo.Enabled = CType(resources.GetObject("PictureBoxDatumMo.Enabled"), Boolean)
        Me.PictureBoxDatumMo.Font = CType(resources.GetObject("PictureBoxDatumMo.Font"), System.Drawing.Font)
        Me.PictureBoxDatumMo.Image = CType(resources.GetObject("PictureBoxDatumMo.Image"), System.Drawing.Image)
        Me.PictureBoxDatumMo.ImeMode = CType(resources.GetObject("PictureBoxDatumMo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxDatumMo.Location = CType(resources.GetObject("PictureBoxDatumMo.Location"), System.Drawing.Point)
        Me.PictureBoxDatumMo.Name = "PictureBoxDatumMo"
        Me.PictureBoxDatumMo.RightToLeft = CType(resources.GetObject("PictureBoxDatumMo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxDatumMo.Size = CType(resources.GetObject("PictureBoxDatumMo.Size"), System.Drawing.Size)
        Me.PictureBoxDatumMo.SizeMode = CType(resources.GetObject("PictureBoxDatumMo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxDatumMo.TabIndex = CType(resources.GetObject("PictureBoxDatumMo.TabIndex"), Integer)
        Me.PictureBoxDatumMo.TabStop = False
        Me.PictureBoxDatumMo.Text = resources.GetString("PictureBoxDatumMo.Text")
        Me.PictureBoxDatumMo.Visible = CType(resources.GetObject("PictureBoxDatumMo.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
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
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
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
        '
        'CheckBoxTermin
        '
        Me.CheckBoxTermin.AccessibleDescription = resources.GetString("CheckBoxTermin.AccessibleDescription")
        Me.CheckBoxTermin.AccessibleName = resources.GetString("CheckBoxTermin.AccessibleName")
        Me.CheckBoxTermin.Anchor = CType(resources.GetObject("CheckBoxTermin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTermin.Appearance = CType(resources.GetObject("CheckBoxTermin.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTermin.BackgroundImage = CType(resources.GetObject("CheckBoxTermin.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTermin.CheckAlign = CType(resources.GetObject("CheckBoxTermin.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTermin.Dock = CType(resources.GetObject("CheckBoxTermin.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTermin.Enabled = CType(resources.GetObject("CheckBoxTermin.Enabled"), Boolean)
        Me.CheckBoxTermin.FlatStyle = CType(resources.GetObject("CheckBoxTermin.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTermin.Font = CType(resources.GetObject("CheckBoxTermin.Font"), System.Drawing.Font)
        Me.CheckBoxTermin.Image = CType(resources.GetObject("CheckBoxTermin.Image"), System.Drawing.Image)
        Me.CheckBoxTermin.ImageAlign = CType(resources.GetObject("CheckBoxTermin.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTermin.ImageIndex = CType(resources.GetObject("CheckBoxTermin.ImageIndex"), Integer)
        Me.CheckBoxTermin.ImeMode = CType(resources.GetObject("CheckBoxTermin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTermin.Location = CType(resources.GetObject("CheckBoxTermin.Location"), System.Drawing.Point)
        Me.CheckBoxTermin.Name = "CheckBoxTermin"
        Me.CheckBoxTermin.RightToLeft = CType(resources.GetObject("CheckBoxTermin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTermin.Size = CType(resources.GetObject("CheckBoxTermin.Size"), System.Drawing.Size)
        Me.CheckBoxTermin.TabIndex = CType(resources.GetObject("CheckBoxTermin.TabIndex"), Integer)
        Me.CheckBoxTermin.Text = resources.GetString("CheckBoxTermin.Text")
        Me.CheckBoxTermin.TextAlign = CType(resources.GetObject("CheckBoxTermin.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTermin.Visible = CType(resources.GetObject("CheckBoxTermin.Visible"), Boolean)
        '
        'CheckBoxDatum
        '
        Me.CheckBoxDatum.AccessibleDescription = resources.GetString("CheckBoxDatum.AccessibleDescription")
        Me.CheckBoxDatum.AccessibleName = resources.GetString("CheckBoxDatum.AccessibleName")
        Me.CheckBoxDatum.Anchor = CType(resources.GetObject("CheckBoxDatum.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDatum.Appearance = CType(resources.GetObject("CheckBoxDatum.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxDatum.BackgroundImage = CType(resources.GetObject("CheckBoxDatum.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxDatum.CheckAlign = CType(resources.GetObject("CheckBoxDatum.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDatum.Dock = CType(resources.GetObject("CheckBoxDatum.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxDatum.Enabled = CType(resources.GetObject("CheckBoxDatum.Enabled"), Boolean)
        Me.CheckBoxDatum.FlatStyle = CType(resources.GetObject("CheckBoxDatum.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxDatum.Font = CType(resources.GetObject("CheckBoxDatum.Font"), System.Drawing.Font)
        Me.CheckBoxDatum.Image = CType(resources.GetObject("CheckBoxDatum.Image"), System.Drawing.Image)
        Me.CheckBoxDatum.ImageAlign = CType(resources.GetObject("CheckBoxDatum.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDatum.ImageIndex = CType(resources.GetObject("CheckBoxDatum.ImageIndex"), Integer)
        Me.CheckBoxDatum.ImeMode = CType(resources.GetObject("CheckBoxDatum.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxDatum.Location = CType(resources.GetObject("CheckBoxDatum.Location"), System.Drawing.Point)
        Me.CheckBoxDatum.Name = "CheckBoxDatum"
        Me.CheckBoxDatum.RightToLeft = CType(resources.GetObject("CheckBoxDatum.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxDatum.Size = CType(resources.GetObject("CheckBoxDatum.Size"), System.Drawing.Size)
        Me.CheckBoxDatum.TabIndex = CType(resources.GetObject("CheckBoxDatum.TabIndex"), Integer)
        Me.CheckBoxDatum.Text = resources.GetString("CheckBoxDatum.Text")
        Me.CheckBoxDatum.TextAlign = CType(resources.GetObject("CheckBoxDatum.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDatum.Visible = CType(resources.GetObject("CheckBoxDatum.Visible"), Boolean)
        '
        'PictureBoxKalender
        '
        Me.PictureBoxKalender.AccessibleDescription = resources.GetString("PictureBoxKalender.AccessibleDescription")
        Me.PictureBoxKalender.AccessibleName = resources.GetString("PictureBoxKalender.AccessibleName")
        Me.PictureBoxKalender.Anchor = CType(resources.GetObject("PictureBoxKalender.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxKalender.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxKalender.BackgroundImage = CType(resources.GetObject("PictureBoxKalender.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxKalender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxKalender.Dock = CType(resources.GetObject("PictureBoxKalender.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxKalender.Enabled = CType(resources.GetObject("PictureBoxKalender.Enabled"), Boolean)
        Me.PictureBoxKalender.Font = CType(resources.GetObject("PictureBoxKalender.Font"), System.Drawing.Font)
        Me.PictureBoxKalender.Image = CType(resources.GetObject("PictureBoxKalender.Image"), System.Drawing.Image)
        Me.PictureBoxKalender.ImeMode = CType(resources.GetObject("PictureBoxKalender.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxKalender.Location = CType(resources.GetObject("PictureBoxKalender.Location"), System.Drawing.Point)
        Me.PictureBoxKalender.Name = "PictureBoxKalender"
        Me.PictureBoxKalender.RightToLeft = CType(resources.GetObject("PictureBoxKalender.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxKalender.Size = CType(resources.GetObject("PictureBoxKalender.Size"), System.Drawing.Size)
        Me.PictureBoxKalender.SizeMode = CType(resources.GetObject("PictureBoxKalender.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxKalender.TabIndex = CType(resources.GetObject("PictureBoxKalender.TabIndex"), Integer)
        Me.PictureBoxKalender.TabStop = False
        Me.PictureBoxKalender.Text = resources.GetString("PictureBoxKalender.Text")
        Me.PictureBoxKalender.Visible = CType(resources.GetObject("PictureBoxKalender.Visible"), Boolean)
        '
        'CheckBoxKalender
        '
        Me.CheckBoxKalender.AccessibleDescription = resources.GetString("CheckBoxKalender.AccessibleDescription")
        Me.CheckBoxKalender.AccessibleName = resources.GetString("CheckBoxKalender.AccessibleName")
        Me.CheckBoxKalender.Anchor = CType(resources.GetObject("CheckBoxKalender.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxKalender.Appearance = CType(resources.GetObject("CheckBoxKalender.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxKalender.BackgroundImage = CType(resources.GetObject("CheckBoxKalender.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxKalender.CheckAlign = CType(resources.GetObject("CheckBoxKalender.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKalender.Dock = CType(resources.GetObject("CheckBoxKalender.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxKalender.Enabled = CType(resources.GetObject("CheckBoxKalender.Enabled"), Boolean)
        Me.CheckBoxKalender.FlatStyle = CType(resources.GetObject("CheckBoxKalender.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxKalender.Font = CType(resources.GetObject("CheckBoxKalender.Font"), System.Drawing.Font)
        Me.CheckBoxKalender.Image = CType(resources.GetObject("CheckBoxKalender.Image"), System.Drawing.Image)
        Me.CheckBoxKalender.ImageAlign = CType(resources.GetObject("CheckBoxKalender.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKalender.ImageIndex = CType(resources.GetObject("CheckBoxKalender.ImageIndex"), Integer)
        Me.CheckBoxKalender.ImeMode = CType(resources.GetObject("CheckBoxKalender.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxKalender.Location = CType(resources.GetObject("CheckBoxKalender.Location"), System.Drawing.Point)
        Me.CheckBoxKalender.Name = "CheckBoxKalender"
        Me.CheckBoxKalender.RightToLeft = CType(resources.GetObject("CheckBoxKalender.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxKalender.Size = CType(resources.GetObject("CheckBoxKalender.Size"), System.Drawing.Size)
        Me.CheckBoxKalender.TabIndex = CType(resources.GetObject("CheckBoxKalender.TabIndex"), Integer)
        Me.CheckBoxKalender.Text = resources.GetString("CheckBoxKalender.Text")
        Me.CheckBoxKalender.TextAlign = CType(resources.GetObject("CheckBoxKalender.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKalender.Visible = CType(resources.GetObject("CheckBoxKalender.Visible"), Boolean)
        '
        'PictureBoxMonat
        '
        Me.PictureBoxMonat.AccessibleDescription = resources.GetString("PictureBoxMonat.AccessibleDescription")
        Me.PictureBoxMonat.AccessibleName = resources.GetString("PictureBoxMonat.AccessibleName")
        Me.PictureBoxMonat.Anchor = CType(resources.GetObject("PictureBoxMonat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxMonat.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxMonat.BackgroundImage = CType(resources.GetObject("PictureBoxMonat.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxMonat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxMonat.Dock = CType(resources.GetObject("PictureBoxMonat.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxMonat.Enabled = CType(resources.GetObject("PictureBoxMonat.Enabled"), Boolean)
        Me.PictureBoxMonat.Font = CType(resources.GetObject("PictureBoxMonat.Font"), System.Drawing.Font)
        Me.PictureBoxMonat.Image = CType(resources.GetObject("PictureBoxMonat.Image"), System.Drawing.Image)
        Me.PictureBoxMonat.ImeMode = CType(resources.GetObject("PictureBoxMonat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxMonat.Location = CType(resources.GetObject("PictureBoxMonat.Location"), System.Drawing.Point)
        Me.PictureBoxMonat.Name = "PictureBoxMonat"
        Me.PictureBoxMonat.RightToLeft = CType(resources.GetObject("PictureBoxMonat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxMonat.Size = CType(resources.GetObject("PictureBoxMonat.Size"), System.Drawing.Size)
        Me.PictureBoxMonat.SizeMode = CType(resources.GetObject("PictureBoxMonat.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxMonat.TabIndex = CType(resources.GetObject("PictureBoxMonat.TabIndex"), Integer)
        Me.PictureBoxMonat.TabStop = False
        Me.PictureBoxMonat.Text = resources.GetString("PictureBoxMonat.Text")
        Me.PictureBoxMonat.Visible = CType(resources.GetObject("PictureBoxMonat.Visible"), Boolean)
        '
        'CheckBoxMonat
        '
        Me.CheckBoxMonat.AccessibleDescription = resources.GetString("CheckBoxMonat.AccessibleDescription")
        Me.CheckBoxMonat.AccessibleName = resources.GetString("CheckBoxMonat.AccessibleName")
        Me.CheckBoxMonat.Anchor = CType(resources.GetObject("CheckBoxMonat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMonat.Appearance = CType(resources.GetObject("CheckBoxMonat.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxMonat.BackgroundImage = CType(resources.GetObject("CheckBoxMonat.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxMonat.CheckAlign = CType(resources.GetObject("CheckBoxMonat.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMonat.Dock = CType(resources.GetObject("CheckBoxMonat.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxMonat.Enabled = CType(resources.GetObject("CheckBoxMonat.Enabled"), Boolean)
        Me.CheckBoxMonat.FlatStyle = CType(resources.GetObject("CheckBoxMonat.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxMonat.Font = CType(resources.GetObject("CheckBoxMonat.Font"), System.Drawing.Font)
        Me.CheckBoxMonat.Image = CType(resources.GetObject("CheckBoxMonat.Image"), System.Drawing.Image)
        Me.CheckBoxMonat.ImageAlign = CType(resources.GetObject("CheckBoxMonat.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMonat.ImageIndex = CType(resources.GetObject("CheckBoxMonat.ImageIndex"), Integer)
        Me.CheckBoxMonat.ImeMode = CType(resources.GetObject("CheckBoxMonat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxMonat.Location = CType(resources.GetObject("CheckBoxMonat.Location"), System.Drawing.Point)
        Me.CheckBoxMonat.Name = "CheckBoxMonat"
        Me.CheckBoxMonat.RightToLeft = CType(resources.GetObject("CheckBoxMonat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxMonat.Size = CType(resources.GetObject("CheckBoxMonat.Size"), System.Drawing.Size)
        Me.CheckBoxMonat.TabIndex = CType(resources.GetObject("CheckBoxMonat.TabIndex"), Integer)
        Me.CheckBoxMonat.Text = resources.GetString("CheckBoxMonat.Text")
        Me.CheckBoxMonat.TextAlign = CType(resources.GetObject("CheckBoxMonat.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMonat.Visible = CType(resources.GetObject("CheckBoxMonat.Visible"), Boolean)
        '
        'PictureBoxHintergrund
        '
        Me.PictureBoxHintergrund.AccessibleDescription = resources.GetString("PictureBoxHintergrund.AccessibleDescription")
        Me.PictureBoxHintergrund.AccessibleName = resources.GetString("PictureBoxHintergrund.AccessibleName")
        Me.PictureBoxHintergrund.Anchor = CType(resources.GetObject("PictureBoxHintergrund.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxHintergrund.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxHintergrund.BackgroundImage = CType(resources.GetObject("PictureBoxHintergrund.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxHintergrund.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxHintergrund.Dock = CType(resources.GetObject("PictureBoxHintergrund.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxHintergrund.Enabled = CType(resources.GetObject("PictureBoxHintergrund.Enabled"), Boolean)
        Me.PictureBoxHintergrund.Font = CType(resources.GetObject("PictureBoxHintergrund.Font"), System.Drawing.Font)
        Me.PictureBoxHintergrund.Image = CType(resources.GetObject("PictureBoxHintergrund.Image"), System.Drawing.Image)
        Me.PictureBoxHintergrund.ImeMode = CType(resources.GetObject("PictureBoxHintergrund.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxHintergrund.Location = CType(resources.GetObject("PictureBoxHintergrund.Location"), System.Drawing.Point)
        Me.PictureBoxHintergrund.Name = "PictureBoxHintergrund"
        Me.PictureBoxHintergrund.RightToLeft = CType(resources.GetObject("PictureBoxHintergrund.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxHintergrund.Size = CType(resources.GetObject("PictureBoxHintergrund.Size"), System.Drawing.Size)
        Me.PictureBoxHintergrund.SizeMode = CType(resources.GetObject("PictureBoxHintergrund.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxHintergrund.TabIndex = CType(resources.GetObject("PictureBoxHintergrund.TabIndex"), Integer)
        Me.PictureBoxHintergrund.TabStop = False
        Me.PictureBoxHintergrund.Text = resources.GetString("PictureBoxHintergrund.Text")
        Me.PictureBoxHintergrund.Visible = CType(resources.GetObject("PictureBoxHintergrund.Visible"), Boolean)
        '
        'CheckBoxHintergrund
        '
        Me.CheckBoxHintergrund.AccessibleDescription = resources.GetString("CheckBoxHintergrund.AccessibleDescription")
        Me.CheckBoxHintergrund.AccessibleName = resources.GetString("CheckBoxHintergrund.AccessibleName")
        Me.CheckBoxHintergrund.Anchor = CType(resources.GetObject("CheckBoxHintergrund.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHintergrund.Appearance = CType(resources.GetObject("CheckBoxHintergrund.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxHintergrund.BackgroundImage = CType(resources.GetObject("CheckBoxHintergrund.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxHintergrund.CheckAlign = CType(resources.GetObject("CheckBoxHintergrund.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxHintergrund.Dock = CType(resources.GetObject("CheckBoxHintergrund.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxHintergrund.Enabled = CType(resources.GetObject("CheckBoxHintergrund.Enabled"), Boolean)
        Me.CheckBoxHintergrund.FlatStyle = CType(resources.GetObject("CheckBoxHintergrund.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxHintergrund.Font = CType(resources.GetObject("CheckBoxHintergrund.Font"), System.Drawing.Font)
        Me.CheckBoxHintergrund.Image = CType(resources.GetObject("CheckBoxHintergrund.Image"), System.Drawing.Image)
        Me.CheckBoxHintergrund.ImageAlign = CType(resources.GetObject("CheckBoxHintergrund.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxHintergrund.ImageIndex = CType(resources.GetObject("CheckBoxHintergrund.ImageIndex"), Integer)
        Me.CheckBoxHintergrund.ImeMode = CType(resources.GetObject("CheckBoxHintergrund.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxHintergrund.Location = CType(resources.GetObject("CheckBoxHintergrund.Location"), System.Drawing.Point)
        Me.CheckBoxHintergrund.Name = "CheckBoxHintergrund"
        Me.CheckBoxHintergrund.RightToLeft = CType(resources.GetObject("CheckBoxHintergrund.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxHintergrund.Size = CType(resources.GetObject("CheckBoxHintergrund.Size"), System.Drawing.Size)
        Me.CheckBoxHintergrund.TabIndex = CType(resources.GetObject("CheckBoxHintergrund.TabIndex"), Integer)
        Me.CheckBoxHintergrund.Text = resources.GetString("CheckBoxHintergrund.Text")
        Me.CheckBoxHintergrund.TextAlign = CType(resources.GetObject("CheckBoxHintergrund.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxHintergrund.Visible = CType(resources.GetObject("CheckBoxHintergrund.Visible"), Boolean)
        '
        'TrackBarZahlWochentag
        '
        Me.TrackBarZahlWochentag.AccessibleDescription = resources.GetString("TrackBarZahlWochentag.AccessibleDescription")
        Me.TrackBarZahlWochentag.AccessibleName = resources.GetString("TrackBarZahlWochentag.AccessibleName")
        Me.TrackBarZahlWochentag.Anchor = CType(resources.GetObject("TrackBarZahlWochentag.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarZahlWochentag.BackgroundImage = CType(resources.GetObject("TrackBarZahlWochentag.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarZahlWochentag.Dock = CType(resources.GetObject("TrackBarZahlWochentag.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarZahlWochentag.Enabled = CType(resources.GetObject("TrackBarZahlWochentag.Enabled"), Boolean)
        Me.TrackBarZahlWochentag.Font = CType(resources.GetObject("TrackBarZahlWochentag.Font"), System.Drawing.Font)
        Me.TrackBarZahlWochentag.ImeMode = CType(resources.GetObject("TrackBarZahlWochentag.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarZahlWochentag.Location = CType(resources.GetObject("TrackBarZahlWochentag.Location"), System.Drawing.Point)
        Me.TrackBarZahlWochentag.Maximum = 100
        Me.TrackBarZahlWochentag.Name = "TrackBarZahlWochentag"
        Me.TrackBarZahlWochentag.Orientation = CType(resources.GetObject("TrackBarZahlWochentag.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarZahlWochentag.RightToLeft = CType(resources.GetObject("TrackBarZahlWochentag.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarZahlWochentag.Size = CType(resources.GetObject("TrackBarZahlWochentag.Size"), System.Drawing.Size)
        Me.TrackBarZahlWochentag.TabIndex = CType(resources.GetObject("TrackBarZahlWochentag.TabIndex"), Integer)
        Me.TrackBarZahlWochentag.Text = resources.GetString("TrackBarZahlWochentag.Text")
        Me.TrackBarZahlWochentag.TickFrequency = 10
        Me.TrackBarZahlWochentag.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.TrackBarZahlWochentag.Value = 10
        Me.TrackBarZahlWochentag.Visible = CType(resources.GetObject("TrackBarZahlWochentag.Visible"), Boolean)
        '
        'TrackBarMonat
        '
        Me.TrackBarMonat.AccessibleDescription = resources.GetString("TrackBarMonat.AccessibleDescription")
        Me.TrackBarMonat.AccessibleName = resources.GetString("TrackBarMonat.AccessibleName")
        Me.TrackBarMonat.Anchor = CType(resources.GetObject("TrackBarMonat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarMonat.BackgroundImage = CType(resources.GetObject("TrackBarMonat.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarMonat.Dock = CType(resources.GetObject("TrackBarMonat.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarMonat.Enabled = CType(resources.GetObject("TrackBarMonat.Enabled"), Boolean)
        Me.TrackBarMonat.Font = CType(resources.GetObject("TrackBarMonat.Font"), System.Drawing.Font)
        Me.TrackBarMonat.ImeMode = CType(resources.GetObject("TrackBarMonat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarMonat.Location = CType(resources.GetObject("TrackBarMonat.Location"), System.Drawing.Point)
        Me.TrackBarMonat.Maximum = 50
        Me.TrackBarMonat.Minimum = 1
        Me.TrackBarMonat.Name = "TrackBarMonat"
        Me.TrackBarMonat.Orientation = CType(resources.GetObject("TrackBarMonat.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarMonat.RightToLeft = CType(resources.GetObject("TrackBarMonat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarMonat.Size = CType(resources.GetObject("TrackBarMonat.Size"), System.Drawing.Size)
        Me.TrackBarMonat.TabIndex = CType(resources.GetObject("TrackBarMonat.TabIndex"), Integer)
        Me.TrackBarMonat.Text = resources.GetString("TrackBarMonat.Text")
        Me.TrackBarMonat.TickFrequency = 10
        Me.TrackBarMonat.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.TrackBarMonat.Value = 10
        Me.TrackBarMonat.Visible = CType(resources.GetObject("TrackBarMonat.Visible"), Boolean)
        '
        'TrackBarKalender
        '
        Me.TrackBarKalender.AccessibleDescription = resources.GetString("TrackBarKalender.AccessibleDescription")
        Me.TrackBarKalender.AccessibleName = resources.GetString("TrackBarKalender.AccessibleName")
        Me.TrackBarKalender.Anchor = CType(resources.GetObject("TrackBarKalender.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarKalender.BackgroundImage = CType(resources.GetObject("TrackBarKalender.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarKalender.Dock = CType(resources.GetObject("TrackBarKalender.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarKalender.Enabled = CType(resources.GetObject("TrackBarKalender.Enabled"), Boolean)
        Me.TrackBarKalender.Font = CType(resources.GetObject("TrackBarKalender.Font"), System.Drawing.Font)
        Me.TrackBarKalender.ImeMode = CType(resources.GetObject("TrackBarKalender.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarKalender.Location = CType(resources.GetObject("TrackBarKalender.Location"), System.Drawing.Point)
        Me.TrackBarKalender.Maximum = 40
        Me.TrackBarKalender.Name = "TrackBarKalender"
        Me.TrackBarKalender.Orientation = CType(resources.GetObject("TrackBarKalender.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarKalender.RightToLeft = CType(resources.GetObject("TrackBarKalender.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarKalender.Size = CType(resources.GetObject("TrackBarKalender.Size"), System.Drawing.Size)
        Me.TrackBarKalender.TabIndex = CType(resources.GetObject("TrackBarKalender.TabIndex"), Integer)
        Me.TrackBarKalender.Text = resources.GetString("TrackBarKalender.Text")
        Me.TrackBarKalender.TickFrequency = 10
        Me.TrackBarKalender.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.TrackBarKalender.Value = 10
        Me.TrackBarKalender.Visible = CType(resources.GetObject("TrackBarKalender.Visible"), Boolean)
        '
        'FrmEinstKalenderRahmen
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBoxFrames)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstKalenderRahmen"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBoxFrames.ResumeLayout(False)
        CType(Me.TrackBarTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarDateWeekday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarZahlWochentag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarMonat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKalender, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
