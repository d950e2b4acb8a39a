<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMailversand
#Region " Vom Windows Form-Designer generierter Code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMailversand))
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxMailadresse = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxBetreff = New System.Windows.Forms.TextBox
        Me.TextBoxText = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxVon = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CheckBoxOutlook = New System.Windows.Forms.CheckBox
        Me.TextBoxPasswort = New System.Windows.Forms.TextBox
        Me.TextBoxBenutzer = New System.Windows.Forms.TextBox
        Me.TextBoxServer = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ButtonVersenden = New System.Windows.Forms.Button
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.GroupBoxImage = New System.Windows.Forms.GroupBox
        Me.NumericUpDownSideTo = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.NumericUpDownSideFrom = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.NumericUpDownDPI = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxImage.SuspendLayout()
        CType(Me.NumericUpDownSideTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSideFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDPI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'TextBoxMailadresse
        '
        Me.TextBoxMailadresse.AccessibleDescription = resources.GetString("TextBoxMailadresse.AccessibleDescription")
        Me.TextBoxMailadresse.AccessibleName = resources.GetString("TextBoxMailadresse.AccessibleName")
        Me.TextBoxMailadresse.Anchor = CType(resources.GetObject("TextBoxMailadresse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMailadresse.AutoSize = CType(resources.GetObject("TextBoxMailadresse.AutoSize"), Boolean)
        Me.TextBoxMailadresse.BackgroundImage = CType(resources.GetObject("TextBoxMailadresse.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxMailadresse.Dock = CType(resources.GetObject("TextBoxMailadresse.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxMailadresse.Enabled = CType(resources.GetObject("TextBoxMailadresse.Enabled"), Boolean)
        Me.TextBoxMailadresse.Font = CType(resources.GetObject("TextBoxMailadresse.Font"), System.Drawing.Font)
        Me.TextBoxMailadresse.ImeMode = CType(resources.GetObject("TextBoxMailadresse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxMailadresse.Location = CType(resources.GetObject("TextBoxMailadresse.Location"), System.Drawing.Point)
        Me.TextBoxMailadresse.MaxLength = CType(resources.GetObject("TextBoxMailadresse.MaxLength"), Integer)
        Me.TextBoxMailadresse.Multiline = CType(resources.GetObject("TextBoxMailadresse.Multiline"), Boolean)
        Me.TextBoxMailadresse.Name = "TextBoxMailadresse"
        Me.TextBoxMailadresse.PasswordChar = CType(resources.GetObject("TextBoxMailadresse.PasswordChar"), Char)
        Me.TextBoxMailadresse.RightToLeft = CType(resources.GetObject("TextBoxMailadresse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxMailadresse.ScrollBars = CType(resources.GetObject("TextBoxMailadresse.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxMailadresse.Size = CType(resources.GetObject("TextBoxMailadresse.Size"), System.Drawing.Size)
        Me.TextBoxMailadresse.TabIndex = CType(resources.GetObject("TextBoxMailadresse.TabIndex"), Integer)
        Me.TextBoxMailadresse.Text = resources.GetString("TextBoxMailadresse.Text")
        Me.TextBoxMailadresse.TextAlign = CType(resources.GetObject("TextBoxMailadresse.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxMailadresse.Visible = CType(resources.GetObject("TextBoxMailadresse.Visible"), Boolean)
        Me.TextBoxMailadresse.WordWrap = CType(resources.GetObject("TextBoxMailadresse.WordWrap"), Boolean)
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
        'TextBoxBetreff
        '
        Me.TextBoxBetreff.AccessibleDescription = resources.GetString("TextBoxBetreff.AccessibleDescription")
        Me.TextBoxBetreff.AccessibleName = resources.GetString("TextBoxBetreff.AccessibleName")
        Me.TextBoxBetreff.Anchor = CType(resources.GetObject("TextBoxBetreff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBetreff.AutoSize = CType(resources.GetObject("TextBoxBetreff.AutoSize"), Boolean)
        Me.TextBoxBetreff.BackgroundImage = CType(resources.GetObject("TextBoxBetreff.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxBetreff.Dock = CType(resources.GetObject("TextBoxBetreff.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxBetreff.Enabled = CType(resources.GetObject("TextBoxBetreff.Enabled"), Boolean)
        Me.TextBoxBetreff.Font = CType(resources.GetObject("TextBoxBetreff.Font"), System.Drawing.Font)
        Me.TextBoxBetreff.ImeMode = CType(resources.GetObject("TextBoxBetreff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxBetreff.Location = CType(resources.GetObject("TextBoxBetreff.Location"), System.Drawing.Point)
        Me.TextBoxBetreff.MaxLength = CType(resources.GetObject("TextBoxBetreff.MaxLength"), Integer)
        Me.TextBoxBetreff.Multiline = CType(resources.GetObject("TextBoxBetreff.Multiline"), Boolean)
        Me.TextBoxBetreff.Name = "TextBoxBetreff"
        Me.TextBoxBetreff.PasswordChar = CType(resources.GetObject("TextBoxBetreff.PasswordChar"), Char)
        Me.TextBoxBetreff.RightToLeft = CType(resources.GetObject("TextBoxBetreff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxBetreff.ScrollBars = CType(resources.GetObject("TextBoxBetreff.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxBetreff.Size = CType(resources.GetObject("TextBoxBetreff.Size"), System.Drawing.Size)
        Me.TextBoxBetreff.TabIndex = CType(resources.GetObject("TextBoxBetreff.TabIndex"), Integer)
        Me.TextBoxBetreff.Text = resources.GetString("TextBoxBetreff.Text")
        Me.TextBoxBetreff.TextAlign = CType(resources.GetObject("TextBoxBetreff.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxBetreff.Visible = CType(resources.GetObject("TextBoxBetreff.Visible"), Boolean)
        Me.TextBoxBetreff.WordWrap = CType(resources.GetObject("TextBoxBetreff.WordWrap"), Boolean)
        '
        'TextBoxText
        '
        Me.TextBoxText.AccessibleDescription = resources.GetString("TextBoxText.AccessibleDescription")
        Me.TextBoxText.AccessibleName = resources.GetString("TextBoxText.AccessibleName")
        Me.TextBoxText.Anchor = CType(resources.GetObject("TextBoxText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxText.AutoSize = CType(resources.GetObject("TextBoxText.AutoSize"), Boolean)
        Me.TextBoxText.BackgroundImage = CType(resources.GetObject("TextBoxText.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxText.Dock = CType(resources.GetObject("TextBoxText.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxText.Enabled = CType(resources.GetObject("TextBoxText.Enabled"), Boolean)
        Me.TextBoxText.Font = CType(resources.GetObject("TextBoxText.Font"), System.Drawing.Font)
        Me.TextBoxText.ImeMode = CType(resources.GetObject("TextBoxText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxText.Location = CType(resources.GetObject("TextBoxText.Location"), System.Drawing.Point)
        Me.TextBoxText.MaxLength = CType(resources.GetObject("TextBoxText.MaxLength"), Integer)
        Me.TextBoxText.Multiline = CType(resources.GetObject("TextBoxText.Multiline"), Boolean)
        Me.TextBoxText.Name = "TextBoxText"
        Me.TextBoxText.PasswordChar = CType(resources.GetObject("TextBoxText.PasswordChar"), Char)
        Me.TextBoxText.RightToLeft = CType(resources.GetObject("TextBoxText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxText.ScrollBars = CType(resources.GetObject("TextBoxText.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxText.Size = CType(resources.GetObject("TextBoxText.Size"), System.Drawing.Size)
        Me.TextBoxText.TabIndex = CType(resources.GetObject("TextBoxText.TabIndex"), Integer)
        Me.TextBoxText.Text = resources.GetString("TextBoxText.Text")
        Me.TextBoxText.TextAlign = CType(resources.GetObject("TextBoxText.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxText.Visible = CType(resources.GetObject("TextBoxText.Visible"), Boolean)
        Me.TextBoxText.WordWrap = CType(resources.GetObject("TextBoxText.WordWrap"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.TextBoxVon)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.TextBoxBetreff)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxMailadresse)
        Me.GroupBox1.Controls.Add(Me.TextBoxText)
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
        'TextBoxVon
        '
        Me.TextBoxVon.AccessibleDescription = resources.GetString("TextBoxVon.AccessibleDescription")
        Me.TextBoxVon.AccessibleName = resources.GetString("TextBoxVon.AccessibleName")
        Me.TextBoxVon.Anchor = CType(resources.GetObject("TextBoxVon.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxVon.AutoSize = CType(resources.GetObject("TextBoxVon.AutoSize"), Boolean)
        Me.TextBoxVon.BackgroundImage = CType(resources.GetObject("TextBoxVon.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxVon.Dock = CType(resources.GetObject("TextBoxVon.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxVon.Enabled = CType(resources.GetObject("TextBoxVon.Enabled"), Boolean)
        Me.TextBoxVon.Font = CType(resources.GetObject("TextBoxVon.Font"), System.Drawing.Font)
        Me.TextBoxVon.ImeMode = CType(resources.GetObject("TextBoxVon.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxVon.Location = CType(resources.GetObject("TextBoxVon.Location"), System.Drawing.Point)
        Me.TextBoxVon.MaxLength = CType(resources.GetObject("TextBoxVon.MaxLength"), Integer)
        Me.TextBoxVon.Multiline = CType(resources.GetObject("TextBoxVon.Multiline"), Boolean)
        Me.TextBoxVon.Name = "TextBoxVon"
        Me.TextBoxVon.PasswordChar = CType(resources.GetObject("TextBoxVon.PasswordChar"), Char)
        Me.TextBoxVon.RightToLeft = CType(resources.GetObject("TextBoxVon.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxVon.ScrollBars = CType(resources.GetObject("TextBoxVon.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxVon.Size = CType(resources.GetObject("TextBoxVon.Size"), System.Drawing.Size)
        Me.TextBoxVon.TabIndex = CType(resources.GetObject("TextBoxVon.TabIndex"), Integer)
        Me.TextBoxVon.Text = resources.GetString("TextBoxVon.Text")
        Me.TextBoxVon.TextAlign = CType(resources.GetObject("TextBoxVon.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxVon.Visible = CType(resources.GetObject("TextBoxVon.Visible"), Boolean)
        Me.TextBoxVon.WordWrap = CType(resources.GetObject("TextBoxVon.WordWrap"), Boolean)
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
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.CheckBoxOutlook)
        Me.GroupBox3.Controls.Add(Me.TextBoxPasswort)
        Me.GroupBox3.Controls.Add(Me.TextBoxBenutzer)
        Me.GroupBox3.Controls.Add(Me.TextBoxServer)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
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
        'CheckBoxOutlook
        '
        Me.CheckBoxOutlook.AccessibleDescription = resources.GetString("CheckBoxOutlook.AccessibleDescription")
        Me.CheckBoxOutlook.AccessibleName = resources.GetString("CheckBoxOutlook.AccessibleName")
        Me.CheckBoxOutlook.Anchor = CType(resources.GetObject("CheckBoxOutlook.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxOutlook.Appearance = CType(resources.GetObject("CheckBoxOutlook.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxOutlook.BackgroundImage = CType(resources.GetObject("CheckBoxOutlook.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxOutlook.CheckAlign = CType(resources.GetObject("CheckBoxOutlook.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxOutlook.Dock = CType(resources.GetObject("CheckBoxOutlook.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxOutlook.Enabled = CType(resources.GetObject("CheckBoxOutlook.Enabled"), Boolean)
        Me.CheckBoxOutlook.FlatStyle = CType(resources.GetObject("CheckBoxOutlook.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxOutlook.Font = CType(resources.GetObject("CheckBoxOutlook.Font"), System.Drawing.Font)
        Me.CheckBoxOutlook.Image = CType(resources.GetObject("CheckBoxOutlook.Image"), System.Drawing.Image)
        Me.CheckBoxOutlook.ImageAlign = CType(resources.GetObject("CheckBoxOutlook.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxOutlook.ImageIndex = CType(resources.GetObject("CheckBoxOutlook.ImageIndex"), Integer)
        Me.CheckBoxOutlook.ImeMode = CType(resources.GetObject("CheckBoxOutlook.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxOutlook.Location = CType(resources.GetObject("CheckBoxOutlook.Location"), System.Drawing.Point)
        Me.CheckBoxOutlook.Name = "CheckBoxOutlook"
        Me.CheckBoxOutlook.RightToLeft = CType(resources.GetObject("CheckBoxOutlook.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxOutlook.Size = CType(resources.GetObject("CheckBoxOutlook.Size"), System.Drawing.Size)
        Me.CheckBoxOutlook.TabIndex = CType(resources.GetObject("CheckBoxOutlook.TabIndex"), Integer)
        Me.CheckBoxOutlook.Text = resources.GetString("CheckBoxOutlook.Text")
        Me.CheckBoxOutlook.TextAlign = CType(resources.GetObject("CheckBoxOutlook.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxOutlook.Visible = CType(resources.GetObject("CheckBoxOutlook.Visible"), Boolean)
        '
        'TextBoxPasswort
        '
        Me.TextBoxPasswort.AccessibleDescription = resources.GetString("TextBoxPasswort.AccessibleDescription")
        Me.TextBoxPasswort.AccessibleName = resources.GetString("TextBoxPasswort.AccessibleName")
        Me.TextBoxPasswort.Anchor = CType(resources.GetObject("TextBoxPasswort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPasswort.AutoSize = CType(resources.GetObject("TextBoxPasswort.AutoSize"), Boolean)
        Me.TextBoxPasswort.BackgroundImage = CType(resources.GetObject("TextBoxPasswort.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxPasswort.Dock = CType(resources.GetObject("TextBoxPasswort.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxPasswort.Enabled = CType(resources.GetObject("TextBoxPasswort.Enabled"), Boolean)
        Me.TextBoxPasswort.Font = CType(resources.GetObject("TextBoxPasswort.Font"), System.Drawing.Font)
        Me.TextBoxPasswort.ImeMode = CType(resources.GetObject("TextBoxPasswort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxPasswort.Location = CType(resources.GetObject("TextBoxPasswort.Location"), System.Drawing.Point)
        Me.TextBoxPasswort.MaxLength = CType(resources.GetObject("TextBoxPasswort.MaxLength"), Integer)
        Me.TextBoxPasswort.Multiline = CType(resources.GetObject("TextBoxPasswort.Multiline"), Boolean)
        Me.TextBoxPasswort.Name = "TextBoxPasswort"
        Me.TextBoxPasswort.PasswordChar = CType(resources.GetObject("TextBoxPasswort.PasswordChar"), Char)
        Me.TextBoxPasswort.RightToLeft = CType(resources.GetObject("TextBoxPasswort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxPasswort.ScrollBars = CType(resources.GetObject("TextBoxPasswort.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxPasswort.Size = CType(resources.GetObject("TextBoxPasswort.Size"), System.Drawing.Size)
        Me.TextBoxPasswort.TabIndex = CType(resources.GetObject("TextBoxPasswort.TabIndex"), Integer)
        Me.TextBoxPasswort.Text = resources.GetString("TextBoxPasswort.Text")
        Me.TextBoxPasswort.TextAlign = CType(resources.GetObject("TextBoxPasswort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxPasswort.Visible = CType(resources.GetObject("TextBoxPasswort.Visible"), Boolean)
        Me.TextBoxPasswort.WordWrap = CType(resources.GetObject("TextBoxPasswort.WordWrap"), Boolean)
        '
        'TextBoxBenutzer
        '
        Me.TextBoxBenutzer.AccessibleDescription = resources.GetString("TextBoxBenutzer.AccessibleDescription")
        Me.TextBoxBenutzer.AccessibleName = resources.GetString("TextBoxBenutzer.AccessibleName")
        Me.TextBoxBenutzer.Anchor = CType(resources.GetObject("TextBoxBenutzer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBenutzer.AutoSize = CType(resources.GetObject("TextBoxBenutzer.AutoSize"), Boolean)
        Me.TextBoxBenutzer.BackgroundImage = CType(resources.GetObject("TextBoxBenutzer.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxBenutzer.Dock = CType(resources.GetObject("TextBoxBenutzer.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxBenutzer.Enabled = CType(resources.GetObject("TextBoxBenutzer.Enabled"), Boolean)
        Me.TextBoxBenutzer.Font = CType(resources.GetObject("TextBoxBenutzer.Font"), System.Drawing.Font)
        Me.TextBoxBenutzer.ImeMode = CType(resources.GetObject("TextBoxBenutzer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxBenutzer.Location = CType(resources.GetObject("TextBoxBenutzer.Location"), System.Drawing.Point)
        Me.TextBoxBenutzer.MaxLength = CType(resources.GetObject("TextBoxBenutzer.MaxLength"), Integer)
        Me.TextBoxBenutzer.Multiline = CType(resources.GetObject("TextBoxBenutzer.Multiline"), Boolean)
        Me.TextBoxBenutzer.Name = "TextBoxBenutzer"
        Me.TextBoxBenutzer.PasswordChar = CType(resources.GetObject("TextBoxBenutzer.PasswordChar"), Char)
        Me.TextBoxBenutzer.RightToLeft = CType(resources.GetObject("TextBoxBenutzer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxBenutzer.ScrollBars = CType(resources.GetObject("TextBoxBenutzer.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxBenutzer.Size = CType(resources.GetObject("TextBoxBenutzer.Size"), System.Drawing.Size)
        Me.TextBoxBenutzer.TabIndex = CType(resources.GetObject("TextBoxBenutzer.TabIndex"), Integer)
        Me.TextBoxBenutzer.Text = resources.GetString("TextBoxBenutzer.Text")
        Me.TextBoxBenutzer.TextAlign = CType(resources.GetObject("TextBoxBenutzer.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxBenutzer.Visible = CType(resources.GetObject("TextBoxBenutzer.Visible"), Boolean)
        Me.TextBoxBenutzer.WordWrap = CType(resources.GetObject("TextBoxBenutzer.WordWrap"), Boolean)
        '
        'TextBoxServer
        '
        Me.TextBoxServer.AccessibleDescription = resources.GetString("TextBoxServer.AccessibleDescription")
        Me.TextBoxServer.AccessibleName = resources.GetString("TextBoxServer.AccessibleName")
        Me.TextBoxServer.Anchor = CType(resources.GetObject("TextBoxServer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxServer.AutoSize = CType(resources.GetObject("TextBoxServer.AutoSize"), Boolean)
        Me.TextBoxServer.BackgroundImage = CType(resources.GetObject("TextBoxServer.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxServer.Dock = CType(resources.GetObject("TextBoxServer.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxServer.Enabled = CType(resources.GetObject("TextBoxServer.Enabled"), Boolean)
        Me.TextBoxServer.Font = CType(resources.GetObject("TextBoxServer.Font"), System.Drawing.Font)
        Me.TextBoxServer.ImeMode = CType(resources.GetObject("TextBoxServer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxServer.Location = CType(resources.GetObject("TextBoxServer.Location"), System.Drawing.Point)
        Me.TextBoxServer.MaxLength = CType(resources.GetObject("TextBoxServer.MaxLength"), Integer)
        Me.TextBoxServer.Multiline = CType(resources.GetObject("TextBoxServer.Multiline"), Boolean)
        Me.TextBoxServer.Name = "TextBoxServer"
        Me.TextBoxServer.PasswordChar = CType(resources.GetObject("TextBoxServer.PasswordChar"), Char)
        Me.TextBoxServer.RightToLeft = CType(resources.GetObject("TextBoxServer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxServer.ScrollBars = CType(resources.GetObject("TextBoxServer.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxServer.Size = CType(resources.GetObject("TextBoxServer.Size"), System.Drawing.Size)
        Me.TextBoxServer.TabIndex = CType(resources.GetObject("TextBoxServer.TabIndex"), Integer)
        Me.TextBoxServer.Text = resources.GetString("TextBoxServer.Text")
        Me.TextBoxServer.TextAlign = CType(resources.GetObject("TextBoxServer.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxServer.Visible = CType(resources.GetObject("TextBoxServer.Visible"), Boolean)
        Me.TextBoxServer.WordWrap = CType(resources.GetObject("TextBoxServer.WordWrap"), Boolean)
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
        'ButtonVersenden
        '
        Me.ButtonVersenden.AccessibleDescription = resources.GetString("ButtonVersenden.AccessibleDescription")
        Me.ButtonVersenden.AccessibleName = resources.GetString("ButtonVersenden.AccessibleName")
        Me.ButtonVersenden.Anchor = CType(resources.GetObject("ButtonVersenden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonVersenden.BackgroundImage = CType(resources.GetObject("ButtonVersenden.BackgroundImage"), System.Drawing.Image)
        Me.ButtonVersenden.Dock = CType(resources.GetObject("ButtonVersenden.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonVersenden.Enabled = CType(resources.GetObject("ButtonVersenden.Enabled"), Boolean)
        Me.ButtonVersenden.FlatStyle = CType(resources.GetObject("ButtonVersenden.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonVersenden.Font = CType(resources.GetObject("ButtonVersenden.Font"), System.Drawing.Font)
        Me.ButtonVersenden.Image = CType(resources.GetObject("ButtonVersenden.Image"), System.Drawing.Image)
        Me.ButtonVersenden.ImageAlign = CType(resources.GetObject("ButtonVersenden.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonVersenden.ImageIndex = CType(resources.GetObject("ButtonVersenden.ImageIndex"), Integer)
        Me.ButtonVersenden.ImeMode = CType(resources.GetObject("ButtonVersenden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonVersenden.Location = CType(resources.GetObject("ButtonVersenden.Location"), System.Drawing.Point)
        Me.ButtonVersenden.Name = "ButtonVersenden"
        Me.ButtonVersenden.RightToLeft = CType(resources.GetObject("ButtonVersenden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonVersenden.Size = CType(resources.GetObject("ButtonVersenden.Size"), System.Drawing.Size)
        Me.ButtonVersenden.TabIndex = CType(resources.GetObject("ButtonVersenden.TabIndex"), Integer)
        Me.ButtonVersenden.Text = resources.GetString("ButtonVersenden.Text")
        Me.ButtonVersenden.TextAlign = CType(resources.GetObject("ButtonVersenden.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonVersenden.Visible = CType(resources.GetObject("ButtonVersenden.Visible"), Boolean)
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
        'GroupBoxImage
        '
        Me.GroupBoxImage.AccessibleDescription = resources.GetString("GroupBoxImage.AccessibleDescription")
        Me.GroupBoxImage.AccessibleName = resources.GetString("GroupBoxImage.AccessibleName")
        Me.GroupBoxImage.Anchor = CType(resources.GetObject("GroupBoxImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxImage.BackgroundImage = CType(resources.GetObject("GroupBoxImage.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxImage.Controls.Add(Me.NumericUpDownSideTo)
        Me.GroupBoxImage.Controls.Add(Me.Label7)
        Me.GroupBoxImage.Controls.Add(Me.NumericUpDownSideFrom)
        Me.GroupBoxImage.Controls.Add(Me.Label6)
        Me.GroupBoxImage.Controls.Add(Me.NumericUpDownDPI)
        Me.GroupBoxImage.Controls.Add(Me.Label5)
        Me.GroupBoxImage.Dock = CType(resources.GetObject("GroupBoxImage.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxImage.Enabled = CType(resources.GetObject("GroupBoxImage.Enabled"), Boolean)
        Me.GroupBoxImage.Font = CType(resources.GetObject("GroupBoxImage.Font"), System.Drawing.Font)
        Me.GroupBoxImage.ImeMode = CType(resources.GetObject("GroupBoxImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxImage.Location = CType(resources.GetObject("GroupBoxImage.Location"), System.Drawing.Point)
        Me.GroupBoxImage.Name = "GroupBoxImage"
        Me.GroupBoxImage.RightToLeft = CType(resources.GetObject("GroupBoxImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxImage.Size = CType(resources.GetObject("GroupBoxImage.Size"), System.Drawing.Size)
        Me.GroupBoxImage.TabIndex = CType(resources.GetObject("GroupBoxImage.TabIndex"), Integer)
        Me.GroupBoxImage.TabStop = False
        Me.GroupBoxImage.Text = resources.GetString("GroupBoxImage.Text")
        Me.GroupBoxImage.Visible = CType(resources.GetObject("GroupBoxImage.Visible"), Boolean)
        '
        'NumericUpDownSideTo
        '
        Me.NumericUpDownSideTo.AccessibleDescription = resources.GetString("NumericUpDownSideTo.AccessibleDescription")
        Me.NumericUpDownSideTo.AccessibleName = resources.GetString("NumericUpDownSideTo.AccessibleName")
        Me.NumericUpDownSideTo.Anchor = CType(resources.GetObject("NumericUpDownSideTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSideTo.Dock = CType(resources.GetObject("NumericUpDownSideTo.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownSideTo.Enabled = CType(resources.GetObject("NumericUpDownSideTo.Enabled"), Boolean)
        Me.NumericUpDownSideTo.Font = CType(resources.GetObject("NumericUpDownSideTo.Font"), System.Drawing.Font)
        Me.NumericUpDownSideTo.ImeMode = CType(resources.GetObject("NumericUpDownSideTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownSideTo.Location = CType(resources.GetObject("NumericUpDownSideTo.Location"), System.Drawing.Point)
        Me.NumericUpDownSideTo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSideTo.Name = "NumericUpDownSideTo"
        Me.NumericUpDownSideTo.RightToLeft = CType(resources.GetObject("NumericUpDownSideTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownSideTo.Size = CType(resources.GetObject("NumericUpDownSideTo.Size"), System.Drawing.Size)
        Me.NumericUpDownSideTo.TabIndex = CType(resources.GetObject("NumericUpDownSideTo.TabIndex"), Integer)
        Me.NumericUpDownSideTo.TextAlign = CType(resources.GetObject("NumericUpDownSideTo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownSideTo.ThousandsSeparator = CType(resources.GetObject("NumericUpDownSideTo.ThousandsSeparator"), Boolean)
        Me.NumericUpDownSideTo.UpDownAlign = CType(resources.GetObject("NumericUpDownSideTo.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownSideTo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSideTo.Visible = CType(resources.GetObject("NumericUpDownSideTo.Visible"), Boolean)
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
        'NumericUpDownSideFrom
        '
        Me.NumericUpDownSideFrom.AccessibleDescription = resources.GetString("NumericUpDownSideFrom.AccessibleDescription")
        Me.NumericUpDownSideFrom.AccessibleName = resources.GetString("NumericUpDownSideFrom.AccessibleName")
        Me.NumericUpDownSideFrom.Anchor = CType(resources.GetObject("NumericUpDownSideFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSideFrom.Dock = CType(resources.GetObject("NumericUpDownSideFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownSideFrom.Enabled = CType(resources.GetObject("NumericUpDownSideFrom.Enabled"), Boolean)
        Me.NumericUpDownSideFrom.Font = CType(resources.GetObject("NumericUpDownSideFrom.Font"), System.Drawing.Font)
        Me.NumericUpDownSideFrom.ImeMode = CType(resources.GetObject("NumericUpDownSideFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownSideFrom.Location = CType(resources.GetObject("NumericUpDownSideFrom.Location"), System.Drawing.Point)
        Me.NumericUpDownSideFrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSideFrom.Name = "NumericUpDownSideFrom"
        Me.NumericUpDownSideFrom.RightToLeft = CType(resources.GetObject("NumericUpDownSideFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownSideFrom.Size = CType(resources.GetObject("NumericUpDownSideFrom.Size"), System.Drawing.Size)
        Me.NumericUpDownSideFrom.TabIndex = CType(resources.GetObject("NumericUpDownSideFrom.TabIndex"), Integer)
        Me.NumericUpDownSideFrom.TextAlign = CType(resources.GetObject("NumericUpDownSideFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownSideFrom.ThousandsSeparator = CType(resources.GetObject("NumericUpDownSideFrom.ThousandsSeparator"), Boolean)
        Me.NumericUpDownSideFrom.UpDownAlign = CType(resources.GetObject("NumericUpDownSideFrom.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownSideFrom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSideFrom.Visible = CType(resources.GetObject("NumericUpDownSideFrom.Visible"), Boolean)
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
        Me.NumericUpDownDPI.Maximum = New Decimal(New Integer() {1200, 0, 0, 0})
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
        'FrmMailversand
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
        Me.Controls.Add(Me.GroupBoxImage)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.ButtonVersenden)
        Me.Controls.Add(Me.GroupBox1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmMailversand"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBoxImage.ResumeLayout(False)
        CType(Me.NumericUpDownSideTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSideFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVersenden As System.Windows.Forms.Button
    Friend WithEvents TextBoxMailadresse As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBetreff As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxText As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxServer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBenutzer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPasswort As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVon As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxOutlook As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxImage As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDPI As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSideFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSideTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
