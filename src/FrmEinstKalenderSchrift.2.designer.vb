Partial Public Class FrmEinstKalenderSchrift
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstKalenderSchrift))
        Me.PictureBoxDatumSo = New System.Windows.Forms.PictureBox()
        Me.PictureBoxDatumSa = New System.Windows.Forms.PictureBox()
        Me.PictureBoxDatumMo = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBoxWochentagSo = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWochentagSa = New System.Windows.Forms.PictureBox()
        Me.PictureBoxWochentagMo = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBoxTermin = New System.Windows.Forms.PictureBox()
        Me.CheckBoxTermin = New System.Windows.Forms.CheckBox()
        Me.TrackBarTermin = New System.Windows.Forms.TrackBar()
        Me.CheckBoxWochentag = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZahl = New System.Windows.Forms.CheckBox()
        Me.PictureBoxSchriftMonat = New System.Windows.Forms.PictureBox()
        Me.CheckBoxSchriftMonat = New System.Windows.Forms.CheckBox()
        Me.TrackBarSchriftMonat = New System.Windows.Forms.TrackBar()
        Me.TrackBarZahl = New System.Windows.Forms.TrackBar()
        Me.TrackBarWochentag = New System.Windows.Forms.TrackBar()
        Me.GroupBoxSchriften = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBoxTitle = New System.Windows.Forms.PictureBox()
        Me.CheckBoxTitle = New System.Windows.Forms.CheckBox()
        Me.TrackBarTitle = New System.Windows.Forms.TrackBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBoxHoliday = New System.Windows.Forms.PictureBox()
        Me.CheckBoxHoliday = New System.Windows.Forms.CheckBox()
        Me.TrackBarHoliday = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBoxWeek = New System.Windows.Forms.PictureBox()
        Me.CheckBoxWeek = New System.Windows.Forms.CheckBox()
        Me.TrackBarWeek = New System.Windows.Forms.TrackBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TrackBarCHoliday = New System.Windows.Forms.TrackBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TrackBarCWeek = New System.Windows.Forms.TrackBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TrackBarCTerm = New System.Windows.Forms.TrackBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TrackBarCWeekday = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TrackBarCDate = New System.Windows.Forms.TrackBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TrackBarCMonth = New System.Windows.Forms.TrackBar()
        CType(Me.TrackBarTermin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarSchriftMonat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarZahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarWochentag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSchriften.SuspendLayout()
        CType(Me.TrackBarTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBarCHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCWeekday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        'PictureBoxWochentagSo
        '
        Me.PictureBoxWochentagSo.AccessibleDescription = resources.GetString("PictureBoxWochentagSo.AccessibleDescription")
        Me.PictureBoxWochentagSo.AccessibleName = resources.GetString("PictureBoxWochentagSo.AccessibleName")
        Me.PictureBoxWochentagSo.Anchor = CType(resources.GetObject("PictureBoxWochentagSo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxWochentagSo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxWochentagSo.BackgroundImage = CType(resources.GetObject("PictureBoxWochentagSo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxWochentagSo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxWochentagSo.Dock = CType(resources.GetObject("PictureBoxWochentagSo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxWochentagSo.Enabled = CType(resources.GetObject("PictureBoxWochentagSo.Enabled"), Boolean)
        Me.PictureBoxWochentagSo.Font = CType(resources.GetObject("PictureBoxWochentagSo.Font"), System.Drawing.Font)
        Me.PictureBoxWochentagSo.Image = CType(resources.GetObject("PictureBoxWochentagSo.Image"), System.Drawing.Image)
        Me.PictureBoxWochentagSo.ImeMode = CType(resources.GetObject("PictureBoxWochentagSo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxWochentagSo.Location = CType(resources.GetObject("PictureBoxWochentagSo.Location"), System.Drawing.Point)
        Me.PictureBoxWochentagSo.Name = "PictureBoxWochentagSo"
        Me.PictureBoxWochentagSo.RightToLeft = CType(resources.GetObject("PictureBoxWochentagSo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxWochentagSo.Size = CType(resources.GetObject("PictureBoxWochentagSo.Size"), System.Drawing.Size)
        Me.PictureBoxWochentagSo.SizeMode = CType(resources.GetObject("PictureBoxWochentagSo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxWochentagSo.TabIndex = CType(resources.GetObject("PictureBoxWochentagSo.TabIndex"), Integer)
        Me.PictureBoxWochentagSo.TabStop = False
        Me.PictureBoxWochentagSo.Text = resources.GetString("PictureBoxWochentagSo.Text")
        Me.PictureBoxWochentagSo.Visible = CType(resources.GetObject("PictureBoxWochentagSo.Visible"), Boolean)
        '
        'PictureBoxWochentagSa
        '
        Me.PictureBoxWochentagSa.AccessibleDescription = resources.GetString("PictureBoxWochentagSa.AccessibleDescription")
        Me.PictureBoxWochentagSa.AccessibleName = resources.GetString("PictureBoxWochentagSa.AccessibleName")
        Me.PictureBoxWochentagSa.Anchor = CType(resources.GetObject("PictureBoxWochentagSa.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxWochentagSa.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxWochentagSa.BackgroundImage = CType(resources.GetObject("PictureBoxWochentagSa.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxWochentagSa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxWochentagSa.Dock = CType(resources.GetObject("PictureBoxWochentagSa.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxWochentagSa.Enabled = CType(resources.GetObject("PictureBoxWochentagSa.Enabled"), Boolean)
        Me.PictureBoxWochentagSa.Font = CType(resources.GetObject("PictureBoxWochentagSa.Font"), System.Drawing.Font)
        Me.PictureBoxWochentagSa.Image = CType(resources.GetObject("PictureBoxWochentagSa.Image"), System.Drawing.Image)
        Me.PictureBoxWochentagSa.ImeMode = CType(resources.GetObject("PictureBoxWochentagSa.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxWochentagSa.Location = CType(resources.GetObject("PictureBoxWochentagSa.Location"), System.Drawing.Point)
        Me.PictureBoxWochentagSa.Name = "PictureBoxWochentagSa"
        Me.PictureBoxWochentagSa.RightToLeft = CType(resources.GetObject("PictureBoxWochentagSa.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxWochentagSa.Size = CType(resources.GetObject("PictureBoxWochentagSa.Size"), System.Drawing.Size)
        Me.PictureBoxWochentagSa.SizeMode = CType(resources.GetObject("PictureBoxWochentagSa.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxWochentagSa.TabIndex = CType(resources.GetObject("PictureBoxWochentagSa.TabIndex"), Integer)
        Me.PictureBoxWochentagSa.TabStop = False
        Me.PictureBoxWochentagSa.Text = resources.GetString("PictureBoxWochentagSa.Text")
        Me.PictureBoxWochentagSa.Visible = CType(resources.GetObject("PictureBoxWochentagSa.Visible"), Boolean)
        '
        'PictureBoxWochentagMo
        '
        Me.PictureBoxWochentagMo.AccessibleDescription = resources.GetString("PictureBoxWochentagMo.AccessibleDescription")
        Me.PictureBoxWochentagMo.AccessibleName = resources.GetString("PictureBoxWochentagMo.AccessibleName")
        Me.PictureBoxWochentagMo.Anchor = CType(resources.GetObject("PictureBoxWochentagMo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxWochentagMo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxWochentagMo.BackgroundImage = CType(resources.GetObject("PictureBoxWochentagMo.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxWochentagMo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxWochentagMo.Dock = CType(resources.GetObject("PictureBoxWochentagMo.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxWochentagMo.Enabled = CType(resources.GetObject("PictureBoxWochentagMo.Enabled"), Boolean)
        Me.PictureBoxWochentagMo.Font = CType(resources.GetObject("PictureBoxWochentagMo.Font"), System.Drawing.Font)
        Me.PictureBoxWochentagMo.Image = CType(resources.GetObject("PictureBoxWochentagMo.Image"), System.Drawing.Image)
        Me.PictureBoxWochentagMo.ImeMode = CType(resources.GetObject("PictureBoxWochentagMo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxWochentagMo.Location = CType(resources.GetObject("PictureBoxWochentagMo.Location"), System.Drawing.Point)
        Me.PictureBoxWochentagMo.Name = "PictureBoxWochentagMo"
        Me.PictureBoxWochentagMo.RightToLeft = CType(resources.GetObject("PictureBoxWochentagMo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxWochentagMo.Size = CType(resources.GetObject("PictureBoxWochentagMo.Size"), System.Drawing.Size)
        Me.PictureBoxWochentagMo.SizeMode = CType(resources.GetObject("PictureBoxWochentagMo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxWochentagMo.TabIndex = CType(resources.GetObject("PictureBoxWochentagMo.TabIndex"), Integer)
        Me.PictureBoxWochentagMo.TabStop = False
        Me.PictureBoxWochentagMo.Text = resources.GetString("PictureBoxWochentagMo.Text")
        Me.PictureBoxWochentagMo.Visible = CType(resources.GetObject("PictureBoxWochentagMo.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        'PictureBoxTermin
        '
        Me.PictureBoxTermin.AccessibleDescription = resources.GetString("PictureBoxTermin.AccessibleDescription")
        Me.PictureBoxTermin.AccessibleName = resources.GetString("PictureBoxTermin.AccessibleName")
        Me.PictureBoxTermin.Anchor = CType(resources.GetObject("PictureBoxTermin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTermin.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTermin.BackgroundImage = CType(resources.GetObject("PictureBoxTermin.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTermin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTermin.Dock = CType(resources.GetObject("PictureBoxTermin.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTermin.Enabled = CType(resources.GetObject("PictureBoxTermin.Enabled"), Boolean)
        Me.PictureBoxTermin.Font = CType(resources.GetObject("PictureBoxTermin.Font"), System.Drawing.Font)
        Me.PictureBoxTermin.Image = CType(resources.GetObject("PictureBoxTermin.Image"), System.Drawing.Image)
        Me.PictureBoxTermin.ImeMode = CType(resources.GetObject("PictureBoxTermin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTermin.Location = CType(resources.GetObject("PictureBoxTermin.Location"), System.Drawing.Point)
        Me.PictureBoxTermin.Name = "PictureBoxTermin"
        Me.PictureBoxTermin.RightToLeft = CType(resources.GetObject("PictureBoxTermin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTermin.Size = CType(resources.GetObject("PictureBoxTermin.Size"), System.Drawing.Size)
        Me.PictureBoxTermin.SizeMode = CType(resources.GetObject("PictureBoxTermin.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTermin.TabIndex = CType(resources.GetObject("PictureBoxTermin.TabIndex"), Integer)
        Me.PictureBoxTermin.TabStop = False
        Me.PictureBoxTermin.Text = resources.GetString("PictureBoxTermin.Text")
        Me.PictureBoxTermin.Visible = CType(resources.GetObject("PictureBoxTermin.Visible"), Boolean)
        '
        'CheckBoxTermin
        '
        Me.CheckBoxTermin.AccessibleDescription = resources.GetString("CheckBoxTermin.AccessibleDescription")
        Me.CheckBoxTermin.AccessibleName = resources.GetString("CheckBoxTermin.AccessibleName")
        Me.CheckBoxTermin.Anchor = CType(resources.GetObject("CheckBoxTermin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTermin.Appearance = CType(resources.GetObject("CheckBoxTermin.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTermin.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        'TrackBarTermin
        '
        Me.TrackBarTermin.AccessibleDescription = resources.GetString("TrackBarTermin.AccessibleDescription")
        Me.TrackBarTermin.AccessibleName = resources.GetString("TrackBarTermin.AccessibleName")
        Me.TrackBarTermin.Anchor = CType(resources.GetObject("TrackBarTermin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarTermin.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarTermin.BackgroundImage = CType(resources.GetObject("TrackBarTermin.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarTermin.Dock = CType(resources.GetObject("TrackBarTermin.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarTermin.Enabled = CType(resources.GetObject("TrackBarTermin.Enabled"), Boolean)
        Me.TrackBarTermin.Font = CType(resources.GetObject("TrackBarTermin.Font"), System.Drawing.Font)
        Me.TrackBarTermin.ImeMode = CType(resources.GetObject("TrackBarTermin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarTermin.Location = CType(resources.GetObject("TrackBarTermin.Location"), System.Drawing.Point)
        Me.TrackBarTermin.Maximum = 190
        Me.TrackBarTermin.Minimum = 5
        Me.TrackBarTermin.Name = "TrackBarTermin"
        Me.TrackBarTermin.Orientation = CType(resources.GetObject("TrackBarTermin.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarTermin.RightToLeft = CType(resources.GetObject("TrackBarTermin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarTermin.Size = CType(resources.GetObject("TrackBarTermin.Size"), System.Drawing.Size)
        Me.TrackBarTermin.TabIndex = CType(resources.GetObject("TrackBarTermin.TabIndex"), Integer)
        Me.TrackBarTermin.Text = resources.GetString("TrackBarTermin.Text")
        Me.TrackBarTermin.TickFrequency = 30
        Me.TrackBarTermin.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarTermin.Value = 10
        Me.TrackBarTermin.Visible = CType(resources.GetObject("TrackBarTermin.Visible"), Boolean)
        '
        'CheckBoxWochentag
        '
        Me.CheckBoxWochentag.AccessibleDescription = resources.GetString("CheckBoxWochentag.AccessibleDescription")
        Me.CheckBoxWochentag.AccessibleName = resources.GetString("CheckBoxWochentag.AccessibleName")
        Me.CheckBoxWochentag.Anchor = CType(resources.GetObject("CheckBoxWochentag.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWochentag.Appearance = CType(resources.GetObject("CheckBoxWochentag.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxWochentag.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxWochentag.BackgroundImage = CType(resources.GetObject("CheckBoxWochentag.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxWochentag.CheckAlign = CType(resources.GetObject("CheckBoxWochentag.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWochentag.Dock = CType(resources.GetObject("CheckBoxWochentag.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxWochentag.Enabled = CType(resources.GetObject("CheckBoxWochentag.Enabled"), Boolean)
        Me.CheckBoxWochentag.FlatStyle = CType(resources.GetObject("CheckBoxWochentag.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxWochentag.Font = CType(resources.GetObject("CheckBoxWochentag.Font"), System.Drawing.Font)
        Me.CheckBoxWochentag.Image = CType(resources.GetObject("CheckBoxWochentag.Image"), System.Drawing.Image)
        Me.CheckBoxWochentag.ImageAlign = CType(resources.GetObject("CheckBoxWochentag.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWochentag.ImageIndex = CType(resources.GetObject("CheckBoxWochentag.ImageIndex"), Integer)
        Me.CheckBoxWochentag.ImeMode = CType(resources.GetObject("CheckBoxWochentag.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxWochentag.Location = CType(resources.GetObject("CheckBoxWochentag.Location"), System.Drawing.Point)
        Me.CheckBoxWochentag.Name = "CheckBoxWochentag"
        Me.CheckBoxWochentag.RightToLeft = CType(resources.GetObject("CheckBoxWochentag.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxWochentag.Size = CType(resources.GetObject("CheckBoxWochentag.Size"), System.Drawing.Size)
        Me.CheckBoxWochentag.TabIndex = CType(resources.GetObject("CheckBoxWochentag.TabIndex"), Integer)
        Me.CheckBoxWochentag.Text = resources.GetString("CheckBoxWochentag.Text")
        Me.CheckBoxWochentag.TextAlign = CType(resources.GetObject("CheckBoxWochentag.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWochentag.Visible = CType(resources.GetObject("CheckBoxWochentag.Visible"), Boolean)
        '
        'CheckBoxZahl
        '
        Me.CheckBoxZahl.AccessibleDescription = resources.GetString("CheckBoxZahl.AccessibleDescription")
        Me.CheckBoxZahl.AccessibleName = resources.GetString("CheckBoxZahl.AccessibleName")
        Me.CheckBoxZahl.Anchor = CType(resources.GetObject("CheckBoxZahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxZahl.Appearance = CType(resources.GetObject("CheckBoxZahl.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxZahl.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxZahl.BackgroundImage = CType(resources.GetObject("CheckBoxZahl.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxZahl.CheckAlign = CType(resources.GetObject("CheckBoxZahl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxZahl.Dock = CType(resources.GetObject("CheckBoxZahl.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxZahl.Enabled = CType(resources.GetObject("CheckBoxZahl.Enabled"), Boolean)
        Me.CheckBoxZahl.FlatStyle = CType(resources.GetObject("CheckBoxZahl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxZahl.Font = CType(resources.GetObject("CheckBoxZahl.Font"), System.Drawing.Font)
        Me.CheckBoxZahl.Image = CType(resources.GetObject("CheckBoxZahl.Image"), System.Drawing.Image)
        Me.CheckBoxZahl.ImageAlign = CType(resources.GetObject("CheckBoxZahl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxZahl.ImageIndex = CType(resources.GetObject("CheckBoxZahl.ImageIndex"), Integer)
        Me.CheckBoxZahl.ImeMode = CType(resources.GetObject("CheckBoxZahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxZahl.Location = CType(resources.GetObject("CheckBoxZahl.Location"), System.Drawing.Point)
        Me.CheckBoxZahl.Name = "CheckBoxZahl"
        Me.CheckBoxZahl.RightToLeft = CType(resources.GetObject("CheckBoxZahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxZahl.Size = CType(resources.GetObject("CheckBoxZahl.Size"), System.Drawing.Size)
        Me.CheckBoxZahl.TabIndex = CType(resources.GetObject("CheckBoxZahl.TabIndex"), Integer)
        Me.CheckBoxZahl.Text = resources.GetString("CheckBoxZahl.Text")
        Me.CheckBoxZahl.TextAlign = CType(resources.GetObject("CheckBoxZahl.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxZahl.Visible = CType(resources.GetObject("CheckBoxZahl.Visible"), Boolean)
        '
        'PictureBoxSchriftMonat
        '
        Me.PictureBoxSchriftMonat.AccessibleDescription = resources.GetString("PictureBoxSchriftMonat.AccessibleDescription")
        Me.PictureBoxSchriftMonat.AccessibleName = resources.GetString("PictureBoxSchriftMonat.AccessibleName")
        Me.PictureBoxSchriftMonat.Anchor = CType(resources.GetObject("PictureBoxSchriftMonat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSchriftMonat.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxSchriftMonat.BackgroundImage = CType(resources.GetObject("PictureBoxSchriftMonat.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSchriftMonat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSchriftMonat.Dock = CType(resources.GetObject("PictureBoxSchriftMonat.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxSchriftMonat.Enabled = CType(resources.GetObject("PictureBoxSchriftMonat.Enabled"), Boolean)
        Me.PictureBoxSchriftMonat.Font = CType(resources.GetObject("PictureBoxSchriftMonat.Font"), System.Drawing.Font)
        Me.PictureBoxSchriftMonat.Image = CType(resources.GetObject("PictureBoxSchriftMonat.Image"), System.Drawing.Image)
        Me.PictureBoxSchriftMonat.ImeMode = CType(resources.GetObject("PictureBoxSchriftMonat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxSchriftMonat.Location = CType(resources.GetObject("PictureBoxSchriftMonat.Location"), System.Drawing.Point)
        Me.PictureBoxSchriftMonat.Name = "PictureBoxSchriftMonat"
        Me.PictureBoxSchriftMonat.RightToLeft = CType(resources.GetObject("PictureBoxSchriftMonat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxSchriftMonat.Size = CType(resources.GetObject("PictureBoxSchriftMonat.Size"), System.Drawing.Size)
        Me.PictureBoxSchriftMonat.SizeMode = CType(resources.GetObject("PictureBoxSchriftMonat.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxSchriftMonat.TabIndex = CType(resources.GetObject("PictureBoxSchriftMonat.TabIndex"), Integer)
        Me.PictureBoxSchriftMonat.TabStop = False
        Me.PictureBoxSchriftMonat.Text = resources.GetString("PictureBoxSchriftMonat.Text")
        Me.PictureBoxSchriftMonat.Visible = CType(resources.GetObject("PictureBoxSchriftMonat.Visible"), Boolean)
        '
        'CheckBoxSchriftMonat
        '
        Me.CheckBoxSchriftMonat.AccessibleDescription = resources.GetString("CheckBoxSchriftMonat.AccessibleDescription")
        Me.CheckBoxSchriftMonat.AccessibleName = resources.GetString("CheckBoxSchriftMonat.AccessibleName")
        Me.CheckBoxSchriftMonat.Anchor = CType(resources.GetObject("CheckBoxSchriftMonat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSchriftMonat.Appearance = CType(resources.GetObject("CheckBoxSchriftMonat.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxSchriftMonat.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxSchriftMonat.BackgroundImage = CType(resources.GetObject("CheckBoxSchriftMonat.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxSchriftMonat.CheckAlign = CType(resources.GetObject("CheckBoxSchriftMonat.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchriftMonat.Dock = CType(resources.GetObject("CheckBoxSchriftMonat.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxSchriftMonat.Enabled = CType(resources.GetObject("CheckBoxSchriftMonat.Enabled"), Boolean)
        Me.CheckBoxSchriftMonat.FlatStyle = CType(resources.GetObject("CheckBoxSchriftMonat.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxSchriftMonat.Font = CType(resources.GetObject("CheckBoxSchriftMonat.Font"), System.Drawing.Font)
        Me.CheckBoxSchriftMonat.Image = CType(resources.GetObject("CheckBoxSchriftMonat.Image"), System.Drawing.Image)
        Me.CheckBoxSchriftMonat.ImageAlign = CType(resources.GetObject("CheckBoxSchriftMonat.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchriftMonat.ImageIndex = CType(resources.GetObject("CheckBoxSchriftMonat.ImageIndex"), Integer)
        Me.CheckBoxSchriftMonat.ImeMode = CType(resources.GetObject("CheckBoxSchriftMonat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxSchriftMonat.Location = CType(resources.GetObject("CheckBoxSchriftMonat.Location"), System.Drawing.Point)
        Me.CheckBoxSchriftMonat.Name = "CheckBoxSchriftMonat"
        Me.CheckBoxSchriftMonat.RightToLeft = CType(resources.GetObject("CheckBoxSchriftMonat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxSchriftMonat.Size = CType(resources.GetObject("CheckBoxSchriftMonat.Size"), System.Drawing.Size)
        Me.CheckBoxSchriftMonat.TabIndex = CType(resources.GetObject("CheckBoxSchriftMonat.TabIndex"), Integer)
        Me.CheckBoxSchriftMonat.Text = resources.GetString("CheckBoxSchriftMonat.Text")
        Me.CheckBoxSchriftMonat.TextAlign = CType(resources.GetObject("CheckBoxSchriftMonat.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchriftMonat.Visible = CType(resources.GetObject("CheckBoxSchriftMonat.Visible"), Boolean)
        '
        'TrackBarSchriftMonat
        '
        Me.TrackBarSchriftMonat.AccessibleDescription = resources.GetString("TrackBarSchriftMonat.AccessibleDescription")
        Me.TrackBarSchriftMonat.AccessibleName = resources.GetString("TrackBarSchriftMonat.AccessibleName")
        Me.TrackBarSchriftMonat.Anchor = CType(resources.GetObject("TrackBarSchriftMonat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarSchriftMonat.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarSchriftMonat.BackgroundImage = CType(resources.GetObject("TrackBarSchriftMonat.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarSchriftMonat.Dock = CType(resources.GetObject("TrackBarSchriftMonat.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarSchriftMonat.Enabled = CType(resources.GetObject("TrackBarSchriftMonat.Enabled"), Boolean)
        Me.TrackBarSchriftMonat.Font = CType(resources.GetObject("TrackBarSchriftMonat.Font"), System.Drawing.Font)
        Me.TrackBarSchriftMonat.ImeMode = CType(resources.GetObject("TrackBarSchriftMonat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarSchriftMonat.Location = CType(resources.GetObject("TrackBarSchriftMonat.Location"), System.Drawing.Point)
        Me.TrackBarSchriftMonat.Maximum = 190
        Me.TrackBarSchriftMonat.Minimum = 5
        Me.TrackBarSchriftMonat.Name = "TrackBarSchriftMonat"
        Me.TrackBarSchriftMonat.Orientation = CType(resources.GetObject("TrackBarSchriftMonat.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarSchriftMonat.RightToLeft = CType(resources.GetObject("TrackBarSchriftMonat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarSchriftMonat.Size = CType(resources.GetObject("TrackBarSchriftMonat.Size"), System.Drawing.Size)
        Me.TrackBarSchriftMonat.TabIndex = CType(resources.GetObject("TrackBarSchriftMonat.TabIndex"), Integer)
        Me.TrackBarSchriftMonat.Text = resources.GetString("TrackBarSchriftMonat.Text")
        Me.TrackBarSchriftMonat.TickFrequency = 30
        Me.TrackBarSchriftMonat.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarSchriftMonat.Value = 10
        Me.TrackBarSchriftMonat.Visible = CType(resources.GetObject("TrackBarSchriftMonat.Visible"), Boolean)
        '
        'TrackBarZahl
        '
        Me.TrackBarZahl.AccessibleDescription = resources.GetString("TrackBarZahl.AccessibleDescription")
        Me.TrackBarZahl.AccessibleName = resources.GetString("TrackBarZahl.AccessibleName")
        Me.TrackBarZahl.Anchor = CType(resources.GetObject("TrackBarZahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarZahl.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarZahl.BackgroundImage = CType(resources.GetObject("TrackBarZahl.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarZahl.Dock = CType(resources.GetObject("TrackBarZahl.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarZahl.Enabled = CType(resources.GetObject("TrackBarZahl.Enabled"), Boolean)
        Me.TrackBarZahl.Font = CType(resources.GetObject("TrackBarZahl.Font"), System.Drawing.Font)
        Me.TrackBarZahl.ImeMode = CType(resources.GetObject("TrackBarZahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarZahl.Location = CType(resources.GetObject("TrackBarZahl.Location"), System.Drawing.Point)
        Me.TrackBarZahl.Maximum = 190
        Me.TrackBarZahl.Minimum = 5
        Me.TrackBarZahl.Name = "TrackBarZahl"
        Me.TrackBarZahl.Orientation = CType(resources.GetObject("TrackBarZahl.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarZahl.RightToLeft = CType(resources.GetObject("TrackBarZahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarZahl.Size = CType(resources.GetObject("TrackBarZahl.Size"), System.Drawing.Size)
        Me.TrackBarZahl.TabIndex = CType(resources.GetObject("TrackBarZahl.TabIndex"), Integer)
        Me.TrackBarZahl.Text = resources.GetString("TrackBarZahl.Text")
        Me.TrackBarZahl.TickFrequency = 30
        Me.TrackBarZahl.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarZahl.Value = 10
        Me.TrackBarZahl.Visible = CType(resources.GetObject("TrackBarZahl.Visible"), Boolean)
        '
        'TrackBarWochentag
        '
        Me.TrackBarWochentag.AccessibleDescription = resources.GetString("TrackBarWochentag.AccessibleDescription")
        Me.TrackBarWochentag.AccessibleName = resources.GetString("TrackBarWochentag.AccessibleName")
        Me.TrackBarWochentag.Anchor = CType(resources.GetObject("TrackBarWochentag.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarWochentag.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarWochentag.BackgroundImage = CType(resources.GetObject("TrackBarWochentag.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarWochentag.Dock = CType(resources.GetObject("TrackBarWochentag.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarWochentag.Enabled = CType(resources.GetObject("TrackBarWochentag.Enabled"), Boolean)
        Me.TrackBarWochentag.Font = CType(resources.GetObject("TrackBarWochentag.Font"), System.Drawing.Font)
        Me.TrackBarWochentag.ImeMode = CType(resources.GetObject("TrackBarWochentag.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarWochentag.Location = CType(resources.GetObject("TrackBarWochentag.Location"), System.Drawing.Point)
        Me.TrackBarWochentag.Maximum = 190
        Me.TrackBarWochentag.Minimum = 5
        Me.TrackBarWochentag.Name = "TrackBarWochentag"
        Me.TrackBarWochentag.Orientation = CType(resources.GetObject("TrackBarWochentag.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarWochentag.RightToLeft = CType(resources.GetObject("TrackBarWochentag.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarWochentag.Size = CType(resources.GetObject("TrackBarWochentag.Size"), System.Drawing.Size)
        Me.TrackBarWochentag.TabIndex = CType(resources.GetObject("TrackBarWochentag.TabIndex"), Integer)
        Me.TrackBarWochentag.Text = resources.GetString("TrackBarWochentag.Text")
        Me.TrackBarWochentag.TickFrequency = 30
        Me.TrackBarWochentag.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarWochentag.Value = 10
        Me.TrackBarWochentag.Visible = CType(resources.GetObject("TrackBarWochentag.Visible"), Boolean)
        '
        'GroupBoxSchriften
        '
        Me.GroupBoxSchriften.AccessibleDescription = resources.GetString("GroupBoxSchriften.AccessibleDescription")
        Me.GroupBoxSchriften.AccessibleName = resources.GetString("GroupBoxSchriften.AccessibleName")
        Me.GroupBoxSchriften.Anchor = CType(resources.GetObject("GroupBoxSchriften.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSchriften.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GroupBoxSchriften.BackgroundImage = CType(resources.GetObject("GroupBoxSchriften.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSchriften.Controls.Add(Me.Label19)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxTitle)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxTitle)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarTitle)
        Me.GroupBoxSchriften.Controls.Add(Me.Label17)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxHoliday)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxHoliday)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarHoliday)
        Me.GroupBoxSchriften.Controls.Add(Me.Label15)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxWeek)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxWeek)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarWeek)
        Me.GroupBoxSchriften.Controls.Add(Me.Label10)
        Me.GroupBoxSchriften.Controls.Add(Me.Label9)
        Me.GroupBoxSchriften.Controls.Add(Me.Label5)
        Me.GroupBoxSchriften.Controls.Add(Me.Label4)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxDatumSo)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxDatumSa)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxDatumMo)
        Me.GroupBoxSchriften.Controls.Add(Me.Label6)
        Me.GroupBoxSchriften.Controls.Add(Me.Label7)
        Me.GroupBoxSchriften.Controls.Add(Me.Label8)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxTermin)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxTermin)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarTermin)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxWochentag)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxZahl)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxSchriftMonat)
        Me.GroupBoxSchriften.Controls.Add(Me.CheckBoxSchriftMonat)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarSchriftMonat)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarZahl)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxWochentagSo)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxWochentagSa)
        Me.GroupBoxSchriften.Controls.Add(Me.PictureBoxWochentagMo)
        Me.GroupBoxSchriften.Controls.Add(Me.Label3)
        Me.GroupBoxSchriften.Controls.Add(Me.Label2)
        Me.GroupBoxSchriften.Controls.Add(Me.Label1)
        Me.GroupBoxSchriften.Controls.Add(Me.TrackBarWochentag)
        Me.GroupBoxSchriften.Dock = CType(resources.GetObject("GroupBoxSchriften.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSchriften.Enabled = CType(resources.GetObject("GroupBoxSchriften.Enabled"), Boolean)
        Me.GroupBoxSchriften.Font = CType(resources.GetObject("GroupBoxSchriften.Font"), System.Drawing.Font)
        Me.GroupBoxSchriften.ImeMode = CType(resources.GetObject("GroupBoxSchriften.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSchriften.Location = CType(resources.GetObject("GroupBoxSchriften.Location"), System.Drawing.Point)
        Me.GroupBoxSchriften.Name = "GroupBoxSchriften"
        Me.GroupBoxSchriften.RightToLeft = CType(resources.GetObject("GroupBoxSchriften.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSchriften.Size = CType(resources.GetObject("GroupBoxSchriften.Size"), System.Drawing.Size)
        Me.GroupBoxSchriften.TabIndex = CType(resources.GetObject("GroupBoxSchriften.TabIndex"), Integer)
        Me.GroupBoxSchriften.TabStop = False
        Me.GroupBoxSchriften.Text = resources.GetString("GroupBoxSchriften.Text")
        Me.GroupBoxSchriften.Visible = CType(resources.GetObject("GroupBoxSchriften.Visible"), Boolean)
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
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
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
        Me.CheckBoxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        Me.TrackBarTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarTitle.BackgroundImage = CType(resources.GetObject("TrackBarTitle.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarTitle.Dock = CType(resources.GetObject("TrackBarTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarTitle.Enabled = CType(resources.GetObject("TrackBarTitle.Enabled"), Boolean)
        Me.TrackBarTitle.Font = CType(resources.GetObject("TrackBarTitle.Font"), System.Drawing.Font)
        Me.TrackBarTitle.ImeMode = CType(resources.GetObject("TrackBarTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarTitle.Location = CType(resources.GetObject("TrackBarTitle.Location"), System.Drawing.Point)
        Me.TrackBarTitle.Maximum = 190
        Me.TrackBarTitle.Minimum = 5
        Me.TrackBarTitle.Name = "TrackBarTitle"
        Me.TrackBarTitle.Orientation = CType(resources.GetObject("TrackBarTitle.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarTitle.RightToLeft = CType(resources.GetObject("TrackBarTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarTitle.Size = CType(resources.GetObject("TrackBarTitle.Size"), System.Drawing.Size)
        Me.TrackBarTitle.TabIndex = CType(resources.GetObject("TrackBarTitle.TabIndex"), Integer)
        Me.TrackBarTitle.Text = resources.GetString("TrackBarTitle.Text")
        Me.TrackBarTitle.TickFrequency = 30
        Me.TrackBarTitle.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarTitle.Value = 10
        Me.TrackBarTitle.Visible = CType(resources.GetObject("TrackBarTitle.Visible"), Boolean)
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
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'PictureBoxHoliday
        '
        Me.PictureBoxHoliday.AccessibleDescription = resources.GetString("PictureBoxHoliday.AccessibleDescription")
        Me.PictureBoxHoliday.AccessibleName = resources.GetString("PictureBoxHoliday.AccessibleName")
        Me.PictureBoxHoliday.Anchor = CType(resources.GetObject("PictureBoxHoliday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxHoliday.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxHoliday.BackgroundImage = CType(resources.GetObject("PictureBoxHoliday.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxHoliday.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxHoliday.Dock = CType(resources.GetObject("PictureBoxHoliday.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxHoliday.Enabled = CType(resources.GetObject("PictureBoxHoliday.Enabled"), Boolean)
        Me.PictureBoxHoliday.Font = CType(resources.GetObject("PictureBoxHoliday.Font"), System.Drawing.Font)
        Me.PictureBoxHoliday.Image = CType(resources.GetObject("PictureBoxHoliday.Image"), System.Drawing.Image)
        Me.PictureBoxHoliday.ImeMode = CType(resources.GetObject("PictureBoxHoliday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxHoliday.Location = CType(resources.GetObject("PictureBoxHoliday.Location"), System.Drawing.Point)
        Me.PictureBoxHoliday.Name = "PictureBoxHoliday"
        Me.PictureBoxHoliday.RightToLeft = CType(resources.GetObject("PictureBoxHoliday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxHoliday.Size = CType(resources.GetObject("PictureBoxHoliday.Size"), System.Drawing.Size)
        Me.PictureBoxHoliday.SizeMode = CType(resources.GetObject("PictureBoxHoliday.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxHoliday.TabIndex = CType(resources.GetObject("PictureBoxHoliday.TabIndex"), Integer)
        Me.PictureBoxHoliday.TabStop = False
        Me.PictureBoxHoliday.Text = resources.GetString("PictureBoxHoliday.Text")
        Me.PictureBoxHoliday.Visible = CType(resources.GetObject("PictureBoxHoliday.Visible"), Boolean)
        '
        'CheckBoxHoliday
        '
        Me.CheckBoxHoliday.AccessibleDescription = resources.GetString("CheckBoxHoliday.AccessibleDescription")
        Me.CheckBoxHoliday.AccessibleName = resources.GetString("CheckBoxHoliday.AccessibleName")
        Me.CheckBoxHoliday.Anchor = CType(resources.GetObject("CheckBoxHoliday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHoliday.Appearance = CType(resources.GetObject("CheckBoxHoliday.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxHoliday.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxHoliday.BackgroundImage = CType(resources.GetObject("CheckBoxHoliday.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxHoliday.CheckAlign = CType(resources.GetObject("CheckBoxHoliday.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxHoliday.Dock = CType(resources.GetObject("CheckBoxHoliday.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxHoliday.Enabled = CType(resources.GetObject("CheckBoxHoliday.Enabled"), Boolean)
        Me.CheckBoxHoliday.FlatStyle = CType(resources.GetObject("CheckBoxHoliday.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxHoliday.Font = CType(resources.GetObject("CheckBoxHoliday.Font"), System.Drawing.Font)
        Me.CheckBoxHoliday.Image = CType(resources.GetObject("CheckBoxHoliday.Image"), System.Drawing.Image)
        Me.CheckBoxHoliday.ImageAlign = CType(resources.GetObject("CheckBoxHoliday.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxHoliday.ImageIndex = CType(resources.GetObject("CheckBoxHoliday.ImageIndex"), Integer)
        Me.CheckBoxHoliday.ImeMode = CType(resources.GetObject("CheckBoxHoliday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxHoliday.Location = CType(resources.GetObject("CheckBoxHoliday.Location"), System.Drawing.Point)
        Me.CheckBoxHoliday.Name = "CheckBoxHoliday"
        Me.CheckBoxHoliday.RightToLeft = CType(resources.GetObject("CheckBoxHoliday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxHoliday.Size = CType(resources.GetObject("CheckBoxHoliday.Size"), System.Drawing.Size)
        Me.CheckBoxHoliday.TabIndex = CType(resources.GetObject("CheckBoxHoliday.TabIndex"), Integer)
        Me.CheckBoxHoliday.Text = resources.GetString("CheckBoxHoliday.Text")
        Me.CheckBoxHoliday.TextAlign = CType(resources.GetObject("CheckBoxHoliday.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxHoliday.Visible = CType(resources.GetObject("CheckBoxHoliday.Visible"), Boolean)
        '
        'TrackBarHoliday
        '
        Me.TrackBarHoliday.AccessibleDescription = resources.GetString("TrackBarHoliday.AccessibleDescription")
        Me.TrackBarHoliday.AccessibleName = resources.GetString("TrackBarHoliday.AccessibleName")
        Me.TrackBarHoliday.Anchor = CType(resources.GetObject("TrackBarHoliday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarHoliday.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarHoliday.BackgroundImage = CType(resources.GetObject("TrackBarHoliday.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarHoliday.Dock = CType(resources.GetObject("TrackBarHoliday.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarHoliday.Enabled = CType(resources.GetObject("TrackBarHoliday.Enabled"), Boolean)
        Me.TrackBarHoliday.Font = CType(resources.GetObject("TrackBarHoliday.Font"), System.Drawing.Font)
        Me.TrackBarHoliday.ImeMode = CType(resources.GetObject("TrackBarHoliday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarHoliday.Location = CType(resources.GetObject("TrackBarHoliday.Location"), System.Drawing.Point)
        Me.TrackBarHoliday.Maximum = 190
        Me.TrackBarHoliday.Minimum = 5
        Me.TrackBarHoliday.Name = "TrackBarHoliday"
        Me.TrackBarHoliday.Orientation = CType(resources.GetObject("TrackBarHoliday.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarHoliday.RightToLeft = CType(resources.GetObject("TrackBarHoliday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarHoliday.Size = CType(resources.GetObject("TrackBarHoliday.Size"), System.Drawing.Size)
        Me.TrackBarHoliday.TabIndex = CType(resources.GetObject("TrackBarHoliday.TabIndex"), Integer)
        Me.TrackBarHoliday.Text = resources.GetString("TrackBarHoliday.Text")
        Me.TrackBarHoliday.TickFrequency = 30
        Me.TrackBarHoliday.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarHoliday.Value = 10
        Me.TrackBarHoliday.Visible = CType(resources.GetObject("TrackBarHoliday.Visible"), Boolean)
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
        'PictureBoxWeek
        '
        Me.PictureBoxWeek.AccessibleDescription = resources.GetString("PictureBoxWeek.AccessibleDescription")
        Me.PictureBoxWeek.AccessibleName = resources.GetString("PictureBoxWeek.AccessibleName")
        Me.PictureBoxWeek.Anchor = CType(resources.GetObject("PictureBoxWeek.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxWeek.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxWeek.BackgroundImage = CType(resources.GetObject("PictureBoxWeek.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxWeek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxWeek.Dock = CType(resources.GetObject("PictureBoxWeek.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxWeek.Enabled = CType(resources.GetObject("PictureBoxWeek.Enabled"), Boolean)
        Me.PictureBoxWeek.Font = CType(resources.GetObject("PictureBoxWeek.Font"), System.Drawing.Font)
        Me.PictureBoxWeek.Image = CType(resources.GetObject("PictureBoxWeek.Image"), System.Drawing.Image)
        Me.PictureBoxWeek.ImeMode = CType(resources.GetObject("PictureBoxWeek.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxWeek.Location = CType(resources.GetObject("PictureBoxWeek.Location"), System.Drawing.Point)
        Me.PictureBoxWeek.Name = "PictureBoxWeek"
        Me.PictureBoxWeek.RightToLeft = CType(resources.GetObject("PictureBoxWeek.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxWeek.Size = CType(resources.GetObject("PictureBoxWeek.Size"), System.Drawing.Size)
        Me.PictureBoxWeek.SizeMode = CType(resources.GetObject("PictureBoxWeek.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxWeek.TabIndex = CType(resources.GetObject("PictureBoxWeek.TabIndex"), Integer)
        Me.PictureBoxWeek.TabStop = False
        Me.PictureBoxWeek.Text = resources.GetString("PictureBoxWeek.Text")
        Me.PictureBoxWeek.Visible = CType(resources.GetObject("PictureBoxWeek.Visible"), Boolean)
        '
        'CheckBoxWeek
        '
        Me.CheckBoxWeek.AccessibleDescription = resources.GetString("CheckBoxWeek.AccessibleDescription")
        Me.CheckBoxWeek.AccessibleName = resources.GetString("CheckBoxWeek.AccessibleName")
        Me.CheckBoxWeek.Anchor = CType(resources.GetObject("CheckBoxWeek.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWeek.Appearance = CType(resources.GetObject("CheckBoxWeek.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxWeek.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxWeek.BackgroundImage = CType(resources.GetObject("CheckBoxWeek.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxWeek.CheckAlign = CType(resources.GetObject("CheckBoxWeek.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWeek.Dock = CType(resources.GetObject("CheckBoxWeek.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxWeek.Enabled = CType(resources.GetObject("CheckBoxWeek.Enabled"), Boolean)
        Me.CheckBoxWeek.FlatStyle = CType(resources.GetObject("CheckBoxWeek.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxWeek.Font = CType(resources.GetObject("CheckBoxWeek.Font"), System.Drawing.Font)
        Me.CheckBoxWeek.Image = CType(resources.GetObject("CheckBoxWeek.Image"), System.Drawing.Image)
        Me.CheckBoxWeek.ImageAlign = CType(resources.GetObject("CheckBoxWeek.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWeek.ImageIndex = CType(resources.GetObject("CheckBoxWeek.ImageIndex"), Integer)
        Me.CheckBoxWeek.ImeMode = CType(resources.GetObject("CheckBoxWeek.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxWeek.Location = CType(resources.GetObject("CheckBoxWeek.Location"), System.Drawing.Point)
        Me.CheckBoxWeek.Name = "CheckBoxWeek"
        Me.CheckBoxWeek.RightToLeft = CType(resources.GetObject("CheckBoxWeek.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxWeek.Size = CType(resources.GetObject("CheckBoxWeek.Size"), System.Drawing.Size)
        Me.CheckBoxWeek.TabIndex = CType(resources.GetObject("CheckBoxWeek.TabIndex"), Integer)
        Me.CheckBoxWeek.Text = resources.GetString("CheckBoxWeek.Text")
        Me.CheckBoxWeek.TextAlign = CType(resources.GetObject("CheckBoxWeek.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWeek.Visible = CType(resources.GetObject("CheckBoxWeek.Visible"), Boolean)
        '
        'TrackBarWeek
        '
        Me.TrackBarWeek.AccessibleDescription = resources.GetString("TrackBarWeek.AccessibleDescription")
        Me.TrackBarWeek.AccessibleName = resources.GetString("TrackBarWeek.AccessibleName")
        Me.TrackBarWeek.Anchor = CType(resources.GetObject("TrackBarWeek.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarWeek.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarWeek.BackgroundImage = CType(resources.GetObject("TrackBarWeek.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarWeek.Dock = CType(resources.GetObject("TrackBarWeek.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarWeek.Enabled = CType(resources.GetObject("TrackBarWeek.Enabled"), Boolean)
        Me.TrackBarWeek.Font = CType(resources.GetObject("TrackBarWeek.Font"), System.Drawing.Font)
        Me.TrackBarWeek.ImeMode = CType(resources.GetObject("TrackBarWeek.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarWeek.Location = CType(resources.GetObject("TrackBarWeek.Location"), System.Drawing.Point)
        Me.TrackBarWeek.Maximum = 190
        Me.TrackBarWeek.Minimum = 1
        Me.TrackBarWeek.Name = "TrackBarWeek"
        Me.TrackBarWeek.Orientation = CType(resources.GetObject("TrackBarWeek.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarWeek.RightToLeft = CType(resources.GetObject("TrackBarWeek.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarWeek.Size = CType(resources.GetObject("TrackBarWeek.Size"), System.Drawing.Size)
        Me.TrackBarWeek.TabIndex = CType(resources.GetObject("TrackBarWeek.TabIndex"), Integer)
        Me.TrackBarWeek.Text = resources.GetString("TrackBarWeek.Text")
        Me.TrackBarWeek.TickFrequency = 30
        Me.TrackBarWeek.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarWeek.Value = 10
        Me.TrackBarWeek.Visible = CType(resources.GetObject("TrackBarWeek.Visible"), Boolean)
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TrackBarCHoliday)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TrackBarCWeek)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TrackBarCTerm)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TrackBarCWeekday)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TrackBarCDate)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TrackBarCMonth)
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
        'Label18
        '
        Me.Label18.AccessibleDescription = resources.GetString("Label18.AccessibleDescription")
        Me.Label18.AccessibleName = resources.GetString("Label18.AccessibleName")
        Me.Label18.Anchor = CType(resources.GetObject("Label18.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = CType(resources.GetObject("Label18.AutoSize"), Boolean)
        Me.Label18.Dock = CType(resources.GetObject("Label18.Dock"), System.Windows.Forms.DockStyle)
        Me.Label18.Enabled = CType(resources.GetObject("Label18.Enabled"), Boolean)
        Me.Label18.Font = CType(resources.GetObject("Label18.Font"), System.Drawing.Font)
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.ImageAlign = CType(resources.GetObject("Label18.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label18.ImageIndex = CType(resources.GetObject("Label18.ImageIndex"), Integer)
        Me.Label18.ImeMode = CType(resources.GetObject("Label18.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label18.Location = CType(resources.GetObject("Label18.Location"), System.Drawing.Point)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = CType(resources.GetObject("Label18.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label18.Size = CType(resources.GetObject("Label18.Size"), System.Drawing.Size)
        Me.Label18.TabIndex = CType(resources.GetObject("Label18.TabIndex"), Integer)
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.TextAlign = CType(resources.GetObject("Label18.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label18.Visible = CType(resources.GetObject("Label18.Visible"), Boolean)
        '
        'TrackBarCHoliday
        '
        Me.TrackBarCHoliday.AccessibleDescription = resources.GetString("TrackBarCHoliday.AccessibleDescription")
        Me.TrackBarCHoliday.AccessibleName = resources.GetString("TrackBarCHoliday.AccessibleName")
        Me.TrackBarCHoliday.Anchor = CType(resources.GetObject("TrackBarCHoliday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarCHoliday.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarCHoliday.BackgroundImage = CType(resources.GetObject("TrackBarCHoliday.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarCHoliday.Dock = CType(resources.GetObject("TrackBarCHoliday.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarCHoliday.Enabled = CType(resources.GetObject("TrackBarCHoliday.Enabled"), Boolean)
        Me.TrackBarCHoliday.Font = CType(resources.GetObject("TrackBarCHoliday.Font"), System.Drawing.Font)
        Me.TrackBarCHoliday.ImeMode = CType(resources.GetObject("TrackBarCHoliday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarCHoliday.Location = CType(resources.GetObject("TrackBarCHoliday.Location"), System.Drawing.Point)
        Me.TrackBarCHoliday.Maximum = 100
        Me.TrackBarCHoliday.Minimum = -100
        Me.TrackBarCHoliday.Name = "TrackBarCHoliday"
        Me.TrackBarCHoliday.Orientation = CType(resources.GetObject("TrackBarCHoliday.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarCHoliday.RightToLeft = CType(resources.GetObject("TrackBarCHoliday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarCHoliday.Size = CType(resources.GetObject("TrackBarCHoliday.Size"), System.Drawing.Size)
        Me.TrackBarCHoliday.TabIndex = CType(resources.GetObject("TrackBarCHoliday.TabIndex"), Integer)
        Me.TrackBarCHoliday.Text = resources.GetString("TrackBarCHoliday.Text")
        Me.TrackBarCHoliday.TickFrequency = 10
        Me.TrackBarCHoliday.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCHoliday.Value = 10
        Me.TrackBarCHoliday.Visible = CType(resources.GetObject("TrackBarCHoliday.Visible"), Boolean)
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
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'TrackBarCWeek
        '
        Me.TrackBarCWeek.AccessibleDescription = resources.GetString("TrackBarCWeek.AccessibleDescription")
        Me.TrackBarCWeek.AccessibleName = resources.GetString("TrackBarCWeek.AccessibleName")
        Me.TrackBarCWeek.Anchor = CType(resources.GetObject("TrackBarCWeek.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarCWeek.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarCWeek.BackgroundImage = CType(resources.GetObject("TrackBarCWeek.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarCWeek.Dock = CType(resources.GetObject("TrackBarCWeek.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarCWeek.Enabled = CType(resources.GetObject("TrackBarCWeek.Enabled"), Boolean)
        Me.TrackBarCWeek.Font = CType(resources.GetObject("TrackBarCWeek.Font"), System.Drawing.Font)
        Me.TrackBarCWeek.ImeMode = CType(resources.GetObject("TrackBarCWeek.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarCWeek.Location = CType(resources.GetObject("TrackBarCWeek.Location"), System.Drawing.Point)
        Me.TrackBarCWeek.Maximum = 100
        Me.TrackBarCWeek.Minimum = -100
        Me.TrackBarCWeek.Name = "TrackBarCWeek"
        Me.TrackBarCWeek.Orientation = CType(resources.GetObject("TrackBarCWeek.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarCWeek.RightToLeft = CType(resources.GetObject("TrackBarCWeek.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarCWeek.Size = CType(resources.GetObject("TrackBarCWeek.Size"), System.Drawing.Size)
        Me.TrackBarCWeek.TabIndex = CType(resources.GetObject("TrackBarCWeek.TabIndex"), Integer)
        Me.TrackBarCWeek.Text = resources.GetString("TrackBarCWeek.Text")
        Me.TrackBarCWeek.TickFrequency = 10
        Me.TrackBarCWeek.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCWeek.Value = 10
        Me.TrackBarCWeek.Visible = CType(resources.GetObject("TrackBarCWeek.Visible"), Boolean)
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
        'TrackBarCTerm
        '
        Me.TrackBarCTerm.AccessibleDescription = resources.GetString("TrackBarCTerm.AccessibleDescription")
        Me.TrackBarCTerm.AccessibleName = resources.GetString("TrackBarCTerm.AccessibleName")
        Me.TrackBarCTerm.Anchor = CType(resources.GetObject("TrackBarCTerm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarCTerm.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarCTerm.BackgroundImage = CType(resources.GetObject("TrackBarCTerm.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarCTerm.Dock = CType(resources.GetObject("TrackBarCTerm.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarCTerm.Enabled = CType(resources.GetObject("TrackBarCTerm.Enabled"), Boolean)
        Me.TrackBarCTerm.Font = CType(resources.GetObject("TrackBarCTerm.Font"), System.Drawing.Font)
        Me.TrackBarCTerm.ImeMode = CType(resources.GetObject("TrackBarCTerm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarCTerm.Location = CType(resources.GetObject("TrackBarCTerm.Location"), System.Drawing.Point)
        Me.TrackBarCTerm.Maximum = 100
        Me.TrackBarCTerm.Minimum = -100
        Me.TrackBarCTerm.Name = "TrackBarCTerm"
        Me.TrackBarCTerm.Orientation = CType(resources.GetObject("TrackBarCTerm.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarCTerm.RightToLeft = CType(resources.GetObject("TrackBarCTerm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarCTerm.Size = CType(resources.GetObject("TrackBarCTerm.Size"), System.Drawing.Size)
        Me.TrackBarCTerm.TabIndex = CType(resources.GetObject("TrackBarCTerm.TabIndex"), Integer)
        Me.TrackBarCTerm.Text = resources.GetString("TrackBarCTerm.Text")
        Me.TrackBarCTerm.TickFrequency = 10
        Me.TrackBarCTerm.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCTerm.Value = 10
        Me.TrackBarCTerm.Visible = CType(resources.GetObject("TrackBarCTerm.Visible"), Boolean)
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
        'TrackBarCWeekday
        '
        Me.TrackBarCWeekday.AccessibleDescription = resources.GetString("TrackBarCWeekday.AccessibleDescription")
        Me.TrackBarCWeekday.AccessibleName = resources.GetString("TrackBarCWeekday.AccessibleName")
        Me.TrackBarCWeekday.Anchor = CType(resources.GetObject("TrackBarCWeekday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarCWeekday.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarCWeekday.BackgroundImage = CType(resources.GetObject("TrackBarCWeekday.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarCWeekday.Dock = CType(resources.GetObject("TrackBarCWeekday.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarCWeekday.Enabled = CType(resources.GetObject("TrackBarCWeekday.Enabled"), Boolean)
        Me.TrackBarCWeekday.Font = CType(resources.GetObject("TrackBarCWeekday.Font"), System.Drawing.Font)
        Me.TrackBarCWeekday.ImeMode = CType(resources.GetObject("TrackBarCWeekday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarCWeekday.Location = CType(resources.GetObject("TrackBarCWeekday.Location"), System.Drawing.Point)
        Me.TrackBarCWeekday.Maximum = 100
        Me.TrackBarCWeekday.Minimum = -100
        Me.TrackBarCWeekday.Name = "TrackBarCWeekday"
        Me.TrackBarCWeekday.Orientation = CType(resources.GetObject("TrackBarCWeekday.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarCWeekday.RightToLeft = CType(resources.GetObject("TrackBarCWeekday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarCWeekday.Size = CType(resources.GetObject("TrackBarCWeekday.Size"), System.Drawing.Size)
        Me.TrackBarCWeekday.TabIndex = CType(resources.GetObject("TrackBarCWeekday.TabIndex"), Integer)
        Me.TrackBarCWeekday.Text = resources.GetString("TrackBarCWeekday.Text")
        Me.TrackBarCWeekday.TickFrequency = 10
        Me.TrackBarCWeekday.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCWeekday.Value = 10
        Me.TrackBarCWeekday.Visible = CType(resources.GetObject("TrackBarCWeekday.Visible"), Boolean)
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
        'TrackBarCDate
        '
        Me.TrackBarCDate.AccessibleDescription = resources.GetString("TrackBarCDate.AccessibleDescription")
        Me.TrackBarCDate.AccessibleName = resources.GetString("TrackBarCDate.AccessibleName")
        Me.TrackBarCDate.Anchor = CType(resources.GetObject("TrackBarCDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarCDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarCDate.BackgroundImage = CType(resources.GetObject("TrackBarCDate.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarCDate.Dock = CType(resources.GetObject("TrackBarCDate.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarCDate.Enabled = CType(resources.GetObject("TrackBarCDate.Enabled"), Boolean)
        Me.TrackBarCDate.Font = CType(resources.GetObject("TrackBarCDate.Font"), System.Drawing.Font)
        Me.TrackBarCDate.ImeMode = CType(resources.GetObject("TrackBarCDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarCDate.Location = CType(resources.GetObject("TrackBarCDate.Location"), System.Drawing.Point)
        Me.TrackBarCDate.Maximum = 100
        Me.TrackBarCDate.Minimum = -100
        Me.TrackBarCDate.Name = "TrackBarCDate"
        Me.TrackBarCDate.Orientation = CType(resources.GetObject("TrackBarCDate.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarCDate.RightToLeft = CType(resources.GetObject("TrackBarCDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarCDate.Size = CType(resources.GetObject("TrackBarCDate.Size"), System.Drawing.Size)
        Me.TrackBarCDate.TabIndex = CType(resources.GetObject("TrackBarCDate.TabIndex"), Integer)
        Me.TrackBarCDate.Text = resources.GetString("TrackBarCDate.Text")
        Me.TrackBarCDate.TickFrequency = 10
        Me.TrackBarCDate.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCDate.Value = 10
        Me.TrackBarCDate.Visible = CType(resources.GetObject("TrackBarCDate.Visible"), Boolean)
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
        'TrackBarCMonth
        '
        Me.TrackBarCMonth.AccessibleDescription = resources.GetString("TrackBarCMonth.AccessibleDescription")
        Me.TrackBarCMonth.AccessibleName = resources.GetString("TrackBarCMonth.AccessibleName")
        Me.TrackBarCMonth.Anchor = CType(resources.GetObject("TrackBarCMonth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarCMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarCMonth.BackgroundImage = CType(resources.GetObject("TrackBarCMonth.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarCMonth.Dock = CType(resources.GetObject("TrackBarCMonth.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarCMonth.Enabled = CType(resources.GetObject("TrackBarCMonth.Enabled"), Boolean)
        Me.TrackBarCMonth.Font = CType(resources.GetObject("TrackBarCMonth.Font"), System.Drawing.Font)
        Me.TrackBarCMonth.ImeMode = CType(resources.GetObject("TrackBarCMonth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarCMonth.Location = CType(resources.GetObject("TrackBarCMonth.Location"), System.Drawing.Point)
        Me.TrackBarCMonth.Maximum = 100
        Me.TrackBarCMonth.Minimum = -100
        Me.TrackBarCMonth.Name = "TrackBarCMonth"
        Me.TrackBarCMonth.Orientation = CType(resources.GetObject("TrackBarCMonth.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarCMonth.RightToLeft = CType(resources.GetObject("TrackBarCMonth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarCMonth.Size = CType(resources.GetObject("TrackBarCMonth.Size"), System.Drawing.Size)
        Me.TrackBarCMonth.TabIndex = CType(resources.GetObject("TrackBarCMonth.TabIndex"), Integer)
        Me.TrackBarCMonth.Text = resources.GetString("TrackBarCMonth.Text")
        Me.TrackBarCMonth.TickFrequency = 10
        Me.TrackBarCMonth.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCMonth.Value = 10
        Me.TrackBarCMonth.Visible = CType(resources.GetObject("TrackBarCMonth.Visible"), Boolean)
        '
        'FrmEinstKalenderSchrift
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
        Me.Controls.Add(Me.GroupBoxSchriften)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstKalenderSchrift"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.TrackBarTermin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarSchriftMonat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarZahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarWochentag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSchriften.ResumeLayout(False)
        CType(Me.TrackBarTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarWeek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TrackBarCHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCTerm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCWeekday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarCMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
