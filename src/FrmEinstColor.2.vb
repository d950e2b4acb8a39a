Imports System.ComponentModel
Imports System.Resources
Imports Microsoft.Win32

Partial Public Class FrmEinstColor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstColor))
        Me.GroupBoxFüllungBildmuster = New System.Windows.Forms.GroupBox
        Me.CheckBoxImageCenter = New System.Windows.Forms.CheckBox
        Me.GroupBoxDatabindingImage = New System.Windows.Forms.GroupBox
        Me.ComboBoxDatabindingImage = New System.Windows.Forms.ComboBox
        Me.CheckBoxStretch = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBoxTransparent = New System.Windows.Forms.CheckBox
        Me.TextBoxBilddatei = New System.Windows.Forms.TextBox
        Me.LinkLabelFüllungMusterdatei = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBoxFüllungBildmuster = New System.Windows.Forms.PictureBox
        Me.TrackBarFüllungBildmusterhelligkeit = New System.Windows.Forms.TrackBar
        Me.LinkLabelGrafikerweiterungladne = New System.Windows.Forms.LinkLabel
        Me.CheckBoxFüllung = New System.Windows.Forms.CheckBox
        Me.GroupBoxFüllungFärbung = New System.Windows.Forms.GroupBox
        Me.PictureBoxFüllungFarbverlauf8 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbverlauf1 = New System.Windows.Forms.PictureBox
        Me.GroupBoxFüllungFüllmuster = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBoxFüllungFüllmuster = New System.Windows.Forms.PictureBox
        Me.GroupBoxFüllungFarbwahl = New System.Windows.Forms.GroupBox
        Me.ButtonFüllungFarbemehr = New System.Windows.Forms.Button
        Me.PictureBoxFüllungFarbwahl = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbe2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxFüllungFarbe1 = New System.Windows.Forms.PictureBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.GroupBoxFüllungBildmuster.SuspendLayout()
        Me.GroupBoxDatabindingImage.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBarFüllungBildmusterhelligkeit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFüllungFärbung.SuspendLayout()
        Me.GroupBoxFüllungFüllmuster.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBoxFüllungFarbwahl.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxFüllungBildmuster
        '
        Me.GroupBoxFüllungBildmuster.AccessibleDescription = resources.GetString("GroupBoxFüllungBildmuster.AccessibleDescription")
        Me.GroupBoxFüllungBildmuster.AccessibleName = resources.GetString("GroupBoxFüllungBildmuster.AccessibleName")
        Me.GroupBoxFüllungBildmuster.Anchor = CType(resources.GetObject("GroupBoxFüllungBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFüllungBildmuster.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GroupBoxFüllungBildmuster.BackgroundImage = CType(resources.GetObject("GroupBoxFüllungBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.CheckBoxImageCenter)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.GroupBoxDatabindingImage)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.CheckBoxStretch)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.Label8)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.CheckBoxTransparent)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.TextBoxBilddatei)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.LinkLabelFüllungMusterdatei)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.Panel1)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.TrackBarFüllungBildmusterhelligkeit)
        Me.GroupBoxFüllungBildmuster.Controls.Add(Me.LinkLabelGrafikerweiterungladne)
        Me.GroupBoxFüllungBildmuster.Dock = CType(resources.GetObject("GroupBoxFüllungBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFüllungBildmuster.Enabled = CType(resources.GetObject("GroupBoxFüllungBildmuster.Enabled"), Boolean)
        Me.GroupBoxFüllungBildmuster.Font = CType(resources.GetObject("GroupBoxFüllungBildmuster.Font"), System.Drawing.Font)
        Me.GroupBoxFüllungBildmuster.ImeMode = CType(resources.GetObject("GroupBoxFüllungBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFüllungBildmuster.Location = CType(resources.GetObject("GroupBoxFüllungBildmuster.Location"), System.Drawing.Point)
        Me.GroupBoxFüllungBildmuster.Name = "GroupBoxFüllungBildmuster"
        Me.GroupBoxFüllungBildmuster.RightToLeft = CType(resources.GetObject("GroupBoxFüllungBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFüllungBildmuster.Size = CType(resources.GetObject("GroupBoxFüllungBildmuster.Size"), System.Drawing.Size)
        Me.GroupBoxFüllungBildmuster.TabIndex = CType(resources.GetObject("GroupBoxFüllungBildmuster.TabIndex"), Integer)
        Me.GroupBoxFüllungBildmuster.TabStop = False
        Me.GroupBoxFüllungBildmuster.Text = resources.GetString("GroupBoxFüllungBildmuster.Text")
        Me.GroupBoxFüllungBildmuster.Visible = CType(resources.GetObject("GroupBoxFüllungBildmuster.Visible"), Boolean)
        '
        'CheckBoxImageCenter
        '
        Me.CheckBoxImageCenter.AccessibleDescription = resources.GetString("CheckBoxImageCenter.AccessibleDescription")
        Me.CheckBoxImageCenter.AccessibleName = resources.GetString("CheckBoxImageCenter.AccessibleName")
        Me.CheckBoxImageCenter.Anchor = CType(resources.GetObject("CheckBoxImageCenter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxImageCenter.Appearance = CType(resources.GetObject("CheckBoxImageCenter.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxImageCenter.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxImageCenter.BackgroundImage = CType(resources.GetObject("CheckBoxImageCenter.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxImageCenter.CheckAlign = CType(resources.GetObject("CheckBoxImageCenter.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxImageCenter.Dock = CType(resources.GetObject("CheckBoxImageCenter.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxImageCenter.Enabled = CType(resources.GetObject("CheckBoxImageCenter.Enabled"), Boolean)
        Me.CheckBoxImageCenter.FlatStyle = CType(resources.GetObject("CheckBoxImageCenter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxImageCenter.Font = CType(resources.GetObject("CheckBoxImageCenter.Font"), System.Drawing.Font)
        Me.CheckBoxImageCenter.Image = CType(resources.GetObject("CheckBoxImageCenter.Image"), System.Drawing.Image)
        Me.CheckBoxImageCenter.ImageAlign = CType(resources.GetObject("CheckBoxImageCenter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxImageCenter.ImageIndex = CType(resources.GetObject("CheckBoxImageCenter.ImageIndex"), Integer)
        Me.CheckBoxImageCenter.ImeMode = CType(resources.GetObject("CheckBoxImageCenter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxImageCenter.Location = CType(resources.GetObject("CheckBoxImageCenter.Location"), System.Drawing.Point)
        Me.CheckBoxImageCenter.Name = "CheckBoxImageCenter"
        Me.CheckBoxImageCenter.RightToLeft = CType(resources.GetObject("CheckBoxImageCenter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxImageCenter.Size = CType(resources.GetObject("CheckBoxImageCenter.Size"), System.Drawing.Size)
        Me.CheckBoxImageCenter.TabIndex = CType(resources.GetObject("CheckBoxImageCenter.TabIndex"), Integer)
        Me.CheckBoxImageCenter.Text = resources.GetString("CheckBoxImageCenter.Text")
        Me.CheckBoxImageCenter.TextAlign = CType(resources.GetObject("CheckBoxImageCenter.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxImageCenter.Visible = CType(resources.GetObject("CheckBoxImageCenter.Visible"), Boolean)
        '
        'GroupBoxDatabindingImage
        '
        Me.GroupBoxDatabindingImage.AccessibleDescription = resources.GetString("GroupBoxDatabindingImage.AccessibleDescription")
        Me.GroupBoxDatabindingImage.AccessibleName = resources.GetString("GroupBoxDatabindingImage.AccessibleName")
        Me.GroupBoxDatabindingImage.Anchor = CType(resources.GetObject("GroupBoxDatabindingImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDatabindingImage.BackgroundImage = CType(resources.GetObject("GroupBoxDatabindingImage.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDatabindingImage.Controls.Add(Me.ComboBoxDatabindingImage)
        Me.GroupBoxDatabindingImage.Dock = CType(resources.GetObject("GroupBoxDatabindingImage.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxDatabindingImage.Enabled = CType(resources.GetObject("GroupBoxDatabindingImage.Enabled"), Boolean)
        Me.GroupBoxDatabindingImage.Font = CType(resources.GetObject("GroupBoxDatabindingImage.Font"), System.Drawing.Font)
        Me.GroupBoxDatabindingImage.ImeMode = CType(resources.GetObject("GroupBoxDatabindingImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxDatabindingImage.Location = CType(resources.GetObject("GroupBoxDatabindingImage.Location"), System.Drawing.Point)
        Me.GroupBoxDatabindingImage.Name = "GroupBoxDatabindingImage"
        Me.GroupBoxDatabindingImage.RightToLeft = CType(resources.GetObject("GroupBoxDatabindingImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxDatabindingImage.Size = CType(resources.GetObject("GroupBoxDatabindingImage.Size"), System.Drawing.Size)
        Me.GroupBoxDatabindingImage.TabIndex = CType(resources.GetObject("GroupBoxDatabindingImage.TabIndex"), Integer)
        Me.GroupBoxDatabindingImage.TabStop = False
        Me.GroupBoxDatabindingImage.Text = resources.GetString("GroupBoxDatabindingImage.Text")
        Me.GroupBoxDatabindingImage.Visible = CType(resources.GetObject("GroupBoxDatabindingImage.Visible"), Boolean)
        '
        'ComboBoxDatabindingImage
        '
        Me.ComboBoxDatabindingImage.AccessibleDescription = resources.GetString("ComboBoxDatabindingImage.AccessibleDescription")
        Me.ComboBoxDatabindingImage.AccessibleName = resources.GetString("ComboBoxDatabindingImage.AccessibleName")
        Me.ComboBoxDatabindingImage.Anchor = CType(resources.GetObject("ComboBoxDatabindingImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxDatabindingImage.BackgroundImage = CType(resources.GetObject("ComboBoxDatabindingImage.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxDatabindingImage.Dock = CType(resources.GetObject("ComboBoxDatabindingImage.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxDatabindingImage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDatabindingImage.Enabled = CType(resources.GetObject("ComboBoxDatabindingImage.Enabled"), Boolean)
        Me.ComboBoxDatabindingImage.Font = CType(resources.GetObject("ComboBoxDatabindingImage.Font"), System.Drawing.Font)
        Me.ComboBoxDatabindingImage.ImeMode = CType(resources.GetObject("ComboBoxDatabindingImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxDatabindingImage.IntegralHeight = CType(resources.GetObject("ComboBoxDatabindingImage.IntegralHeight"), Boolean)
        Me.ComboBoxDatabindingImage.ItemHeight = CType(resources.GetObject("ComboBoxDatabindingImage.ItemHeight"), Integer)
        Me.ComboBoxDatabindingImage.Location = CType(resources.GetObject("ComboBoxDatabindingImage.Location"), System.Drawing.Point)
        Me.ComboBoxDatabindingImage.MaxDropDownItems = CType(resources.GetObject("ComboBoxDatabindingImage.MaxDropDownItems"), Integer)
        Me.ComboBoxDatabindingImage.MaxLength = CType(resources.GetObject("ComboBoxDatabindingImage.MaxLength"), Integer)
        Me.ComboBoxDatabindingImage.Name = "ComboBoxDatabindingImage"
        Me.ComboBoxDatabindingImage.RightToLeft = CType(resources.GetObject("ComboBoxDatabindingImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxDatabindingImage.Size = CType(resources.GetObject("ComboBoxDatabindingImage.Size"), System.Drawing.Size)
        Me.ComboBoxDatabindingImage.TabIndex = CType(resources.GetObject("ComboBoxDatabindingImage.TabIndex"), Integer)
        Me.ComboBoxDatabindingImage.Text = resources.GetString("ComboBoxDatabindingImage.Text")
        Me.ComboBoxDatabindingImage.Visible = CType(resources.GetObject("ComboBoxDatabindingImage.Visible"), Boolean)
        '
        'CheckBoxStretch
        '
        Me.CheckBoxStretch.AccessibleDescription = resources.GetString("CheckBoxStretch.AccessibleDescription")
        Me.CheckBoxStretch.AccessibleName = resources.GetString("CheckBoxStretch.AccessibleName")
        Me.CheckBoxStretch.Anchor = CType(resources.GetObject("CheckBoxStretch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxStretch.Appearance = CType(resources.GetObject("CheckBoxStretch.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxStretch.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxStretch.BackgroundImage = CType(resources.GetObject("CheckBoxStretch.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxStretch.CheckAlign = CType(resources.GetObject("CheckBoxStretch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxStretch.Dock = CType(resources.GetObject("CheckBoxStretch.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxStretch.Enabled = CType(resources.GetObject("CheckBoxStretch.Enabled"), Boolean)
        Me.CheckBoxStretch.FlatStyle = CType(resources.GetObject("CheckBoxStretch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxStretch.Font = CType(resources.GetObject("CheckBoxStretch.Font"), System.Drawing.Font)
        Me.CheckBoxStretch.Image = CType(resources.GetObject("CheckBoxStretch.Image"), System.Drawing.Image)
        Me.CheckBoxStretch.ImageAlign = CType(resources.GetObject("CheckBoxStretch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxStretch.ImageIndex = CType(resources.GetObject("CheckBoxStretch.ImageIndex"), Integer)
        Me.CheckBoxStretch.ImeMode = CType(resources.GetObject("CheckBoxStretch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxStretch.Location = CType(resources.GetObject("CheckBoxStretch.Location"), System.Drawing.Point)
        Me.CheckBoxStretch.Name = "CheckBoxStretch"
        Me.CheckBoxStretch.RightToLeft = CType(resources.GetObject("CheckBoxStretch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxStretch.Size = CType(resources.GetObject("CheckBoxStretch.Size"), System.Drawing.Size)
        Me.CheckBoxStretch.TabIndex = CType(resources.GetObject("CheckBoxStretch.TabIndex"), Integer)
        Me.CheckBoxStretch.Text = resources.GetString("CheckBoxStretch.Text")
        Me.CheckBoxStretch.TextAlign = CType(resources.GetObject("CheckBoxStretch.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxStretch.Visible = CType(resources.GetObject("CheckBoxStretch.Visible"), Boolean)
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
        'CheckBoxTransparent
        '
        Me.CheckBoxTransparent.AccessibleDescription = resources.GetString("CheckBoxTransparent.AccessibleDescription")
        Me.CheckBoxTransparent.AccessibleName = resources.GetString("CheckBoxTransparent.AccessibleName")
        Me.CheckBoxTransparent.Anchor = CType(resources.GetObject("CheckBoxTransparent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTransparent.Appearance = CType(resources.GetObject("CheckBoxTransparent.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTransparent.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxTransparent.BackgroundImage = CType(resources.GetObject("CheckBoxTransparent.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTransparent.CheckAlign = CType(resources.GetObject("CheckBoxTransparent.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTransparent.Dock = CType(resources.GetObject("CheckBoxTransparent.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTransparent.Enabled = CType(resources.GetObject("CheckBoxTransparent.Enabled"), Boolean)
        Me.CheckBoxTransparent.FlatStyle = CType(resources.GetObject("CheckBoxTransparent.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTransparent.Font = CType(resources.GetObject("CheckBoxTransparent.Font"), System.Drawing.Font)
        Me.CheckBoxTransparent.Image = CType(resources.GetObject("CheckBoxTransparent.Image"), System.Drawing.Image)
        Me.CheckBoxTransparent.ImageAlign = CType(resources.GetObject("CheckBoxTransparent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTransparent.ImageIndex = CType(resources.GetObject("CheckBoxTransparent.ImageIndex"), Integer)
        Me.CheckBoxTransparent.ImeMode = CType(resources.GetObject("CheckBoxTransparent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTransparent.Location = CType(resources.GetObject("CheckBoxTransparent.Location"), System.Drawing.Point)
        Me.CheckBoxTransparent.Name = "CheckBoxTransparent"
        Me.CheckBoxTransparent.RightToLeft = CType(resources.GetObject("CheckBoxTransparent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTransparent.Size = CType(resources.GetObject("CheckBoxTransparent.Size"), System.Drawing.Size)
        Me.CheckBoxTransparent.TabIndex = CType(resources.GetObject("CheckBoxTransparent.TabIndex"), Integer)
        Me.CheckBoxTransparent.Text = resources.GetString("CheckBoxTransparent.Text")
        Me.CheckBoxTransparent.TextAlign = CType(resources.GetObject("CheckBoxTransparent.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTransparent.Visible = CType(resources.GetObject("CheckBoxTransparent.Visible"), Boolean)
        '
        'TextBoxBilddatei
        '
        Me.TextBoxBilddatei.AccessibleDescription = resources.GetString("TextBoxBilddatei.AccessibleDescription")
        Me.TextBoxBilddatei.AccessibleName = resources.GetString("TextBoxBilddatei.AccessibleName")
        Me.TextBoxBilddatei.Anchor = CType(resources.GetObject("TextBoxBilddatei.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBilddatei.AutoSize = CType(resources.GetObject("TextBoxBilddatei.AutoSize"), Boolean)
        Me.TextBoxBilddatei.BackgroundImage = CType(resources.GetObject("TextBoxBilddatei.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxBilddatei.Dock = CType(resources.GetObject("TextBoxBilddatei.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxBilddatei.Enabled = CType(resources.GetObject("TextBoxBilddatei.Enabled"), Boolean)
        Me.TextBoxBilddatei.Font = CType(resources.GetObject("TextBoxBilddatei.Font"), System.Drawing.Font)
        Me.TextBoxBilddatei.ImeMode = CType(resources.GetObject("TextBoxBilddatei.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxBilddatei.Location = CType(resources.GetObject("TextBoxBilddatei.Location"), System.Drawing.Point)
        Me.TextBoxBilddatei.MaxLength = CType(resources.GetObject("TextBoxBilddatei.MaxLength"), Integer)
        Me.TextBoxBilddatei.Multiline = CType(resources.GetObject("TextBoxBilddatei.Multiline"), Boolean)
        Me.TextBoxBilddatei.Name = "TextBoxBilddatei"
        Me.TextBoxBilddatei.PasswordChar = CType(resources.GetObject("TextBoxBilddatei.PasswordChar"), Char)
        Me.TextBoxBilddatei.ReadOnly = True
        Me.TextBoxBilddatei.RightToLeft = CType(resources.GetObject("TextBoxBilddatei.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxBilddatei.ScrollBars = CType(resources.GetObject("TextBoxBilddatei.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxBilddatei.Size = CType(resources.GetObject("TextBoxBilddatei.Size"), System.Drawing.Size)
        Me.TextBoxBilddatei.TabIndex = CType(resources.GetObject("TextBoxBilddatei.TabIndex"), Integer)
        Me.TextBoxBilddatei.Text = resources.GetString("TextBoxBilddatei.Text")
        Me.TextBoxBilddatei.TextAlign = CType(resources.GetObject("TextBoxBilddatei.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxBilddatei.Visible = CType(resources.GetObject("TextBoxBilddatei.Visible"), Boolean)
        Me.TextBoxBilddatei.WordWrap = CType(resources.GetObject("TextBoxBilddatei.WordWrap"), Boolean)
        '
        'LinkLabelFüllungMusterdatei
        '
        Me.LinkLabelFüllungMusterdatei.AccessibleDescription = resources.GetString("LinkLabelFüllungMusterdatei.AccessibleDescription")
        Me.LinkLabelFüllungMusterdatei.AccessibleName = resources.GetString("LinkLabelFüllungMusterdatei.AccessibleName")
        Me.LinkLabelFüllungMusterdatei.Anchor = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelFüllungMusterdatei.AutoSize = CType(resources.GetObject("LinkLabelFüllungMusterdatei.AutoSize"), Boolean)
        Me.LinkLabelFüllungMusterdatei.Dock = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelFüllungMusterdatei.Enabled = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Enabled"), Boolean)
        Me.LinkLabelFüllungMusterdatei.Font = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Font"), System.Drawing.Font)
        Me.LinkLabelFüllungMusterdatei.Image = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Image"), System.Drawing.Image)
        Me.LinkLabelFüllungMusterdatei.ImageAlign = CType(resources.GetObject("LinkLabelFüllungMusterdatei.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelFüllungMusterdatei.ImageIndex = CType(resources.GetObject("LinkLabelFüllungMusterdatei.ImageIndex"), Integer)
        Me.LinkLabelFüllungMusterdatei.ImeMode = CType(resources.GetObject("LinkLabelFüllungMusterdatei.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelFüllungMusterdatei.LinkArea = CType(resources.GetObject("LinkLabelFüllungMusterdatei.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelFüllungMusterdatei.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabelFüllungMusterdatei.Location = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Location"), System.Drawing.Point)
        Me.LinkLabelFüllungMusterdatei.Name = "LinkLabelFüllungMusterdatei"
        Me.LinkLabelFüllungMusterdatei.RightToLeft = CType(resources.GetObject("LinkLabelFüllungMusterdatei.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabelFüllungMusterdatei.Size = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Size"), System.Drawing.Size)
        Me.LinkLabelFüllungMusterdatei.TabIndex = CType(resources.GetObject("LinkLabelFüllungMusterdatei.TabIndex"), Integer)
        Me.LinkLabelFüllungMusterdatei.TabStop = True
        Me.LinkLabelFüllungMusterdatei.Text = resources.GetString("LinkLabelFüllungMusterdatei.Text")
        Me.LinkLabelFüllungMusterdatei.TextAlign = CType(resources.GetObject("LinkLabelFüllungMusterdatei.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelFüllungMusterdatei.Visible = CType(resources.GetObject("LinkLabelFüllungMusterdatei.Visible"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PictureBoxFüllungBildmuster)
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
        'PictureBoxFüllungBildmuster
        '
        Me.PictureBoxFüllungBildmuster.AccessibleDescription = resources.GetString("PictureBoxFüllungBildmuster.AccessibleDescription")
        Me.PictureBoxFüllungBildmuster.AccessibleName = resources.GetString("PictureBoxFüllungBildmuster.AccessibleName")
        Me.PictureBoxFüllungBildmuster.Anchor = CType(resources.GetObject("PictureBoxFüllungBildmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungBildmuster.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxFüllungBildmuster.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungBildmuster.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungBildmuster.Dock = CType(resources.GetObject("PictureBoxFüllungBildmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungBildmuster.Enabled = CType(resources.GetObject("PictureBoxFüllungBildmuster.Enabled"), Boolean)
        Me.PictureBoxFüllungBildmuster.Font = CType(resources.GetObject("PictureBoxFüllungBildmuster.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungBildmuster.Image = CType(resources.GetObject("PictureBoxFüllungBildmuster.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungBildmuster.ImeMode = CType(resources.GetObject("PictureBoxFüllungBildmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungBildmuster.Location = CType(resources.GetObject("PictureBoxFüllungBildmuster.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungBildmuster.Name = "PictureBoxFüllungBildmuster"
        Me.PictureBoxFüllungBildmuster.RightToLeft = CType(resources.GetObject("PictureBoxFüllungBildmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungBildmuster.Size = CType(resources.GetObject("PictureBoxFüllungBildmuster.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungBildmuster.SizeMode = CType(resources.GetObject("PictureBoxFüllungBildmuster.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungBildmuster.TabIndex = CType(resources.GetObject("PictureBoxFüllungBildmuster.TabIndex"), Integer)
        Me.PictureBoxFüllungBildmuster.TabStop = False
        Me.PictureBoxFüllungBildmuster.Text = resources.GetString("PictureBoxFüllungBildmuster.Text")
        Me.PictureBoxFüllungBildmuster.Visible = CType(resources.GetObject("PictureBoxFüllungBildmuster.Visible"), Boolean)
        '
        'TrackBarFüllungBildmusterhelligkeit
        '
        Me.TrackBarFüllungBildmusterhelligkeit.AccessibleDescription = resources.GetString("TrackBarFüllungBildmusterhelligkeit.AccessibleDescription")
        Me.TrackBarFüllungBildmusterhelligkeit.AccessibleName = resources.GetString("TrackBarFüllungBildmusterhelligkeit.AccessibleName")
        Me.TrackBarFüllungBildmusterhelligkeit.Anchor = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarFüllungBildmusterhelligkeit.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TrackBarFüllungBildmusterhelligkeit.BackgroundImage = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarFüllungBildmusterhelligkeit.Dock = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarFüllungBildmusterhelligkeit.Enabled = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Enabled"), Boolean)
        Me.TrackBarFüllungBildmusterhelligkeit.Font = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Font"), System.Drawing.Font)
        Me.TrackBarFüllungBildmusterhelligkeit.ImeMode = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarFüllungBildmusterhelligkeit.Location = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Location"), System.Drawing.Point)
        Me.TrackBarFüllungBildmusterhelligkeit.Maximum = 20
        Me.TrackBarFüllungBildmusterhelligkeit.Minimum = 1
        Me.TrackBarFüllungBildmusterhelligkeit.Name = "TrackBarFüllungBildmusterhelligkeit"
        Me.TrackBarFüllungBildmusterhelligkeit.Orientation = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarFüllungBildmusterhelligkeit.RightToLeft = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarFüllungBildmusterhelligkeit.Size = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Size"), System.Drawing.Size)
        Me.TrackBarFüllungBildmusterhelligkeit.TabIndex = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.TabIndex"), Integer)
        Me.TrackBarFüllungBildmusterhelligkeit.Text = resources.GetString("TrackBarFüllungBildmusterhelligkeit.Text")
        Me.TrackBarFüllungBildmusterhelligkeit.TickFrequency = 10
        Me.TrackBarFüllungBildmusterhelligkeit.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarFüllungBildmusterhelligkeit.Value = 1
        Me.TrackBarFüllungBildmusterhelligkeit.Visible = CType(resources.GetObject("TrackBarFüllungBildmusterhelligkeit.Visible"), Boolean)
        '
        'LinkLabelGrafikerweiterungladne
        '
        Me.LinkLabelGrafikerweiterungladne.AccessibleDescription = resources.GetString("LinkLabelGrafikerweiterungladne.AccessibleDescription")
        Me.LinkLabelGrafikerweiterungladne.AccessibleName = resources.GetString("LinkLabelGrafikerweiterungladne.AccessibleName")
        Me.LinkLabelGrafikerweiterungladne.Anchor = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelGrafikerweiterungladne.AutoSize = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.AutoSize"), Boolean)
        Me.LinkLabelGrafikerweiterungladne.Dock = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelGrafikerweiterungladne.Enabled = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Enabled"), Boolean)
        Me.LinkLabelGrafikerweiterungladne.Font = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Font"), System.Drawing.Font)
        Me.LinkLabelGrafikerweiterungladne.Image = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Image"), System.Drawing.Image)
        Me.LinkLabelGrafikerweiterungladne.ImageAlign = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelGrafikerweiterungladne.ImageIndex = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.ImageIndex"), Integer)
        Me.LinkLabelGrafikerweiterungladne.ImeMode = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelGrafikerweiterungladne.LinkArea = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelGrafikerweiterungladne.Location = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Location"), System.Drawing.Point)
        Me.LinkLabelGrafikerweiterungladne.Name = "LinkLabelGrafikerweiterungladne"
        Me.LinkLabelGrafikerweiterungladne.RightToLeft = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabelGrafikerweiterungladne.Size = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Size"), System.Drawing.Size)
        Me.LinkLabelGrafikerweiterungladne.TabIndex = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.TabIndex"), Integer)
        Me.LinkLabelGrafikerweiterungladne.TabStop = True
        Me.LinkLabelGrafikerweiterungladne.Text = resources.GetString("LinkLabelGrafikerweiterungladne.Text")
        Me.LinkLabelGrafikerweiterungladne.TextAlign = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelGrafikerweiterungladne.Visible = CType(resources.GetObject("LinkLabelGrafikerweiterungladne.Visible"), Boolean)
        '
        'CheckBoxFüllung
        '
        Me.CheckBoxFüllung.AccessibleDescription = resources.GetString("CheckBoxFüllung.AccessibleDescription")
        Me.CheckBoxFüllung.AccessibleName = resources.GetString("CheckBoxFüllung.AccessibleName")
        Me.CheckBoxFüllung.Anchor = CType(resources.GetObject("CheckBoxFüllung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFüllung.Appearance = CType(resources.GetObject("CheckBoxFüllung.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxFüllung.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxFüllung.BackgroundImage = CType(resources.GetObject("CheckBoxFüllung.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxFüllung.CheckAlign = CType(resources.GetObject("CheckBoxFüllung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFüllung.Dock = CType(resources.GetObject("CheckBoxFüllung.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxFüllung.Enabled = CType(resources.GetObject("CheckBoxFüllung.Enabled"), Boolean)
        Me.CheckBoxFüllung.FlatStyle = CType(resources.GetObject("CheckBoxFüllung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxFüllung.Font = CType(resources.GetObject("CheckBoxFüllung.Font"), System.Drawing.Font)
        Me.CheckBoxFüllung.Image = CType(resources.GetObject("CheckBoxFüllung.Image"), System.Drawing.Image)
        Me.CheckBoxFüllung.ImageAlign = CType(resources.GetObject("CheckBoxFüllung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFüllung.ImageIndex = CType(resources.GetObject("CheckBoxFüllung.ImageIndex"), Integer)
        Me.CheckBoxFüllung.ImeMode = CType(resources.GetObject("CheckBoxFüllung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxFüllung.Location = CType(resources.GetObject("CheckBoxFüllung.Location"), System.Drawing.Point)
        Me.CheckBoxFüllung.Name = "CheckBoxFüllung"
        Me.CheckBoxFüllung.RightToLeft = CType(resources.GetObject("CheckBoxFüllung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxFüllung.Size = CType(resources.GetObject("CheckBoxFüllung.Size"), System.Drawing.Size)
        Me.CheckBoxFüllung.TabIndex = CType(resources.GetObject("CheckBoxFüllung.TabIndex"), Integer)
        Me.CheckBoxFüllung.Text = resources.GetString("CheckBoxFüllung.Text")
        Me.CheckBoxFüllung.TextAlign = CType(resources.GetObject("CheckBoxFüllung.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxFüllung.Visible = CType(resources.GetObject("CheckBoxFüllung.Visible"), Boolean)
        '
        'GroupBoxFüllungFärbung
        '
        Me.GroupBoxFüllungFärbung.AccessibleDescription = resources.GetString("GroupBoxFüllungFärbung.AccessibleDescription")
        Me.GroupBoxFüllungFärbung.AccessibleName = resources.GetString("GroupBoxFüllungFärbung.AccessibleName")
        Me.GroupBoxFüllungFärbung.Anchor = CType(resources.GetObject("GroupBoxFüllungFärbung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFüllungFärbung.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFüllungFärbung.BackgroundImage = CType(resources.GetObject("GroupBoxFüllungFärbung.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf8)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf7)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf6)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf5)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf4)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf3)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf2)
        Me.GroupBoxFüllungFärbung.Controls.Add(Me.PictureBoxFüllungFarbverlauf1)
        Me.GroupBoxFüllungFärbung.Dock = CType(resources.GetObject("GroupBoxFüllungFärbung.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFüllungFärbung.Enabled = CType(resources.GetObject("GroupBoxFüllungFärbung.Enabled"), Boolean)
        Me.GroupBoxFüllungFärbung.Font = CType(resources.GetObject("GroupBoxFüllungFärbung.Font"), System.Drawing.Font)
        Me.GroupBoxFüllungFärbung.ImeMode = CType(resources.GetObject("GroupBoxFüllungFärbung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFüllungFärbung.Location = CType(resources.GetObject("GroupBoxFüllungFärbung.Location"), System.Drawing.Point)
        Me.GroupBoxFüllungFärbung.Name = "GroupBoxFüllungFärbung"
        Me.GroupBoxFüllungFärbung.RightToLeft = CType(resources.GetObject("GroupBoxFüllungFärbung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFüllungFärbung.Size = CType(resources.GetObject("GroupBoxFüllungFärbung.Size"), System.Drawing.Size)
        Me.GroupBoxFüllungFärbung.TabIndex = CType(resources.GetObject("GroupBoxFüllungFärbung.TabIndex"), Integer)
        Me.GroupBoxFüllungFärbung.TabStop = False
        Me.GroupBoxFüllungFärbung.Text = resources.GetString("GroupBoxFüllungFärbung.Text")
        Me.GroupBoxFüllungFärbung.Visible = CType(resources.GetObject("GroupBoxFüllungFärbung.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf8
        '
        Me.PictureBoxFüllungFarbverlauf8.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf8.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf8.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf8.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf8.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf8.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf8.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf8.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf8.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf8.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf8.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf8.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf8.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf8.Name = "PictureBoxFüllungFarbverlauf8"
        Me.PictureBoxFüllungFarbverlauf8.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf8.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf8.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf8.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf8.TabStop = False
        Me.PictureBoxFüllungFarbverlauf8.Text = resources.GetString("PictureBoxFüllungFarbverlauf8.Text")
        Me.PictureBoxFüllungFarbverlauf8.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf8.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf7
        '
        Me.PictureBoxFüllungFarbverlauf7.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf7.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf7.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf7.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf7.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxFüllungFarbverlauf7.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf7.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf7.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf7.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf7.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf7.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf7.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf7.Name = "PictureBoxFüllungFarbverlauf7"
        Me.PictureBoxFüllungFarbverlauf7.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf7.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf7.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf7.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf7.TabStop = False
        Me.PictureBoxFüllungFarbverlauf7.Text = resources.GetString("PictureBoxFüllungFarbverlauf7.Text")
        Me.PictureBoxFüllungFarbverlauf7.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf7.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf6
        '
        Me.PictureBoxFüllungFarbverlauf6.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf6.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf6.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf6.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf6.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf6.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf6.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf6.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf6.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf6.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf6.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf6.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf6.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf6.Name = "PictureBoxFüllungFarbverlauf6"
        Me.PictureBoxFüllungFarbverlauf6.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf6.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf6.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf6.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf6.TabStop = False
        Me.PictureBoxFüllungFarbverlauf6.Text = resources.GetString("PictureBoxFüllungFarbverlauf6.Text")
        Me.PictureBoxFüllungFarbverlauf6.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf6.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf5
        '
        Me.PictureBoxFüllungFarbverlauf5.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf5.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf5.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf5.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf5.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf5.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf5.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf5.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf5.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf5.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf5.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf5.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf5.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf5.Name = "PictureBoxFüllungFarbverlauf5"
        Me.PictureBoxFüllungFarbverlauf5.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf5.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf5.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf5.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf5.TabStop = False
        Me.PictureBoxFüllungFarbverlauf5.Text = resources.GetString("PictureBoxFüllungFarbverlauf5.Text")
        Me.PictureBoxFüllungFarbverlauf5.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf5.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf4
        '
        Me.PictureBoxFüllungFarbverlauf4.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf4.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf4.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf4.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf4.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf4.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf4.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf4.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf4.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf4.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf4.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf4.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf4.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf4.Name = "PictureBoxFüllungFarbverlauf4"
        Me.PictureBoxFüllungFarbverlauf4.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf4.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf4.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf4.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf4.TabStop = False
        Me.PictureBoxFüllungFarbverlauf4.Text = resources.GetString("PictureBoxFüllungFarbverlauf4.Text")
        Me.PictureBoxFüllungFarbverlauf4.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf4.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf3
        '
        Me.PictureBoxFüllungFarbverlauf3.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf3.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf3.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf3.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf3.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf3.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf3.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf3.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf3.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf3.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf3.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf3.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf3.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf3.Name = "PictureBoxFüllungFarbverlauf3"
        Me.PictureBoxFüllungFarbverlauf3.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf3.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf3.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf3.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf3.TabStop = False
        Me.PictureBoxFüllungFarbverlauf3.Text = resources.GetString("PictureBoxFüllungFarbverlauf3.Text")
        Me.PictureBoxFüllungFarbverlauf3.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf3.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf2
        '
        Me.PictureBoxFüllungFarbverlauf2.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf2.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf2.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf2.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf2.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf2.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf2.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf2.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf2.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf2.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf2.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf2.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf2.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf2.Name = "PictureBoxFüllungFarbverlauf2"
        Me.PictureBoxFüllungFarbverlauf2.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf2.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf2.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf2.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf2.TabStop = False
        Me.PictureBoxFüllungFarbverlauf2.Text = resources.GetString("PictureBoxFüllungFarbverlauf2.Text")
        Me.PictureBoxFüllungFarbverlauf2.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf2.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbverlauf1
        '
        Me.PictureBoxFüllungFarbverlauf1.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbverlauf1.AccessibleDescription")
        Me.PictureBoxFüllungFarbverlauf1.AccessibleName = resources.GetString("PictureBoxFüllungFarbverlauf1.AccessibleName")
        Me.PictureBoxFüllungFarbverlauf1.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbverlauf1.BackColor = System.Drawing.Color.White
        Me.PictureBoxFüllungFarbverlauf1.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbverlauf1.Dock = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbverlauf1.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbverlauf1.Font = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbverlauf1.Image = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbverlauf1.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbverlauf1.Location = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbverlauf1.Name = "PictureBoxFüllungFarbverlauf1"
        Me.PictureBoxFüllungFarbverlauf1.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbverlauf1.Size = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbverlauf1.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbverlauf1.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbverlauf1.TabStop = False
        Me.PictureBoxFüllungFarbverlauf1.Text = resources.GetString("PictureBoxFüllungFarbverlauf1.Text")
        Me.PictureBoxFüllungFarbverlauf1.Visible = CType(resources.GetObject("PictureBoxFüllungFarbverlauf1.Visible"), Boolean)
        '
        'GroupBoxFüllungFüllmuster
        '
        Me.GroupBoxFüllungFüllmuster.AccessibleDescription = resources.GetString("GroupBoxFüllungFüllmuster.AccessibleDescription")
        Me.GroupBoxFüllungFüllmuster.AccessibleName = resources.GetString("GroupBoxFüllungFüllmuster.AccessibleName")
        Me.GroupBoxFüllungFüllmuster.Anchor = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFüllungFüllmuster.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFüllungFüllmuster.BackgroundImage = CType(resources.GetObject("GroupBoxFüllungFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFüllungFüllmuster.Controls.Add(Me.Panel2)
        Me.GroupBoxFüllungFüllmuster.Dock = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFüllungFüllmuster.Enabled = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Enabled"), Boolean)
        Me.GroupBoxFüllungFüllmuster.Font = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Font"), System.Drawing.Font)
        Me.GroupBoxFüllungFüllmuster.ImeMode = CType(resources.GetObject("GroupBoxFüllungFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFüllungFüllmuster.Location = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Location"), System.Drawing.Point)
        Me.GroupBoxFüllungFüllmuster.Name = "GroupBoxFüllungFüllmuster"
        Me.GroupBoxFüllungFüllmuster.RightToLeft = CType(resources.GetObject("GroupBoxFüllungFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFüllungFüllmuster.Size = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Size"), System.Drawing.Size)
        Me.GroupBoxFüllungFüllmuster.TabIndex = CType(resources.GetObject("GroupBoxFüllungFüllmuster.TabIndex"), Integer)
        Me.GroupBoxFüllungFüllmuster.TabStop = False
        Me.GroupBoxFüllungFüllmuster.Text = resources.GetString("GroupBoxFüllungFüllmuster.Text")
        Me.GroupBoxFüllungFüllmuster.Visible = CType(resources.GetObject("GroupBoxFüllungFüllmuster.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.PictureBoxFüllungFüllmuster)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'PictureBoxFüllungFüllmuster
        '
        Me.PictureBoxFüllungFüllmuster.AccessibleDescription = resources.GetString("PictureBoxFüllungFüllmuster.AccessibleDescription")
        Me.PictureBoxFüllungFüllmuster.AccessibleName = resources.GetString("PictureBoxFüllungFüllmuster.AccessibleName")
        Me.PictureBoxFüllungFüllmuster.Anchor = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFüllmuster.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxFüllungFüllmuster.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFüllmuster.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFüllmuster.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFüllmuster.Dock = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFüllmuster.Enabled = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Enabled"), Boolean)
        Me.PictureBoxFüllungFüllmuster.Font = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFüllmuster.Image = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFüllmuster.ImeMode = CType(resources.GetObject("PictureBoxFüllungFüllmuster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFüllmuster.Location = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFüllmuster.Name = "PictureBoxFüllungFüllmuster"
        Me.PictureBoxFüllungFüllmuster.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFüllmuster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFüllmuster.Size = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFüllmuster.SizeMode = CType(resources.GetObject("PictureBoxFüllungFüllmuster.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFüllmuster.TabIndex = CType(resources.GetObject("PictureBoxFüllungFüllmuster.TabIndex"), Integer)
        Me.PictureBoxFüllungFüllmuster.TabStop = False
        Me.PictureBoxFüllungFüllmuster.Text = resources.GetString("PictureBoxFüllungFüllmuster.Text")
        Me.PictureBoxFüllungFüllmuster.Visible = CType(resources.GetObject("PictureBoxFüllungFüllmuster.Visible"), Boolean)
        '
        'GroupBoxFüllungFarbwahl
        '
        Me.GroupBoxFüllungFarbwahl.AccessibleDescription = resources.GetString("GroupBoxFüllungFarbwahl.AccessibleDescription")
        Me.GroupBoxFüllungFarbwahl.AccessibleName = resources.GetString("GroupBoxFüllungFarbwahl.AccessibleName")
        Me.GroupBoxFüllungFarbwahl.Anchor = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFüllungFarbwahl.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFüllungFarbwahl.BackgroundImage = CType(resources.GetObject("GroupBoxFüllungFarbwahl.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxFüllungFarbwahl.Controls.Add(Me.ButtonFüllungFarbemehr)
        Me.GroupBoxFüllungFarbwahl.Controls.Add(Me.PictureBoxFüllungFarbwahl)
        Me.GroupBoxFüllungFarbwahl.Controls.Add(Me.PictureBoxFüllungFarbe2)
        Me.GroupBoxFüllungFarbwahl.Controls.Add(Me.PictureBoxFüllungFarbe1)
        Me.GroupBoxFüllungFarbwahl.Dock = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxFüllungFarbwahl.Enabled = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Enabled"), Boolean)
        Me.GroupBoxFüllungFarbwahl.Font = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Font"), System.Drawing.Font)
        Me.GroupBoxFüllungFarbwahl.ImeMode = CType(resources.GetObject("GroupBoxFüllungFarbwahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxFüllungFarbwahl.Location = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Location"), System.Drawing.Point)
        Me.GroupBoxFüllungFarbwahl.Name = "GroupBoxFüllungFarbwahl"
        Me.GroupBoxFüllungFarbwahl.RightToLeft = CType(resources.GetObject("GroupBoxFüllungFarbwahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxFüllungFarbwahl.Size = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Size"), System.Drawing.Size)
        Me.GroupBoxFüllungFarbwahl.TabIndex = CType(resources.GetObject("GroupBoxFüllungFarbwahl.TabIndex"), Integer)
        Me.GroupBoxFüllungFarbwahl.TabStop = False
        Me.GroupBoxFüllungFarbwahl.Text = resources.GetString("GroupBoxFüllungFarbwahl.Text")
        Me.GroupBoxFüllungFarbwahl.Visible = CType(resources.GetObject("GroupBoxFüllungFarbwahl.Visible"), Boolean)
        '
        'ButtonFüllungFarbemehr
        '
        Me.ButtonFüllungFarbemehr.AccessibleDescription = resources.GetString("ButtonFüllungFarbemehr.AccessibleDescription")
        Me.ButtonFüllungFarbemehr.AccessibleName = resources.GetString("ButtonFüllungFarbemehr.AccessibleName")
        Me.ButtonFüllungFarbemehr.Anchor = CType(resources.GetObject("ButtonFüllungFarbemehr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonFüllungFarbemehr.BackgroundImage = CType(resources.GetObject("ButtonFüllungFarbemehr.BackgroundImage"), System.Drawing.Image)
        Me.ButtonFüllungFarbemehr.Dock = CType(resources.GetObject("ButtonFüllungFarbemehr.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonFüllungFarbemehr.Enabled = CType(resources.GetObject("ButtonFüllungFarbemehr.Enabled"), Boolean)
        Me.ButtonFüllungFarbemehr.FlatStyle = CType(resources.GetObject("ButtonFüllungFarbemehr.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonFüllungFarbemehr.Font = CType(resources.GetObject("ButtonFüllungFarbemehr.Font"), System.Drawing.Font)
        Me.ButtonFüllungFarbemehr.Image = CType(resources.GetObject("ButtonFüllungFarbemehr.Image"), System.Drawing.Image)
        Me.ButtonFüllungFarbemehr.ImageAlign = CType(resources.GetObject("ButtonFüllungFarbemehr.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonFüllungFarbemehr.ImageIndex = CType(resources.GetObject("ButtonFüllungFarbemehr.ImageIndex"), Integer)
        Me.ButtonFüllungFarbemehr.ImeMode = CType(resources.GetObject("ButtonFüllungFarbemehr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonFüllungFarbemehr.Location = CType(resources.GetObject("ButtonFüllungFarbemehr.Location"), System.Drawing.Point)
        Me.ButtonFüllungFarbemehr.Name = "ButtonFüllungFarbemehr"
        Me.ButtonFüllungFarbemehr.RightToLeft = CType(resources.GetObject("ButtonFüllungFarbemehr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonFüllungFarbemehr.Size = CType(resources.GetObject("ButtonFüllungFarbemehr.Size"), System.Drawing.Size)
        Me.ButtonFüllungFarbemehr.TabIndex = CType(resources.GetObject("ButtonFüllungFarbemehr.TabIndex"), Integer)
        Me.ButtonFüllungFarbemehr.Text = resources.GetString("ButtonFüllungFarbemehr.Text")
        Me.ButtonFüllungFarbemehr.TextAlign = CType(resources.GetObject("ButtonFüllungFarbemehr.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonFüllungFarbemehr.Visible = CType(resources.GetObject("ButtonFüllungFarbemehr.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbwahl
        '
        Me.PictureBoxFüllungFarbwahl.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbwahl.AccessibleDescription")
        Me.PictureBoxFüllungFarbwahl.AccessibleName = resources.GetString("PictureBoxFüllungFarbwahl.AccessibleName")
        Me.PictureBoxFüllungFarbwahl.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbwahl.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxFüllungFarbwahl.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbwahl.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbwahl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbwahl.Dock = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbwahl.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbwahl.Font = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbwahl.Image = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbwahl.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbwahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbwahl.Location = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbwahl.Name = "PictureBoxFüllungFarbwahl"
        Me.PictureBoxFüllungFarbwahl.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbwahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbwahl.Size = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbwahl.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbwahl.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbwahl.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbwahl.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbwahl.TabStop = False
        Me.PictureBoxFüllungFarbwahl.Text = resources.GetString("PictureBoxFüllungFarbwahl.Text")
        Me.PictureBoxFüllungFarbwahl.Visible = CType(resources.GetObject("PictureBoxFüllungFarbwahl.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbe2
        '
        Me.PictureBoxFüllungFarbe2.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbe2.AccessibleDescription")
        Me.PictureBoxFüllungFarbe2.AccessibleName = resources.GetString("PictureBoxFüllungFarbe2.AccessibleName")
        Me.PictureBoxFüllungFarbe2.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbe2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbe2.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxFüllungFarbe2.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbe2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxFüllungFarbe2.Dock = CType(resources.GetObject("PictureBoxFüllungFarbe2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbe2.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbe2.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbe2.Font = CType(resources.GetObject("PictureBoxFüllungFarbe2.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbe2.Image = CType(resources.GetObject("PictureBoxFüllungFarbe2.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbe2.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbe2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbe2.Location = CType(resources.GetObject("PictureBoxFüllungFarbe2.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbe2.Name = "PictureBoxFüllungFarbe2"
        Me.PictureBoxFüllungFarbe2.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbe2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbe2.Size = CType(resources.GetObject("PictureBoxFüllungFarbe2.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbe2.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbe2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbe2.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbe2.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbe2.TabStop = False
        Me.PictureBoxFüllungFarbe2.Text = resources.GetString("PictureBoxFüllungFarbe2.Text")
        Me.PictureBoxFüllungFarbe2.Visible = CType(resources.GetObject("PictureBoxFüllungFarbe2.Visible"), Boolean)
        '
        'PictureBoxFüllungFarbe1
        '
        Me.PictureBoxFüllungFarbe1.AccessibleDescription = resources.GetString("PictureBoxFüllungFarbe1.AccessibleDescription")
        Me.PictureBoxFüllungFarbe1.AccessibleName = resources.GetString("PictureBoxFüllungFarbe1.AccessibleName")
        Me.PictureBoxFüllungFarbe1.Anchor = CType(resources.GetObject("PictureBoxFüllungFarbe1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFüllungFarbe1.BackColor = System.Drawing.Color.Black
        Me.PictureBoxFüllungFarbe1.BackgroundImage = CType(resources.GetObject("PictureBoxFüllungFarbe1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbe1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxFüllungFarbe1.Dock = CType(resources.GetObject("PictureBoxFüllungFarbe1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFüllungFarbe1.Enabled = CType(resources.GetObject("PictureBoxFüllungFarbe1.Enabled"), Boolean)
        Me.PictureBoxFüllungFarbe1.Font = CType(resources.GetObject("PictureBoxFüllungFarbe1.Font"), System.Drawing.Font)
        Me.PictureBoxFüllungFarbe1.Image = CType(resources.GetObject("PictureBoxFüllungFarbe1.Image"), System.Drawing.Image)
        Me.PictureBoxFüllungFarbe1.ImeMode = CType(resources.GetObject("PictureBoxFüllungFarbe1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFüllungFarbe1.Location = CType(resources.GetObject("PictureBoxFüllungFarbe1.Location"), System.Drawing.Point)
        Me.PictureBoxFüllungFarbe1.Name = "PictureBoxFüllungFarbe1"
        Me.PictureBoxFüllungFarbe1.RightToLeft = CType(resources.GetObject("PictureBoxFüllungFarbe1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxFüllungFarbe1.Size = CType(resources.GetObject("PictureBoxFüllungFarbe1.Size"), System.Drawing.Size)
        Me.PictureBoxFüllungFarbe1.SizeMode = CType(resources.GetObject("PictureBoxFüllungFarbe1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFüllungFarbe1.TabIndex = CType(resources.GetObject("PictureBoxFüllungFarbe1.TabIndex"), Integer)
        Me.PictureBoxFüllungFarbe1.TabStop = False
        Me.PictureBoxFüllungFarbe1.Text = resources.GetString("PictureBoxFüllungFarbe1.Text")
        Me.PictureBoxFüllungFarbe1.Visible = CType(resources.GetObject("PictureBoxFüllungFarbe1.Visible"), Boolean)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = resources.GetString("OpenFileDialog1.Filter")
        Me.OpenFileDialog1.Title = resources.GetString("OpenFileDialog1.Title")
        '
        'FrmEinstColor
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
        Me.Controls.Add(Me.CheckBoxFüllung)
        Me.Controls.Add(Me.GroupBoxFüllungFärbung)
        Me.Controls.Add(Me.GroupBoxFüllungBildmuster)
        Me.Controls.Add(Me.GroupBoxFüllungFüllmuster)
        Me.Controls.Add(Me.GroupBoxFüllungFarbwahl)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstColor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBoxFüllungBildmuster.ResumeLayout(False)
        Me.GroupBoxDatabindingImage.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.TrackBarFüllungBildmusterhelligkeit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFüllungFärbung.ResumeLayout(False)
        Me.GroupBoxFüllungFüllmuster.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBoxFüllungFarbwahl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
