Partial Class FrmNeueCD
	Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code "
	'Hinzugefügt von Windows Form-Designer
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Hinzugefügt von Windows Form-Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents PictureBoxPreview As System.Windows.Forms.PictureBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents RadioButtonMM As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButtonInch As System.Windows.Forms.RadioButton
	Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
	Friend WithEvents ButtonOk As System.Windows.Forms.Button
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents GroupBoxInch As System.Windows.Forms.GroupBox
	Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton

	'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
	'Kann mit dem Windows Form-Designer modifiziert werden.
	'Die Verwendung des Code-Editors ist zum Modifizieren nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmNeueCD))
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.PictureBoxPreview = New System.Windows.Forms.PictureBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.RadioButtonMM = New System.Windows.Forms.RadioButton
		Me.RadioButtonInch = New System.Windows.Forms.RadioButton
		Me.ButtonAbbruch = New System.Windows.Forms.Button
		Me.ButtonOk = New System.Windows.Forms.Button
		Me.Label17 = New System.Windows.Forms.Label
		Me.RadioButton2 = New System.Windows.Forms.RadioButton
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.RadioButton1 = New System.Windows.Forms.RadioButton
		Me.RadioButton3 = New System.Windows.Forms.RadioButton
		Me.GroupBoxInch = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.RadioButton5 = New System.Windows.Forms.RadioButton
		Me.Label1 = New System.Windows.Forms.Label
		Me.RadioButton4 = New System.Windows.Forms.RadioButton
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBoxInch.SuspendLayout()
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
		Me.PictureBoxPreview.BackColor = System.Drawing.Color.White
		Me.PictureBoxPreview.BackgroundImage = CType(resources.GetObject("PictureBoxPreview.BackgroundImage"), System.Drawing.Image)
		Me.PictureBoxPreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
		Me.GroupBox1.Controls.Add(Me.RadioButtonMM)
		Me.GroupBox1.Controls.Add(Me.RadioButtonInch)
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
		'RadioButtonMM
		'
		Me.RadioButtonMM.AccessibleDescription = resources.GetString("RadioButtonMM.AccessibleDescription")
		Me.RadioButtonMM.AccessibleName = resources.GetString("RadioButtonMM.AccessibleName")
		Me.RadioButtonMM.Anchor = CType(resources.GetObject("RadioButtonMM.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioButtonMM.Appearance = CType(resources.GetObject("RadioButtonMM.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioButtonMM.BackgroundImage = CType(resources.GetObject("RadioButtonMM.BackgroundImage"), System.Drawing.Image)
		Me.RadioButtonMM.CheckAlign = CType(resources.GetObject("RadioButtonMM.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioButtonMM.Checked = True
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
		Me.RadioButtonMM.TabStop = True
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
		'Label17
		'
		Me.Label17.AccessibleDescription = resources.GetString("Label17.AccessibleDescription")
		Me.Label17.AccessibleName = resources.GetString("Label17.AccessibleName")
		Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
		Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
		Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.System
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
		'RadioButton2
		'
		Me.RadioButton2.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
		Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
		Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioButton2.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.RadioButton2.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
		Me.RadioButton2.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton2.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioButton2.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
		Me.RadioButton2.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioButton2.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
		Me.RadioButton2.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
		Me.RadioButton2.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton2.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
		Me.RadioButton2.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioButton2.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
		Me.RadioButton2.Name = "RadioButton2"
		Me.RadioButton2.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioButton2.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
		Me.RadioButton2.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
		Me.RadioButton2.Text = resources.GetString("RadioButton2.Text")
		Me.RadioButton2.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton2.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
		'
		'Label29
		'
		Me.Label29.AccessibleDescription = resources.GetString("Label29.AccessibleDescription")
		Me.Label29.AccessibleName = resources.GetString("Label29.AccessibleName")
		Me.Label29.Anchor = CType(resources.GetObject("Label29.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label29.AutoSize = CType(resources.GetObject("Label29.AutoSize"), Boolean)
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.Label29.Dock = CType(resources.GetObject("Label29.Dock"), System.Windows.Forms.DockStyle)
		Me.Label29.Enabled = CType(resources.GetObject("Label29.Enabled"), Boolean)
		Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label29.Font = CType(resources.GetObject("Label29.Font"), System.Drawing.Font)
		Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
		Me.Label29.ImageAlign = CType(resources.GetObject("Label29.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label29.ImageIndex = CType(resources.GetObject("Label29.ImageIndex"), Integer)
		Me.Label29.ImeMode = CType(resources.GetObject("Label29.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label29.Location = CType(resources.GetObject("Label29.Location"), System.Drawing.Point)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = CType(resources.GetObject("Label29.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label29.Size = CType(resources.GetObject("Label29.Size"), System.Drawing.Size)
		Me.Label29.TabIndex = CType(resources.GetObject("Label29.TabIndex"), Integer)
		Me.Label29.Text = resources.GetString("Label29.Text")
		Me.Label29.TextAlign = CType(resources.GetObject("Label29.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label29.Visible = CType(resources.GetObject("Label29.Visible"), Boolean)
		'
		'Label31
		'
		Me.Label31.AccessibleDescription = resources.GetString("Label31.AccessibleDescription")
		Me.Label31.AccessibleName = resources.GetString("Label31.AccessibleName")
		Me.Label31.Anchor = CType(resources.GetObject("Label31.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label31.AutoSize = CType(resources.GetObject("Label31.AutoSize"), Boolean)
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.Label31.Dock = CType(resources.GetObject("Label31.Dock"), System.Windows.Forms.DockStyle)
		Me.Label31.Enabled = CType(resources.GetObject("Label31.Enabled"), Boolean)
		Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label31.Font = CType(resources.GetObject("Label31.Font"), System.Drawing.Font)
		Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
		Me.Label31.ImageAlign = CType(resources.GetObject("Label31.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label31.ImageIndex = CType(resources.GetObject("Label31.ImageIndex"), Integer)
		Me.Label31.ImeMode = CType(resources.GetObject("Label31.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label31.Location = CType(resources.GetObject("Label31.Location"), System.Drawing.Point)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = CType(resources.GetObject("Label31.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label31.Size = CType(resources.GetObject("Label31.Size"), System.Drawing.Size)
		Me.Label31.TabIndex = CType(resources.GetObject("Label31.TabIndex"), Integer)
		Me.Label31.Text = resources.GetString("Label31.Text")
		Me.Label31.TextAlign = CType(resources.GetObject("Label31.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label31.Visible = CType(resources.GetObject("Label31.Visible"), Boolean)
		'
		'RadioButton1
		'
		Me.RadioButton1.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
		Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
		Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioButton1.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
		Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton1.Checked = True
		Me.RadioButton1.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioButton1.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
		Me.RadioButton1.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioButton1.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
		Me.RadioButton1.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
		Me.RadioButton1.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton1.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
		Me.RadioButton1.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioButton1.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
		Me.RadioButton1.Name = "RadioButton1"
		Me.RadioButton1.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioButton1.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
		Me.RadioButton1.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
		Me.RadioButton1.TabStop = True
		Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
		Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton1.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
		'
		'RadioButton3
		'
		Me.RadioButton3.AccessibleDescription = resources.GetString("RadioButton3.AccessibleDescription")
		Me.RadioButton3.AccessibleName = resources.GetString("RadioButton3.AccessibleName")
		Me.RadioButton3.Anchor = CType(resources.GetObject("RadioButton3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioButton3.Appearance = CType(resources.GetObject("RadioButton3.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioButton3.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.RadioButton3.BackgroundImage = CType(resources.GetObject("RadioButton3.BackgroundImage"), System.Drawing.Image)
		Me.RadioButton3.CheckAlign = CType(resources.GetObject("RadioButton3.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton3.Dock = CType(resources.GetObject("RadioButton3.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioButton3.Enabled = CType(resources.GetObject("RadioButton3.Enabled"), Boolean)
		Me.RadioButton3.FlatStyle = CType(resources.GetObject("RadioButton3.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioButton3.Font = CType(resources.GetObject("RadioButton3.Font"), System.Drawing.Font)
		Me.RadioButton3.Image = CType(resources.GetObject("RadioButton3.Image"), System.Drawing.Image)
		Me.RadioButton3.ImageAlign = CType(resources.GetObject("RadioButton3.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton3.ImageIndex = CType(resources.GetObject("RadioButton3.ImageIndex"), Integer)
		Me.RadioButton3.ImeMode = CType(resources.GetObject("RadioButton3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioButton3.Location = CType(resources.GetObject("RadioButton3.Location"), System.Drawing.Point)
		Me.RadioButton3.Name = "RadioButton3"
		Me.RadioButton3.RightToLeft = CType(resources.GetObject("RadioButton3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioButton3.Size = CType(resources.GetObject("RadioButton3.Size"), System.Drawing.Size)
		Me.RadioButton3.TabIndex = CType(resources.GetObject("RadioButton3.TabIndex"), Integer)
		Me.RadioButton3.Text = resources.GetString("RadioButton3.Text")
		Me.RadioButton3.TextAlign = CType(resources.GetObject("RadioButton3.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton3.Visible = CType(resources.GetObject("RadioButton3.Visible"), Boolean)
		'
		'GroupBoxInch
		'
		Me.GroupBoxInch.AccessibleDescription = resources.GetString("GroupBoxInch.AccessibleDescription")
		Me.GroupBoxInch.AccessibleName = resources.GetString("GroupBoxInch.AccessibleName")
		Me.GroupBoxInch.Anchor = CType(resources.GetObject("GroupBoxInch.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBoxInch.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.GroupBoxInch.BackgroundImage = CType(resources.GetObject("GroupBoxInch.BackgroundImage"), System.Drawing.Image)
		Me.GroupBoxInch.Controls.Add(Me.Label2)
		Me.GroupBoxInch.Controls.Add(Me.RadioButton5)
		Me.GroupBoxInch.Controls.Add(Me.Label1)
		Me.GroupBoxInch.Controls.Add(Me.RadioButton4)
		Me.GroupBoxInch.Controls.Add(Me.Label17)
		Me.GroupBoxInch.Controls.Add(Me.RadioButton2)
		Me.GroupBoxInch.Controls.Add(Me.Label29)
		Me.GroupBoxInch.Controls.Add(Me.Label31)
		Me.GroupBoxInch.Controls.Add(Me.RadioButton1)
		Me.GroupBoxInch.Controls.Add(Me.RadioButton3)
		Me.GroupBoxInch.Dock = CType(resources.GetObject("GroupBoxInch.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBoxInch.Enabled = CType(resources.GetObject("GroupBoxInch.Enabled"), Boolean)
		Me.GroupBoxInch.Font = CType(resources.GetObject("GroupBoxInch.Font"), System.Drawing.Font)
		Me.GroupBoxInch.ImeMode = CType(resources.GetObject("GroupBoxInch.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBoxInch.Location = CType(resources.GetObject("GroupBoxInch.Location"), System.Drawing.Point)
		Me.GroupBoxInch.Name = "GroupBoxInch"
		Me.GroupBoxInch.RightToLeft = CType(resources.GetObject("GroupBoxInch.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBoxInch.Size = CType(resources.GetObject("GroupBoxInch.Size"), System.Drawing.Size)
		Me.GroupBoxInch.TabIndex = CType(resources.GetObject("GroupBoxInch.TabIndex"), Integer)
		Me.GroupBoxInch.TabStop = False
		Me.GroupBoxInch.Text = resources.GetString("GroupBoxInch.Text")
		Me.GroupBoxInch.Visible = CType(resources.GetObject("GroupBoxInch.Visible"), Boolean)
		'
		'Label2
		'
		Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
		Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
		Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
		Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
		Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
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
		'RadioButton5
		'
		Me.RadioButton5.AccessibleDescription = resources.GetString("RadioButton5.AccessibleDescription")
		Me.RadioButton5.AccessibleName = resources.GetString("RadioButton5.AccessibleName")
		Me.RadioButton5.Anchor = CType(resources.GetObject("RadioButton5.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioButton5.Appearance = CType(resources.GetObject("RadioButton5.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioButton5.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.RadioButton5.BackgroundImage = CType(resources.GetObject("RadioButton5.BackgroundImage"), System.Drawing.Image)
		Me.RadioButton5.CheckAlign = CType(resources.GetObject("RadioButton5.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton5.Dock = CType(resources.GetObject("RadioButton5.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioButton5.Enabled = CType(resources.GetObject("RadioButton5.Enabled"), Boolean)
		Me.RadioButton5.FlatStyle = CType(resources.GetObject("RadioButton5.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioButton5.Font = CType(resources.GetObject("RadioButton5.Font"), System.Drawing.Font)
		Me.RadioButton5.Image = CType(resources.GetObject("RadioButton5.Image"), System.Drawing.Image)
		Me.RadioButton5.ImageAlign = CType(resources.GetObject("RadioButton5.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton5.ImageIndex = CType(resources.GetObject("RadioButton5.ImageIndex"), Integer)
		Me.RadioButton5.ImeMode = CType(resources.GetObject("RadioButton5.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioButton5.Location = CType(resources.GetObject("RadioButton5.Location"), System.Drawing.Point)
		Me.RadioButton5.Name = "RadioButton5"
		Me.RadioButton5.RightToLeft = CType(resources.GetObject("RadioButton5.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioButton5.Size = CType(resources.GetObject("RadioButton5.Size"), System.Drawing.Size)
		Me.RadioButton5.TabIndex = CType(resources.GetObject("RadioButton5.TabIndex"), Integer)
		Me.RadioButton5.Text = resources.GetString("RadioButton5.Text")
		Me.RadioButton5.TextAlign = CType(resources.GetObject("RadioButton5.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton5.Visible = CType(resources.GetObject("RadioButton5.Visible"), Boolean)
		'
		'Label1
		'
		Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
		Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
		Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
		Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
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
		'RadioButton4
		'
		Me.RadioButton4.AccessibleDescription = resources.GetString("RadioButton4.AccessibleDescription")
		Me.RadioButton4.AccessibleName = resources.GetString("RadioButton4.AccessibleName")
		Me.RadioButton4.Anchor = CType(resources.GetObject("RadioButton4.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioButton4.Appearance = CType(resources.GetObject("RadioButton4.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioButton4.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
		Me.RadioButton4.BackgroundImage = CType(resources.GetObject("RadioButton4.BackgroundImage"), System.Drawing.Image)
		Me.RadioButton4.CheckAlign = CType(resources.GetObject("RadioButton4.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton4.Dock = CType(resources.GetObject("RadioButton4.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioButton4.Enabled = CType(resources.GetObject("RadioButton4.Enabled"), Boolean)
		Me.RadioButton4.FlatStyle = CType(resources.GetObject("RadioButton4.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioButton4.Font = CType(resources.GetObject("RadioButton4.Font"), System.Drawing.Font)
		Me.RadioButton4.Image = CType(resources.GetObject("RadioButton4.Image"), System.Drawing.Image)
		Me.RadioButton4.ImageAlign = CType(resources.GetObject("RadioButton4.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton4.ImageIndex = CType(resources.GetObject("RadioButton4.ImageIndex"), Integer)
		Me.RadioButton4.ImeMode = CType(resources.GetObject("RadioButton4.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioButton4.Location = CType(resources.GetObject("RadioButton4.Location"), System.Drawing.Point)
		Me.RadioButton4.Name = "RadioButton4"
		Me.RadioButton4.RightToLeft = CType(resources.GetObject("RadioButton4.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioButton4.Size = CType(resources.GetObject("RadioButton4.Size"), System.Drawing.Size)
		Me.RadioButton4.TabIndex = CType(resources.GetObject("RadioButton4.TabIndex"), Integer)
		Me.RadioButton4.Text = resources.GetString("RadioButton4.Text")
		Me.RadioButton4.TextAlign = CType(resources.GetObject("RadioButton4.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioButton4.Visible = CType(resources.GetObject("RadioButton4.Visible"), Boolean)
		'
		'FrmNeueCD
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
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.ButtonAbbruch)
		Me.Controls.Add(Me.ButtonOk)
		Me.Controls.Add(Me.GroupBoxInch)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "FrmNeueCD"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBoxInch.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
