Partial Class FrmNeueVisitenkarte
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmNeueVisitenkarte))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBoxPreview = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBoxRound = New System.Windows.Forms.CheckBox
        Me.CheckBoxMemo = New System.Windows.Forms.CheckBox
        Me.RadioButtonMM = New System.Windows.Forms.RadioButton
        Me.RadioButtonInch = New System.Windows.Forms.RadioButton
        Me.CheckBoxImage = New System.Windows.Forms.CheckBox
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.NumericUpDownWidht = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBoxSize = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericUpDownHeight = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericUpDownTopbound = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericUpDownLeftBound = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.NumericUpDownCountY = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownCountX = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.NumericUpDownSpaceY = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownSpaceX = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBoxEtiketten = New System.Windows.Forms.GroupBox
        Me.ComboBoxEtiketten = New System.Windows.Forms.ComboBox
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownWidht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSize.SuspendLayout()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownTopbound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLeftBound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDownCountY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCountX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDownSpaceY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSpaceX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxEtiketten.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.PictureBoxPreview)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'PictureBoxPreview
        '
        Me.PictureBoxPreview.AccessibleDescription = resources.GetString("PictureBoxPreview.AccessibleDescription")
        Me.PictureBoxPreview.AccessibleName = resources.GetString("PictureBoxPreview.AccessibleName")
        Me.PictureBoxPreview.Anchor = CType(resources.GetObject("PictureBoxPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxPreview.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBoxPreview.BackgroundImage = CType(resources.GetObject("PictureBoxPreview.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPreview.Dock = CType(resources.GetObject("PictureBoxPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxPreview.Enabled = CType(resources.GetObject("PictureBoxPreview.Enabled"), Boolean)
        Me.PictureBoxPreview.Font = CType(resources.GetObject("PictureBoxPreview.Font"), System.Drawing.Font)
        Me.PictureBoxPreview.Image = CType(resources.GetObject("PictureBoxPreview.Image"), System.Drawing.Image)
        Me.PictureBoxPreview.ImeMode = CType(resources.GetObject("PictureBoxPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxPreview.Location = CType(resources.GetObject("PictureBoxPreview.Location"), System.Drawing.Point)
        Me.PictureBoxPreview.Name = "PictureBoxPreview"
        Me.PictureBoxPreview.RightToLeft = CType(resources.GetObject("PictureBoxPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxPreview.Size = CType(resources.GetObject("PictureBoxPreview.Size"), System.Drawing.Size)
        Me.PictureBoxPreview.SizeMode = CType(resources.GetObject("PictureBoxPreview.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxPreview.TabIndex = CType(resources.GetObject("PictureBoxPreview.TabIndex"), Integer)
        Me.PictureBoxPreview.TabStop = False
        Me.PictureBoxPreview.Text = resources.GetString("PictureBoxPreview.Text")
        Me.PictureBoxPreview.Visible = CType(resources.GetObject("PictureBoxPreview.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.CheckBoxRound)
        Me.GroupBox1.Controls.Add(Me.CheckBoxMemo)
        Me.GroupBox1.Controls.Add(Me.RadioButtonMM)
        Me.GroupBox1.Controls.Add(Me.RadioButtonInch)
        Me.GroupBox1.Controls.Add(Me.CheckBoxImage)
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
        'CheckBoxRound
        '
        Me.CheckBoxRound.AccessibleDescription = resources.GetString("CheckBoxRound.AccessibleDescription")
        Me.CheckBoxRound.AccessibleName = resources.GetString("CheckBoxRound.AccessibleName")
        Me.CheckBoxRound.Anchor = CType(resources.GetObject("CheckBoxRound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRound.Appearance = CType(resources.GetObject("CheckBoxRound.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxRound.BackgroundImage = CType(resources.GetObject("CheckBoxRound.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxRound.CheckAlign = CType(resources.GetObject("CheckBoxRound.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRound.Dock = CType(resources.GetObject("CheckBoxRound.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxRound.Enabled = CType(resources.GetObject("CheckBoxRound.Enabled"), Boolean)
        Me.CheckBoxRound.FlatStyle = CType(resources.GetObject("CheckBoxRound.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxRound.Font = CType(resources.GetObject("CheckBoxRound.Font"), System.Drawing.Font)
        Me.CheckBoxRound.Image = CType(resources.GetObject("CheckBoxRound.Image"), System.Drawing.Image)
        Me.CheckBoxRound.ImageAlign = CType(resources.GetObject("CheckBoxRound.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRound.ImageIndex = CType(resources.GetObject("CheckBoxRound.ImageIndex"), Integer)
        Me.CheckBoxRound.ImeMode = CType(resources.GetObject("CheckBoxRound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxRound.Location = CType(resources.GetObject("CheckBoxRound.Location"), System.Drawing.Point)
        Me.CheckBoxRound.Name = "CheckBoxRound"
        Me.CheckBoxRound.RightToLeft = CType(resources.GetObject("CheckBoxRound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxRound.Size = CType(resources.GetObject("CheckBoxRound.Size"), System.Drawing.Size)
        Me.CheckBoxRound.TabIndex = CType(resources.GetObject("CheckBoxRound.TabIndex"), Integer)
        Me.CheckBoxRound.Text = resources.GetString("CheckBoxRound.Text")
        Me.CheckBoxRound.TextAlign = CType(resources.GetObject("CheckBoxRound.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRound.Visible = CType(resources.GetObject("CheckBoxRound.Visible"), Boolean)
        '
        'CheckBoxMemo
        '
        Me.CheckBoxMemo.AccessibleDescription = resources.GetString("CheckBoxMemo.AccessibleDescription")
        Me.CheckBoxMemo.AccessibleName = resources.GetString("CheckBoxMemo.AccessibleName")
        Me.CheckBoxMemo.Anchor = CType(resources.GetObject("CheckBoxMemo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMemo.Appearance = CType(resources.GetObject("CheckBoxMemo.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxMemo.BackgroundImage = CType(resources.GetObject("CheckBoxMemo.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxMemo.CheckAlign = CType(resources.GetObject("CheckBoxMemo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMemo.Dock = CType(resources.GetObject("CheckBoxMemo.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxMemo.Enabled = CType(resources.GetObject("CheckBoxMemo.Enabled"), Boolean)
        Me.CheckBoxMemo.FlatStyle = CType(resources.GetObject("CheckBoxMemo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxMemo.Font = CType(resources.GetObject("CheckBoxMemo.Font"), System.Drawing.Font)
        Me.CheckBoxMemo.Image = CType(resources.GetObject("CheckBoxMemo.Image"), System.Drawing.Image)
        Me.CheckBoxMemo.ImageAlign = CType(resources.GetObject("CheckBoxMemo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMemo.ImageIndex = CType(resources.GetObject("CheckBoxMemo.ImageIndex"), Integer)
        Me.CheckBoxMemo.ImeMode = CType(resources.GetObject("CheckBoxMemo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxMemo.Location = CType(resources.GetObject("CheckBoxMemo.Location"), System.Drawing.Point)
        Me.CheckBoxMemo.Name = "CheckBoxMemo"
        Me.CheckBoxMemo.RightToLeft = CType(resources.GetObject("CheckBoxMemo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxMemo.Size = CType(resources.GetObject("CheckBoxMemo.Size"), System.Drawing.Size)
        Me.CheckBoxMemo.TabIndex = CType(resources.GetObject("CheckBoxMemo.TabIndex"), Integer)
        Me.CheckBoxMemo.Text = resources.GetString("CheckBoxMemo.Text")
        Me.CheckBoxMemo.TextAlign = CType(resources.GetObject("CheckBoxMemo.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMemo.Visible = CType(resources.GetObject("CheckBoxMemo.Visible"), Boolean)
        '
        'RadioButtonMM
        '
        Me.RadioButtonMM.AccessibleDescription = resources.GetString("RadioButtonMM.AccessibleDescription")
        Me.RadioButtonMM.AccessibleName = resources.GetString("RadioButtonMM.AccessibleName")
        Me.RadioButtonMM.Anchor = CType(resources.GetObject("RadioButtonMM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonMM.Appearance = CType(resources.GetObject("RadioButtonMM.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonMM.BackgroundImage = CType(resources.GetObject("RadioButtonMM.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonMM.CheckAlign = CType(resources.GetObject("RadioButtonMM.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonMM.Dock = CType(resources.GetObject("RadioButtonMM.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonMM.Enabled = CType(resources.GetObject("RadioButtonMM.Enabled"), Boolean)
        Me.RadioButtonMM.FlatStyle = CType(resources.GetObject("RadioButtonMM.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonMM.Font = CType(resources.GetObject("RadioButtonMM.Font"), System.Drawing.Font)
        Me.RadioButtonMM.Image = CType(resources.GetObject("RadioButtonMM.Image"), System.Drawing.Image)
        Me.RadioButtonMM.ImageAlign = CType(resources.GetObject("RadioButtonMM.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonMM.ImageIndex = CType(resources.GetObject("RadioButtonMM.ImageIndex"), Integer)
        Me.RadioButtonMM.ImeMode = CType(resources.GetObject("RadioButtonMM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonMM.Location = CType(resources.GetObject("RadioButtonMM.Location"), System.Drawing.Point)
        Me.RadioButtonMM.Name = "RadioButtonMM"
        Me.RadioButtonMM.RightToLeft = CType(resources.GetObject("RadioButtonMM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonMM.Size = CType(resources.GetObject("RadioButtonMM.Size"), System.Drawing.Size)
        Me.RadioButtonMM.TabIndex = CType(resources.GetObject("RadioButtonMM.TabIndex"), Integer)
        Me.RadioButtonMM.Text = resources.GetString("RadioButtonMM.Text")
        Me.RadioButtonMM.TextAlign = CType(resources.GetObject("RadioButtonMM.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonMM.Visible = CType(resources.GetObject("RadioButtonMM.Visible"), Boolean)
        '
        'RadioButtonInch
        '
        Me.RadioButtonInch.AccessibleDescription = resources.GetString("RadioButtonInch.AccessibleDescription")
        Me.RadioButtonInch.AccessibleName = resources.GetString("RadioButtonInch.AccessibleName")
        Me.RadioButtonInch.Anchor = CType(resources.GetObject("RadioButtonInch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonInch.Appearance = CType(resources.GetObject("RadioButtonInch.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonInch.BackgroundImage = CType(resources.GetObject("RadioButtonInch.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonInch.CheckAlign = CType(resources.GetObject("RadioButtonInch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonInch.Dock = CType(resources.GetObject("RadioButtonInch.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonInch.Enabled = CType(resources.GetObject("RadioButtonInch.Enabled"), Boolean)
        Me.RadioButtonInch.FlatStyle = CType(resources.GetObject("RadioButtonInch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonInch.Font = CType(resources.GetObject("RadioButtonInch.Font"), System.Drawing.Font)
        Me.RadioButtonInch.Image = CType(resources.GetObject("RadioButtonInch.Image"), System.Drawing.Image)
        Me.RadioButtonInch.ImageAlign = CType(resources.GetObject("RadioButtonInch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonInch.ImageIndex = CType(resources.GetObject("RadioButtonInch.ImageIndex"), Integer)
        Me.RadioButtonInch.ImeMode = CType(resources.GetObject("RadioButtonInch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonInch.Location = CType(resources.GetObject("RadioButtonInch.Location"), System.Drawing.Point)
        Me.RadioButtonInch.Name = "RadioButtonInch"
        Me.RadioButtonInch.RightToLeft = CType(resources.GetObject("RadioButtonInch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonInch.Size = CType(resources.GetObject("RadioButtonInch.Size"), System.Drawing.Size)
        Me.RadioButtonInch.TabIndex = CType(resources.GetObject("RadioButtonInch.TabIndex"), Integer)
        Me.RadioButtonInch.Text = resources.GetString("RadioButtonInch.Text")
        Me.RadioButtonInch.TextAlign = CType(resources.GetObject("RadioButtonInch.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonInch.Visible = CType(resources.GetObject("RadioButtonInch.Visible"), Boolean)
        '
        'CheckBoxImage
        '
        Me.CheckBoxImage.AccessibleDescription = resources.GetString("CheckBoxImage.AccessibleDescription")
        Me.CheckBoxImage.AccessibleName = resources.GetString("CheckBoxImage.AccessibleName")
        Me.CheckBoxImage.Anchor = CType(resources.GetObject("CheckBoxImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxImage.Appearance = CType(resources.GetObject("CheckBoxImage.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxImage.BackgroundImage = CType(resources.GetObject("CheckBoxImage.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxImage.CheckAlign = CType(resources.GetObject("CheckBoxImage.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxImage.Dock = CType(resources.GetObject("CheckBoxImage.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxImage.Enabled = CType(resources.GetObject("CheckBoxImage.Enabled"), Boolean)
        Me.CheckBoxImage.FlatStyle = CType(resources.GetObject("CheckBoxImage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxImage.Font = CType(resources.GetObject("CheckBoxImage.Font"), System.Drawing.Font)
        Me.CheckBoxImage.Image = CType(resources.GetObject("CheckBoxImage.Image"), System.Drawing.Image)
        Me.CheckBoxImage.ImageAlign = CType(resources.GetObject("CheckBoxImage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxImage.ImageIndex = CType(resources.GetObject("CheckBoxImage.ImageIndex"), Integer)
        Me.CheckBoxImage.ImeMode = CType(resources.GetObject("CheckBoxImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxImage.Location = CType(resources.GetObject("CheckBoxImage.Location"), System.Drawing.Point)
        Me.CheckBoxImage.Name = "CheckBoxImage"
        Me.CheckBoxImage.RightToLeft = CType(resources.GetObject("CheckBoxImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxImage.Size = CType(resources.GetObject("CheckBoxImage.Size"), System.Drawing.Size)
        Me.CheckBoxImage.TabIndex = CType(resources.GetObject("CheckBoxImage.TabIndex"), Integer)
        Me.CheckBoxImage.Text = resources.GetString("CheckBoxImage.Text")
        Me.CheckBoxImage.TextAlign = CType(resources.GetObject("CheckBoxImage.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxImage.Visible = CType(resources.GetObject("CheckBoxImage.Visible"), Boolean)
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.AccessibleDescription = resources.GetString("ButtonAbbruch.AccessibleDescription")
        Me.ButtonAbbruch.AccessibleName = resources.GetString("ButtonAbbruch.AccessibleName")
        Me.ButtonAbbruch.Anchor = CType(resources.GetObject("ButtonAbbruch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonAbbruch.BackgroundImage = CType(resources.GetObject("ButtonAbbruch.BackgroundImage"), System.Drawing.Image)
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
        'ButtonOk
        '
        Me.ButtonOk.AccessibleDescription = resources.GetString("ButtonOk.AccessibleDescription")
        Me.ButtonOk.AccessibleName = resources.GetString("ButtonOk.AccessibleName")
        Me.ButtonOk.Anchor = CType(resources.GetObject("ButtonOk.Anchor"), System.Windows.Forms.AnchorStyles)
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
        'NumericUpDownWidht
        '
        Me.NumericUpDownWidht.AccessibleDescription = resources.GetString("NumericUpDownWidht.AccessibleDescription")
        Me.NumericUpDownWidht.AccessibleName = resources.GetString("NumericUpDownWidht.AccessibleName")
        Me.NumericUpDownWidht.Anchor = CType(resources.GetObject("NumericUpDownWidht.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownWidht.DecimalPlaces = 2
        Me.NumericUpDownWidht.Dock = CType(resources.GetObject("NumericUpDownWidht.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownWidht.Enabled = CType(resources.GetObject("NumericUpDownWidht.Enabled"), Boolean)
        Me.NumericUpDownWidht.Font = CType(resources.GetObject("NumericUpDownWidht.Font"), System.Drawing.Font)
        Me.NumericUpDownWidht.ImeMode = CType(resources.GetObject("NumericUpDownWidht.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownWidht.Location = CType(resources.GetObject("NumericUpDownWidht.Location"), System.Drawing.Point)
        Me.NumericUpDownWidht.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownWidht.Name = "NumericUpDownWidht"
        Me.NumericUpDownWidht.RightToLeft = CType(resources.GetObject("NumericUpDownWidht.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownWidht.Size = CType(resources.GetObject("NumericUpDownWidht.Size"), System.Drawing.Size)
        Me.NumericUpDownWidht.TabIndex = CType(resources.GetObject("NumericUpDownWidht.TabIndex"), Integer)
        Me.NumericUpDownWidht.TextAlign = CType(resources.GetObject("NumericUpDownWidht.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownWidht.ThousandsSeparator = CType(resources.GetObject("NumericUpDownWidht.ThousandsSeparator"), Boolean)
        Me.NumericUpDownWidht.UpDownAlign = CType(resources.GetObject("NumericUpDownWidht.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownWidht.Value = New Decimal(New Integer() {84, 0, 0, 0})
        Me.NumericUpDownWidht.Visible = CType(resources.GetObject("NumericUpDownWidht.Visible"), Boolean)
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
        'GroupBoxSize
        '
        Me.GroupBoxSize.AccessibleDescription = resources.GetString("GroupBoxSize.AccessibleDescription")
        Me.GroupBoxSize.AccessibleName = resources.GetString("GroupBoxSize.AccessibleName")
        Me.GroupBoxSize.Anchor = CType(resources.GetObject("GroupBoxSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSize.BackgroundImage = CType(resources.GetObject("GroupBoxSize.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSize.Controls.Add(Me.PictureBox1)
        Me.GroupBoxSize.Controls.Add(Me.Label2)
        Me.GroupBoxSize.Controls.Add(Me.NumericUpDownHeight)
        Me.GroupBoxSize.Controls.Add(Me.Label1)
        Me.GroupBoxSize.Controls.Add(Me.NumericUpDownWidht)
        Me.GroupBoxSize.Dock = CType(resources.GetObject("GroupBoxSize.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSize.Enabled = CType(resources.GetObject("GroupBoxSize.Enabled"), Boolean)
        Me.GroupBoxSize.Font = CType(resources.GetObject("GroupBoxSize.Font"), System.Drawing.Font)
        Me.GroupBoxSize.ImeMode = CType(resources.GetObject("GroupBoxSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSize.Location = CType(resources.GetObject("GroupBoxSize.Location"), System.Drawing.Point)
        Me.GroupBoxSize.Name = "GroupBoxSize"
        Me.GroupBoxSize.RightToLeft = CType(resources.GetObject("GroupBoxSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSize.Size = CType(resources.GetObject("GroupBoxSize.Size"), System.Drawing.Size)
        Me.GroupBoxSize.TabIndex = CType(resources.GetObject("GroupBoxSize.TabIndex"), Integer)
        Me.GroupBoxSize.TabStop = False
        Me.GroupBoxSize.Text = resources.GetString("GroupBoxSize.Text")
        Me.GroupBoxSize.Visible = CType(resources.GetObject("GroupBoxSize.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        'NumericUpDownHeight
        '
        Me.NumericUpDownHeight.AccessibleDescription = resources.GetString("NumericUpDownHeight.AccessibleDescription")
        Me.NumericUpDownHeight.AccessibleName = resources.GetString("NumericUpDownHeight.AccessibleName")
        Me.NumericUpDownHeight.Anchor = CType(resources.GetObject("NumericUpDownHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownHeight.DecimalPlaces = 2
        Me.NumericUpDownHeight.Dock = CType(resources.GetObject("NumericUpDownHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownHeight.Enabled = CType(resources.GetObject("NumericUpDownHeight.Enabled"), Boolean)
        Me.NumericUpDownHeight.Font = CType(resources.GetObject("NumericUpDownHeight.Font"), System.Drawing.Font)
        Me.NumericUpDownHeight.ImeMode = CType(resources.GetObject("NumericUpDownHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownHeight.Location = CType(resources.GetObject("NumericUpDownHeight.Location"), System.Drawing.Point)
        Me.NumericUpDownHeight.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownHeight.Name = "NumericUpDownHeight"
        Me.NumericUpDownHeight.RightToLeft = CType(resources.GetObject("NumericUpDownHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownHeight.Size = CType(resources.GetObject("NumericUpDownHeight.Size"), System.Drawing.Size)
        Me.NumericUpDownHeight.TabIndex = CType(resources.GetObject("NumericUpDownHeight.TabIndex"), Integer)
        Me.NumericUpDownHeight.TextAlign = CType(resources.GetObject("NumericUpDownHeight.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownHeight.ThousandsSeparator = CType(resources.GetObject("NumericUpDownHeight.ThousandsSeparator"), Boolean)
        Me.NumericUpDownHeight.UpDownAlign = CType(resources.GetObject("NumericUpDownHeight.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownHeight.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.NumericUpDownHeight.Visible = CType(resources.GetObject("NumericUpDownHeight.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownTopbound)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownLeftBound)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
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
        'NumericUpDownTopbound
        '
        Me.NumericUpDownTopbound.AccessibleDescription = resources.GetString("NumericUpDownTopbound.AccessibleDescription")
        Me.NumericUpDownTopbound.AccessibleName = resources.GetString("NumericUpDownTopbound.AccessibleName")
        Me.NumericUpDownTopbound.Anchor = CType(resources.GetObject("NumericUpDownTopbound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTopbound.DecimalPlaces = 2
        Me.NumericUpDownTopbound.Dock = CType(resources.GetObject("NumericUpDownTopbound.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTopbound.Enabled = CType(resources.GetObject("NumericUpDownTopbound.Enabled"), Boolean)
        Me.NumericUpDownTopbound.Font = CType(resources.GetObject("NumericUpDownTopbound.Font"), System.Drawing.Font)
        Me.NumericUpDownTopbound.ImeMode = CType(resources.GetObject("NumericUpDownTopbound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTopbound.Location = CType(resources.GetObject("NumericUpDownTopbound.Location"), System.Drawing.Point)
        Me.NumericUpDownTopbound.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownTopbound.Name = "NumericUpDownTopbound"
        Me.NumericUpDownTopbound.RightToLeft = CType(resources.GetObject("NumericUpDownTopbound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTopbound.Size = CType(resources.GetObject("NumericUpDownTopbound.Size"), System.Drawing.Size)
        Me.NumericUpDownTopbound.TabIndex = CType(resources.GetObject("NumericUpDownTopbound.TabIndex"), Integer)
        Me.NumericUpDownTopbound.TextAlign = CType(resources.GetObject("NumericUpDownTopbound.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTopbound.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTopbound.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTopbound.UpDownAlign = CType(resources.GetObject("NumericUpDownTopbound.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTopbound.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownTopbound.Visible = CType(resources.GetObject("NumericUpDownTopbound.Visible"), Boolean)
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
        'NumericUpDownLeftBound
        '
        Me.NumericUpDownLeftBound.AccessibleDescription = resources.GetString("NumericUpDownLeftBound.AccessibleDescription")
        Me.NumericUpDownLeftBound.AccessibleName = resources.GetString("NumericUpDownLeftBound.AccessibleName")
        Me.NumericUpDownLeftBound.Anchor = CType(resources.GetObject("NumericUpDownLeftBound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownLeftBound.DecimalPlaces = 2
        Me.NumericUpDownLeftBound.Dock = CType(resources.GetObject("NumericUpDownLeftBound.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownLeftBound.Enabled = CType(resources.GetObject("NumericUpDownLeftBound.Enabled"), Boolean)
        Me.NumericUpDownLeftBound.Font = CType(resources.GetObject("NumericUpDownLeftBound.Font"), System.Drawing.Font)
        Me.NumericUpDownLeftBound.ImeMode = CType(resources.GetObject("NumericUpDownLeftBound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownLeftBound.Location = CType(resources.GetObject("NumericUpDownLeftBound.Location"), System.Drawing.Point)
        Me.NumericUpDownLeftBound.Name = "NumericUpDownLeftBound"
        Me.NumericUpDownLeftBound.RightToLeft = CType(resources.GetObject("NumericUpDownLeftBound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownLeftBound.Size = CType(resources.GetObject("NumericUpDownLeftBound.Size"), System.Drawing.Size)
        Me.NumericUpDownLeftBound.TabIndex = CType(resources.GetObject("NumericUpDownLeftBound.TabIndex"), Integer)
        Me.NumericUpDownLeftBound.TextAlign = CType(resources.GetObject("NumericUpDownLeftBound.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownLeftBound.ThousandsSeparator = CType(resources.GetObject("NumericUpDownLeftBound.ThousandsSeparator"), Boolean)
        Me.NumericUpDownLeftBound.UpDownAlign = CType(resources.GetObject("NumericUpDownLeftBound.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownLeftBound.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownLeftBound.Visible = CType(resources.GetObject("NumericUpDownLeftBound.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownCountY)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownCountX)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleDescription = resources.GetString("PictureBox3.AccessibleDescription")
        Me.PictureBox3.AccessibleName = resources.GetString("PictureBox3.AccessibleName")
        Me.PictureBox3.Anchor = CType(resources.GetObject("PictureBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Dock = CType(resources.GetObject("PictureBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox3.Enabled = CType(resources.GetObject("PictureBox3.Enabled"), Boolean)
        Me.PictureBox3.Font = CType(resources.GetObject("PictureBox3.Font"), System.Drawing.Font)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = CType(resources.GetObject("PictureBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox3.Location = CType(resources.GetObject("PictureBox3.Location"), System.Drawing.Point)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.RightToLeft = CType(resources.GetObject("PictureBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox3.Size = CType(resources.GetObject("PictureBox3.Size"), System.Drawing.Size)
        Me.PictureBox3.SizeMode = CType(resources.GetObject("PictureBox3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox3.TabIndex = CType(resources.GetObject("PictureBox3.TabIndex"), Integer)
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Text = resources.GetString("PictureBox3.Text")
        Me.PictureBox3.Visible = CType(resources.GetObject("PictureBox3.Visible"), Boolean)
        '
        'NumericUpDownCountY
        '
        Me.NumericUpDownCountY.AccessibleDescription = resources.GetString("NumericUpDownCountY.AccessibleDescription")
        Me.NumericUpDownCountY.AccessibleName = resources.GetString("NumericUpDownCountY.AccessibleName")
        Me.NumericUpDownCountY.Anchor = CType(resources.GetObject("NumericUpDownCountY.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownCountY.Dock = CType(resources.GetObject("NumericUpDownCountY.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownCountY.Enabled = CType(resources.GetObject("NumericUpDownCountY.Enabled"), Boolean)
        Me.NumericUpDownCountY.Font = CType(resources.GetObject("NumericUpDownCountY.Font"), System.Drawing.Font)
        Me.NumericUpDownCountY.ImeMode = CType(resources.GetObject("NumericUpDownCountY.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownCountY.Location = CType(resources.GetObject("NumericUpDownCountY.Location"), System.Drawing.Point)
        Me.NumericUpDownCountY.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownCountY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownCountY.Name = "NumericUpDownCountY"
        Me.NumericUpDownCountY.RightToLeft = CType(resources.GetObject("NumericUpDownCountY.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownCountY.Size = CType(resources.GetObject("NumericUpDownCountY.Size"), System.Drawing.Size)
        Me.NumericUpDownCountY.TabIndex = CType(resources.GetObject("NumericUpDownCountY.TabIndex"), Integer)
        Me.NumericUpDownCountY.TextAlign = CType(resources.GetObject("NumericUpDownCountY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownCountY.ThousandsSeparator = CType(resources.GetObject("NumericUpDownCountY.ThousandsSeparator"), Boolean)
        Me.NumericUpDownCountY.UpDownAlign = CType(resources.GetObject("NumericUpDownCountY.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownCountY.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownCountY.Visible = CType(resources.GetObject("NumericUpDownCountY.Visible"), Boolean)
        '
        'NumericUpDownCountX
        '
        Me.NumericUpDownCountX.AccessibleDescription = resources.GetString("NumericUpDownCountX.AccessibleDescription")
        Me.NumericUpDownCountX.AccessibleName = resources.GetString("NumericUpDownCountX.AccessibleName")
        Me.NumericUpDownCountX.Anchor = CType(resources.GetObject("NumericUpDownCountX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownCountX.Dock = CType(resources.GetObject("NumericUpDownCountX.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownCountX.Enabled = CType(resources.GetObject("NumericUpDownCountX.Enabled"), Boolean)
        Me.NumericUpDownCountX.Font = CType(resources.GetObject("NumericUpDownCountX.Font"), System.Drawing.Font)
        Me.NumericUpDownCountX.ImeMode = CType(resources.GetObject("NumericUpDownCountX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownCountX.Location = CType(resources.GetObject("NumericUpDownCountX.Location"), System.Drawing.Point)
        Me.NumericUpDownCountX.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownCountX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownCountX.Name = "NumericUpDownCountX"
        Me.NumericUpDownCountX.RightToLeft = CType(resources.GetObject("NumericUpDownCountX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownCountX.Size = CType(resources.GetObject("NumericUpDownCountX.Size"), System.Drawing.Size)
        Me.NumericUpDownCountX.TabIndex = CType(resources.GetObject("NumericUpDownCountX.TabIndex"), Integer)
        Me.NumericUpDownCountX.TextAlign = CType(resources.GetObject("NumericUpDownCountX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownCountX.ThousandsSeparator = CType(resources.GetObject("NumericUpDownCountX.ThousandsSeparator"), Boolean)
        Me.NumericUpDownCountX.UpDownAlign = CType(resources.GetObject("NumericUpDownCountX.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownCountX.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownCountX.Visible = CType(resources.GetObject("NumericUpDownCountX.Visible"), Boolean)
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
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.PictureBox4)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownSpaceY)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownSpaceX)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'PictureBox4
        '
        Me.PictureBox4.AccessibleDescription = resources.GetString("PictureBox4.AccessibleDescription")
        Me.PictureBox4.AccessibleName = resources.GetString("PictureBox4.AccessibleName")
        Me.PictureBox4.Anchor = CType(resources.GetObject("PictureBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Dock = CType(resources.GetObject("PictureBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox4.Enabled = CType(resources.GetObject("PictureBox4.Enabled"), Boolean)
        Me.PictureBox4.Font = CType(resources.GetObject("PictureBox4.Font"), System.Drawing.Font)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.ImeMode = CType(resources.GetObject("PictureBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox4.Location = CType(resources.GetObject("PictureBox4.Location"), System.Drawing.Point)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.RightToLeft = CType(resources.GetObject("PictureBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox4.Size = CType(resources.GetObject("PictureBox4.Size"), System.Drawing.Size)
        Me.PictureBox4.SizeMode = CType(resources.GetObject("PictureBox4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox4.TabIndex = CType(resources.GetObject("PictureBox4.TabIndex"), Integer)
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Text = resources.GetString("PictureBox4.Text")
        Me.PictureBox4.Visible = CType(resources.GetObject("PictureBox4.Visible"), Boolean)
        '
        'NumericUpDownSpaceY
        '
        Me.NumericUpDownSpaceY.AccessibleDescription = resources.GetString("NumericUpDownSpaceY.AccessibleDescription")
        Me.NumericUpDownSpaceY.AccessibleName = resources.GetString("NumericUpDownSpaceY.AccessibleName")
        Me.NumericUpDownSpaceY.Anchor = CType(resources.GetObject("NumericUpDownSpaceY.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSpaceY.DecimalPlaces = 2
        Me.NumericUpDownSpaceY.Dock = CType(resources.GetObject("NumericUpDownSpaceY.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownSpaceY.Enabled = CType(resources.GetObject("NumericUpDownSpaceY.Enabled"), Boolean)
        Me.NumericUpDownSpaceY.Font = CType(resources.GetObject("NumericUpDownSpaceY.Font"), System.Drawing.Font)
        Me.NumericUpDownSpaceY.ImeMode = CType(resources.GetObject("NumericUpDownSpaceY.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownSpaceY.Location = CType(resources.GetObject("NumericUpDownSpaceY.Location"), System.Drawing.Point)
        Me.NumericUpDownSpaceY.Name = "NumericUpDownSpaceY"
        Me.NumericUpDownSpaceY.RightToLeft = CType(resources.GetObject("NumericUpDownSpaceY.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownSpaceY.Size = CType(resources.GetObject("NumericUpDownSpaceY.Size"), System.Drawing.Size)
        Me.NumericUpDownSpaceY.TabIndex = CType(resources.GetObject("NumericUpDownSpaceY.TabIndex"), Integer)
        Me.NumericUpDownSpaceY.TextAlign = CType(resources.GetObject("NumericUpDownSpaceY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownSpaceY.ThousandsSeparator = CType(resources.GetObject("NumericUpDownSpaceY.ThousandsSeparator"), Boolean)
        Me.NumericUpDownSpaceY.UpDownAlign = CType(resources.GetObject("NumericUpDownSpaceY.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownSpaceY.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownSpaceY.Visible = CType(resources.GetObject("NumericUpDownSpaceY.Visible"), Boolean)
        '
        'NumericUpDownSpaceX
        '
        Me.NumericUpDownSpaceX.AccessibleDescription = resources.GetString("NumericUpDownSpaceX.AccessibleDescription")
        Me.NumericUpDownSpaceX.AccessibleName = resources.GetString("NumericUpDownSpaceX.AccessibleName")
        Me.NumericUpDownSpaceX.Anchor = CType(resources.GetObject("NumericUpDownSpaceX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSpaceX.DecimalPlaces = 2
        Me.NumericUpDownSpaceX.Dock = CType(resources.GetObject("NumericUpDownSpaceX.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownSpaceX.Enabled = CType(resources.GetObject("NumericUpDownSpaceX.Enabled"), Boolean)
        Me.NumericUpDownSpaceX.Font = CType(resources.GetObject("NumericUpDownSpaceX.Font"), System.Drawing.Font)
        Me.NumericUpDownSpaceX.ImeMode = CType(resources.GetObject("NumericUpDownSpaceX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownSpaceX.Location = CType(resources.GetObject("NumericUpDownSpaceX.Location"), System.Drawing.Point)
        Me.NumericUpDownSpaceX.Name = "NumericUpDownSpaceX"
        Me.NumericUpDownSpaceX.RightToLeft = CType(resources.GetObject("NumericUpDownSpaceX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownSpaceX.Size = CType(resources.GetObject("NumericUpDownSpaceX.Size"), System.Drawing.Size)
        Me.NumericUpDownSpaceX.TabIndex = CType(resources.GetObject("NumericUpDownSpaceX.TabIndex"), Integer)
        Me.NumericUpDownSpaceX.TextAlign = CType(resources.GetObject("NumericUpDownSpaceX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownSpaceX.ThousandsSeparator = CType(resources.GetObject("NumericUpDownSpaceX.ThousandsSeparator"), Boolean)
        Me.NumericUpDownSpaceX.UpDownAlign = CType(resources.GetObject("NumericUpDownSpaceX.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownSpaceX.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownSpaceX.Visible = CType(resources.GetObject("NumericUpDownSpaceX.Visible"), Boolean)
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
        'GroupBoxEtiketten
        '
        Me.GroupBoxEtiketten.AccessibleDescription = resources.GetString("GroupBoxEtiketten.AccessibleDescription")
        Me.GroupBoxEtiketten.AccessibleName = resources.GetString("GroupBoxEtiketten.AccessibleName")
        Me.GroupBoxEtiketten.Anchor = CType(resources.GetObject("GroupBoxEtiketten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxEtiketten.BackgroundImage = CType(resources.GetObject("GroupBoxEtiketten.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxEtiketten.Controls.Add(Me.ComboBoxEtiketten)
        Me.GroupBoxEtiketten.Dock = CType(resources.GetObject("GroupBoxEtiketten.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxEtiketten.Enabled = CType(resources.GetObject("GroupBoxEtiketten.Enabled"), Boolean)
        Me.GroupBoxEtiketten.Font = CType(resources.GetObject("GroupBoxEtiketten.Font"), System.Drawing.Font)
        Me.GroupBoxEtiketten.ImeMode = CType(resources.GetObject("GroupBoxEtiketten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxEtiketten.Location = CType(resources.GetObject("GroupBoxEtiketten.Location"), System.Drawing.Point)
        Me.GroupBoxEtiketten.Name = "GroupBoxEtiketten"
        Me.GroupBoxEtiketten.RightToLeft = CType(resources.GetObject("GroupBoxEtiketten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxEtiketten.Size = CType(resources.GetObject("GroupBoxEtiketten.Size"), System.Drawing.Size)
        Me.GroupBoxEtiketten.TabIndex = CType(resources.GetObject("GroupBoxEtiketten.TabIndex"), Integer)
        Me.GroupBoxEtiketten.TabStop = False
        Me.GroupBoxEtiketten.Text = resources.GetString("GroupBoxEtiketten.Text")
        Me.GroupBoxEtiketten.Visible = CType(resources.GetObject("GroupBoxEtiketten.Visible"), Boolean)
        '
        'ComboBoxEtiketten
        '
        Me.ComboBoxEtiketten.AccessibleDescription = resources.GetString("ComboBoxEtiketten.AccessibleDescription")
        Me.ComboBoxEtiketten.AccessibleName = resources.GetString("ComboBoxEtiketten.AccessibleName")
        Me.ComboBoxEtiketten.Anchor = CType(resources.GetObject("ComboBoxEtiketten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEtiketten.BackgroundImage = CType(resources.GetObject("ComboBoxEtiketten.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxEtiketten.Dock = CType(resources.GetObject("ComboBoxEtiketten.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxEtiketten.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEtiketten.Enabled = CType(resources.GetObject("ComboBoxEtiketten.Enabled"), Boolean)
        Me.ComboBoxEtiketten.Font = CType(resources.GetObject("ComboBoxEtiketten.Font"), System.Drawing.Font)
        Me.ComboBoxEtiketten.ImeMode = CType(resources.GetObject("ComboBoxEtiketten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxEtiketten.IntegralHeight = CType(resources.GetObject("ComboBoxEtiketten.IntegralHeight"), Boolean)
        Me.ComboBoxEtiketten.ItemHeight = CType(resources.GetObject("ComboBoxEtiketten.ItemHeight"), Integer)
        Me.ComboBoxEtiketten.Location = CType(resources.GetObject("ComboBoxEtiketten.Location"), System.Drawing.Point)
        Me.ComboBoxEtiketten.MaxDropDownItems = CType(resources.GetObject("ComboBoxEtiketten.MaxDropDownItems"), Integer)
        Me.ComboBoxEtiketten.MaxLength = CType(resources.GetObject("ComboBoxEtiketten.MaxLength"), Integer)
        Me.ComboBoxEtiketten.Name = "ComboBoxEtiketten"
        Me.ComboBoxEtiketten.RightToLeft = CType(resources.GetObject("ComboBoxEtiketten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxEtiketten.Size = CType(resources.GetObject("ComboBoxEtiketten.Size"), System.Drawing.Size)
        Me.ComboBoxEtiketten.TabIndex = CType(resources.GetObject("ComboBoxEtiketten.TabIndex"), Integer)
        Me.ComboBoxEtiketten.Text = resources.GetString("ComboBoxEtiketten.Text")
        Me.ComboBoxEtiketten.Visible = CType(resources.GetObject("ComboBoxEtiketten.Visible"), Boolean)
        '
        'FrmNeueVisitenkarte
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
        Me.Controls.Add(Me.GroupBoxEtiketten)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBoxSize)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.ButtonOk)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmNeueVisitenkarte"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericUpDownWidht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSize.ResumeLayout(False)
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericUpDownTopbound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLeftBound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NumericUpDownCountY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCountX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.NumericUpDownSpaceY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSpaceX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxEtiketten.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
