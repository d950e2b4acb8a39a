Partial Class FrmEinstSchrift
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang der Basisklasse, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxDatabaseText As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonLinksbündig As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZentriert As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRechtsbündig As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonOben As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonUnten As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZentriertVertikal As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxSchriftart As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSchriftgröße As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBold As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKursif As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxgefüllt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKreisförmig As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUnterstrichen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDurchgestrichen As System.Windows.Forms.CheckBox

#Region "Windows Form-Designer-Code"
    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstSchrift))
        Me.GroupBoxDatabase = New System.Windows.Forms.GroupBox
        Me.ComboBoxDatabaseText = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxText = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButtonLinksbündig = New System.Windows.Forms.RadioButton
        Me.RadioButtonZentriert = New System.Windows.Forms.RadioButton
        Me.RadioButtonRechtsbündig = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButtonOben = New System.Windows.Forms.RadioButton
        Me.RadioButtonUnten = New System.Windows.Forms.RadioButton
        Me.RadioButtonZentriertVertikal = New System.Windows.Forms.RadioButton
        Me.ComboBoxSchriftart = New System.Windows.Forms.ComboBox
        Me.ComboBoxSchriftgröße = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBoxBold = New System.Windows.Forms.CheckBox
        Me.CheckBoxKursif = New System.Windows.Forms.CheckBox
        Me.CheckBoxgefüllt = New System.Windows.Forms.CheckBox
        Me.CheckBoxKreisförmig = New System.Windows.Forms.CheckBox
        Me.CheckBoxUnterstrichen = New System.Windows.Forms.CheckBox
        Me.CheckBoxDurchgestrichen = New System.Windows.Forms.CheckBox
        Me.GroupBoxDatabase.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxDatabase
        '
        Me.GroupBoxDatabase.AccessibleDescription = resources.GetString("GroupBoxDatabase.AccessibleDescription")
        Me.GroupBoxDatabase.AccessibleName = resources.GetString("GroupBoxDatabase.AccessibleName")
        Me.GroupBoxDatabase.Anchor = CType(resources.GetObject("GroupBoxDatabase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDatabase.BackgroundImage = CType(resources.GetObject("GroupBoxDatabase.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDatabase.Controls.Add(Me.ComboBoxDatabaseText)
        Me.GroupBoxDatabase.Dock = CType(resources.GetObject("GroupBoxDatabase.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxDatabase.Enabled = CType(resources.GetObject("GroupBoxDatabase.Enabled"), Boolean)
        Me.GroupBoxDatabase.Font = CType(resources.GetObject("GroupBoxDatabase.Font"), System.Drawing.Font)
        Me.GroupBoxDatabase.ImeMode = CType(resources.GetObject("GroupBoxDatabase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxDatabase.Location = CType(resources.GetObject("GroupBoxDatabase.Location"), System.Drawing.Point)
        Me.GroupBoxDatabase.Name = "GroupBoxDatabase"
        Me.GroupBoxDatabase.RightToLeft = CType(resources.GetObject("GroupBoxDatabase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxDatabase.Size = CType(resources.GetObject("GroupBoxDatabase.Size"), System.Drawing.Size)
        Me.GroupBoxDatabase.TabIndex = CType(resources.GetObject("GroupBoxDatabase.TabIndex"), Integer)
        Me.GroupBoxDatabase.TabStop = False
        Me.GroupBoxDatabase.Text = resources.GetString("GroupBoxDatabase.Text")
        Me.GroupBoxDatabase.Visible = CType(resources.GetObject("GroupBoxDatabase.Visible"), Boolean)
        '
        'ComboBoxDatabaseText
        '
        Me.ComboBoxDatabaseText.AccessibleDescription = resources.GetString("ComboBoxDatabaseText.AccessibleDescription")
        Me.ComboBoxDatabaseText.AccessibleName = resources.GetString("ComboBoxDatabaseText.AccessibleName")
        Me.ComboBoxDatabaseText.Anchor = CType(resources.GetObject("ComboBoxDatabaseText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxDatabaseText.BackgroundImage = CType(resources.GetObject("ComboBoxDatabaseText.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxDatabaseText.Dock = CType(resources.GetObject("ComboBoxDatabaseText.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxDatabaseText.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDatabaseText.Enabled = CType(resources.GetObject("ComboBoxDatabaseText.Enabled"), Boolean)
        Me.ComboBoxDatabaseText.Font = CType(resources.GetObject("ComboBoxDatabaseText.Font"), System.Drawing.Font)
        Me.ComboBoxDatabaseText.ImeMode = CType(resources.GetObject("ComboBoxDatabaseText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxDatabaseText.IntegralHeight = CType(resources.GetObject("ComboBoxDatabaseText.IntegralHeight"), Boolean)
        Me.ComboBoxDatabaseText.ItemHeight = CType(resources.GetObject("ComboBoxDatabaseText.ItemHeight"), Integer)
        Me.ComboBoxDatabaseText.Location = CType(resources.GetObject("ComboBoxDatabaseText.Location"), System.Drawing.Point)
        Me.ComboBoxDatabaseText.MaxDropDownItems = CType(resources.GetObject("ComboBoxDatabaseText.MaxDropDownItems"), Integer)
        Me.ComboBoxDatabaseText.MaxLength = CType(resources.GetObject("ComboBoxDatabaseText.MaxLength"), Integer)
        Me.ComboBoxDatabaseText.Name = "ComboBoxDatabaseText"
        Me.ComboBoxDatabaseText.RightToLeft = CType(resources.GetObject("ComboBoxDatabaseText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxDatabaseText.Size = CType(resources.GetObject("ComboBoxDatabaseText.Size"), System.Drawing.Size)
        Me.ComboBoxDatabaseText.TabIndex = CType(resources.GetObject("ComboBoxDatabaseText.TabIndex"), Integer)
        Me.ComboBoxDatabaseText.Text = resources.GetString("ComboBoxDatabaseText.Text")
        Me.ComboBoxDatabaseText.Visible = CType(resources.GetObject("ComboBoxDatabaseText.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.BackColor = System.Drawing.Color.Transparent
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
        'TextBoxText
        '
        Me.TextBoxText.AcceptsReturn = True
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.RadioButtonLinksbündig)
        Me.GroupBox2.Controls.Add(Me.RadioButtonZentriert)
        Me.GroupBox2.Controls.Add(Me.RadioButtonRechtsbündig)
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
        'RadioButtonLinksbündig
        '
        Me.RadioButtonLinksbündig.AccessibleDescription = resources.GetString("RadioButtonLinksbündig.AccessibleDescription")
        Me.RadioButtonLinksbündig.AccessibleName = resources.GetString("RadioButtonLinksbündig.AccessibleName")
        Me.RadioButtonLinksbündig.Anchor = CType(resources.GetObject("RadioButtonLinksbündig.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonLinksbündig.Appearance = CType(resources.GetObject("RadioButtonLinksbündig.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonLinksbündig.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonLinksbündig.BackgroundImage = CType(resources.GetObject("RadioButtonLinksbündig.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonLinksbündig.CheckAlign = CType(resources.GetObject("RadioButtonLinksbündig.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonLinksbündig.Dock = CType(resources.GetObject("RadioButtonLinksbündig.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonLinksbündig.Enabled = CType(resources.GetObject("RadioButtonLinksbündig.Enabled"), Boolean)
        Me.RadioButtonLinksbündig.FlatStyle = CType(resources.GetObject("RadioButtonLinksbündig.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonLinksbündig.Font = CType(resources.GetObject("RadioButtonLinksbündig.Font"), System.Drawing.Font)
        Me.RadioButtonLinksbündig.Image = CType(resources.GetObject("RadioButtonLinksbündig.Image"), System.Drawing.Image)
        Me.RadioButtonLinksbündig.ImageAlign = CType(resources.GetObject("RadioButtonLinksbündig.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonLinksbündig.ImageIndex = CType(resources.GetObject("RadioButtonLinksbündig.ImageIndex"), Integer)
        Me.RadioButtonLinksbündig.ImeMode = CType(resources.GetObject("RadioButtonLinksbündig.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonLinksbündig.Location = CType(resources.GetObject("RadioButtonLinksbündig.Location"), System.Drawing.Point)
        Me.RadioButtonLinksbündig.Name = "RadioButtonLinksbündig"
        Me.RadioButtonLinksbündig.RightToLeft = CType(resources.GetObject("RadioButtonLinksbündig.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonLinksbündig.Size = CType(resources.GetObject("RadioButtonLinksbündig.Size"), System.Drawing.Size)
        Me.RadioButtonLinksbündig.TabIndex = CType(resources.GetObject("RadioButtonLinksbündig.TabIndex"), Integer)
        Me.RadioButtonLinksbündig.Text = resources.GetString("RadioButtonLinksbündig.Text")
        Me.RadioButtonLinksbündig.TextAlign = CType(resources.GetObject("RadioButtonLinksbündig.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonLinksbündig.Visible = CType(resources.GetObject("RadioButtonLinksbündig.Visible"), Boolean)
        '
        'RadioButtonZentriert
        '
        Me.RadioButtonZentriert.AccessibleDescription = resources.GetString("RadioButtonZentriert.AccessibleDescription")
        Me.RadioButtonZentriert.AccessibleName = resources.GetString("RadioButtonZentriert.AccessibleName")
        Me.RadioButtonZentriert.Anchor = CType(resources.GetObject("RadioButtonZentriert.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonZentriert.Appearance = CType(resources.GetObject("RadioButtonZentriert.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonZentriert.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonZentriert.BackgroundImage = CType(resources.GetObject("RadioButtonZentriert.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonZentriert.CheckAlign = CType(resources.GetObject("RadioButtonZentriert.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonZentriert.Dock = CType(resources.GetObject("RadioButtonZentriert.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonZentriert.Enabled = CType(resources.GetObject("RadioButtonZentriert.Enabled"), Boolean)
        Me.RadioButtonZentriert.FlatStyle = CType(resources.GetObject("RadioButtonZentriert.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonZentriert.Font = CType(resources.GetObject("RadioButtonZentriert.Font"), System.Drawing.Font)
        Me.RadioButtonZentriert.Image = CType(resources.GetObject("RadioButtonZentriert.Image"), System.Drawing.Image)
        Me.RadioButtonZentriert.ImageAlign = CType(resources.GetObject("RadioButtonZentriert.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonZentriert.ImageIndex = CType(resources.GetObject("RadioButtonZentriert.ImageIndex"), Integer)
        Me.RadioButtonZentriert.ImeMode = CType(resources.GetObject("RadioButtonZentriert.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonZentriert.Location = CType(resources.GetObject("RadioButtonZentriert.Location"), System.Drawing.Point)
        Me.RadioButtonZentriert.Name = "RadioButtonZentriert"
        Me.RadioButtonZentriert.RightToLeft = CType(resources.GetObject("RadioButtonZentriert.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonZentriert.Size = CType(resources.GetObject("RadioButtonZentriert.Size"), System.Drawing.Size)
        Me.RadioButtonZentriert.TabIndex = CType(resources.GetObject("RadioButtonZentriert.TabIndex"), Integer)
        Me.RadioButtonZentriert.Text = resources.GetString("RadioButtonZentriert.Text")
        Me.RadioButtonZentriert.TextAlign = CType(resources.GetObject("RadioButtonZentriert.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonZentriert.Visible = CType(resources.GetObject("RadioButtonZentriert.Visible"), Boolean)
        '
        'RadioButtonRechtsbündig
        '
        Me.RadioButtonRechtsbündig.AccessibleDescription = resources.GetString("RadioButtonRechtsbündig.AccessibleDescription")
        Me.RadioButtonRechtsbündig.AccessibleName = resources.GetString("RadioButtonRechtsbündig.AccessibleName")
        Me.RadioButtonRechtsbündig.Anchor = CType(resources.GetObject("RadioButtonRechtsbündig.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonRechtsbündig.Appearance = CType(resources.GetObject("RadioButtonRechtsbündig.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonRechtsbündig.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonRechtsbündig.BackgroundImage = CType(resources.GetObject("RadioButtonRechtsbündig.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonRechtsbündig.CheckAlign = CType(resources.GetObject("RadioButtonRechtsbündig.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonRechtsbündig.Dock = CType(resources.GetObject("RadioButtonRechtsbündig.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonRechtsbündig.Enabled = CType(resources.GetObject("RadioButtonRechtsbündig.Enabled"), Boolean)
        Me.RadioButtonRechtsbündig.FlatStyle = CType(resources.GetObject("RadioButtonRechtsbündig.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonRechtsbündig.Font = CType(resources.GetObject("RadioButtonRechtsbündig.Font"), System.Drawing.Font)
        Me.RadioButtonRechtsbündig.Image = CType(resources.GetObject("RadioButtonRechtsbündig.Image"), System.Drawing.Image)
        Me.RadioButtonRechtsbündig.ImageAlign = CType(resources.GetObject("RadioButtonRechtsbündig.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonRechtsbündig.ImageIndex = CType(resources.GetObject("RadioButtonRechtsbündig.ImageIndex"), Integer)
        Me.RadioButtonRechtsbündig.ImeMode = CType(resources.GetObject("RadioButtonRechtsbündig.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonRechtsbündig.Location = CType(resources.GetObject("RadioButtonRechtsbündig.Location"), System.Drawing.Point)
        Me.RadioButtonRechtsbündig.Name = "RadioButtonRechtsbündig"
        Me.RadioButtonRechtsbündig.RightToLeft = CType(resources.GetObject("RadioButtonRechtsbündig.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonRechtsbündig.Size = CType(resources.GetObject("RadioButtonRechtsbündig.Size"), System.Drawing.Size)
        Me.RadioButtonRechtsbündig.TabIndex = CType(resources.GetObject("RadioButtonRechtsbündig.TabIndex"), Integer)
        Me.RadioButtonRechtsbündig.Text = resources.GetString("RadioButtonRechtsbündig.Text")
        Me.RadioButtonRechtsbündig.TextAlign = CType(resources.GetObject("RadioButtonRechtsbündig.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonRechtsbündig.Visible = CType(resources.GetObject("RadioButtonRechtsbündig.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.RadioButtonOben)
        Me.GroupBox1.Controls.Add(Me.RadioButtonUnten)
        Me.GroupBox1.Controls.Add(Me.RadioButtonZentriertVertikal)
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
        'RadioButtonOben
        '
        Me.RadioButtonOben.AccessibleDescription = resources.GetString("RadioButtonOben.AccessibleDescription")
        Me.RadioButtonOben.AccessibleName = resources.GetString("RadioButtonOben.AccessibleName")
        Me.RadioButtonOben.Anchor = CType(resources.GetObject("RadioButtonOben.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonOben.Appearance = CType(resources.GetObject("RadioButtonOben.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonOben.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonOben.BackgroundImage = CType(resources.GetObject("RadioButtonOben.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonOben.CheckAlign = CType(resources.GetObject("RadioButtonOben.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonOben.Dock = CType(resources.GetObject("RadioButtonOben.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonOben.Enabled = CType(resources.GetObject("RadioButtonOben.Enabled"), Boolean)
        Me.RadioButtonOben.FlatStyle = CType(resources.GetObject("RadioButtonOben.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonOben.Font = CType(resources.GetObject("RadioButtonOben.Font"), System.Drawing.Font)
        Me.RadioButtonOben.Image = CType(resources.GetObject("RadioButtonOben.Image"), System.Drawing.Image)
        Me.RadioButtonOben.ImageAlign = CType(resources.GetObject("RadioButtonOben.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonOben.ImageIndex = CType(resources.GetObject("RadioButtonOben.ImageIndex"), Integer)
        Me.RadioButtonOben.ImeMode = CType(resources.GetObject("RadioButtonOben.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonOben.Location = CType(resources.GetObject("RadioButtonOben.Location"), System.Drawing.Point)
        Me.RadioButtonOben.Name = "RadioButtonOben"
        Me.RadioButtonOben.RightToLeft = CType(resources.GetObject("RadioButtonOben.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonOben.Size = CType(resources.GetObject("RadioButtonOben.Size"), System.Drawing.Size)
        Me.RadioButtonOben.TabIndex = CType(resources.GetObject("RadioButtonOben.TabIndex"), Integer)
        Me.RadioButtonOben.Text = resources.GetString("RadioButtonOben.Text")
        Me.RadioButtonOben.TextAlign = CType(resources.GetObject("RadioButtonOben.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonOben.Visible = CType(resources.GetObject("RadioButtonOben.Visible"), Boolean)
        '
        'RadioButtonUnten
        '
        Me.RadioButtonUnten.AccessibleDescription = resources.GetString("RadioButtonUnten.AccessibleDescription")
        Me.RadioButtonUnten.AccessibleName = resources.GetString("RadioButtonUnten.AccessibleName")
        Me.RadioButtonUnten.Anchor = CType(resources.GetObject("RadioButtonUnten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonUnten.Appearance = CType(resources.GetObject("RadioButtonUnten.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonUnten.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonUnten.BackgroundImage = CType(resources.GetObject("RadioButtonUnten.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonUnten.CheckAlign = CType(resources.GetObject("RadioButtonUnten.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonUnten.Dock = CType(resources.GetObject("RadioButtonUnten.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonUnten.Enabled = CType(resources.GetObject("RadioButtonUnten.Enabled"), Boolean)
        Me.RadioButtonUnten.FlatStyle = CType(resources.GetObject("RadioButtonUnten.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonUnten.Font = CType(resources.GetObject("RadioButtonUnten.Font"), System.Drawing.Font)
        Me.RadioButtonUnten.Image = CType(resources.GetObject("RadioButtonUnten.Image"), System.Drawing.Image)
        Me.RadioButtonUnten.ImageAlign = CType(resources.GetObject("RadioButtonUnten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonUnten.ImageIndex = CType(resources.GetObject("RadioButtonUnten.ImageIndex"), Integer)
        Me.RadioButtonUnten.ImeMode = CType(resources.GetObject("RadioButtonUnten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonUnten.Location = CType(resources.GetObject("RadioButtonUnten.Location"), System.Drawing.Point)
        Me.RadioButtonUnten.Name = "RadioButtonUnten"
        Me.RadioButtonUnten.RightToLeft = CType(resources.GetObject("RadioButtonUnten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonUnten.Size = CType(resources.GetObject("RadioButtonUnten.Size"), System.Drawing.Size)
        Me.RadioButtonUnten.TabIndex = CType(resources.GetObject("RadioButtonUnten.TabIndex"), Integer)
        Me.RadioButtonUnten.Text = resources.GetString("RadioButtonUnten.Text")
        Me.RadioButtonUnten.TextAlign = CType(resources.GetObject("RadioButtonUnten.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonUnten.Visible = CType(resources.GetObject("RadioButtonUnten.Visible"), Boolean)
        '
        'RadioButtonZentriertVertikal
        '
        Me.RadioButtonZentriertVertikal.AccessibleDescription = resources.GetString("RadioButtonZentriertVertikal.AccessibleDescription")
        Me.RadioButtonZentriertVertikal.AccessibleName = resources.GetString("RadioButtonZentriertVertikal.AccessibleName")
        Me.RadioButtonZentriertVertikal.Anchor = CType(resources.GetObject("RadioButtonZentriertVertikal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonZentriertVertikal.Appearance = CType(resources.GetObject("RadioButtonZentriertVertikal.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonZentriertVertikal.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonZentriertVertikal.BackgroundImage = CType(resources.GetObject("RadioButtonZentriertVertikal.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonZentriertVertikal.CheckAlign = CType(resources.GetObject("RadioButtonZentriertVertikal.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonZentriertVertikal.Dock = CType(resources.GetObject("RadioButtonZentriertVertikal.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonZentriertVertikal.Enabled = CType(resources.GetObject("RadioButtonZentriertVertikal.Enabled"), Boolean)
        Me.RadioButtonZentriertVertikal.FlatStyle = CType(resources.GetObject("RadioButtonZentriertVertikal.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonZentriertVertikal.Font = CType(resources.GetObject("RadioButtonZentriertVertikal.Font"), System.Drawing.Font)
        Me.RadioButtonZentriertVertikal.Image = CType(resources.GetObject("RadioButtonZentriertVertikal.Image"), System.Drawing.Image)
        Me.RadioButtonZentriertVertikal.ImageAlign = CType(resources.GetObject("RadioButtonZentriertVertikal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonZentriertVertikal.ImageIndex = CType(resources.GetObject("RadioButtonZentriertVertikal.ImageIndex"), Integer)
        Me.RadioButtonZentriertVertikal.ImeMode = CType(resources.GetObject("RadioButtonZentriertVertikal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonZentriertVertikal.Location = CType(resources.GetObject("RadioButtonZentriertVertikal.Location"), System.Drawing.Point)
        Me.RadioButtonZentriertVertikal.Name = "RadioButtonZentriertVertikal"
        Me.RadioButtonZentriertVertikal.RightToLeft = CType(resources.GetObject("RadioButtonZentriertVertikal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonZentriertVertikal.Size = CType(resources.GetObject("RadioButtonZentriertVertikal.Size"), System.Drawing.Size)
        Me.RadioButtonZentriertVertikal.TabIndex = CType(resources.GetObject("RadioButtonZentriertVertikal.TabIndex"), Integer)
        Me.RadioButtonZentriertVertikal.Text = resources.GetString("RadioButtonZentriertVertikal.Text")
        Me.RadioButtonZentriertVertikal.TextAlign = CType(resources.GetObject("RadioButtonZentriertVertikal.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonZentriertVertikal.Visible = CType(resources.GetObject("RadioButtonZentriertVertikal.Visible"), Boolean)
        '
        'ComboBoxSchriftart
        '
        Me.ComboBoxSchriftart.AccessibleDescription = resources.GetString("ComboBoxSchriftart.AccessibleDescription")
        Me.ComboBoxSchriftart.AccessibleName = resources.GetString("ComboBoxSchriftart.AccessibleName")
        Me.ComboBoxSchriftart.Anchor = CType(resources.GetObject("ComboBoxSchriftart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxSchriftart.BackgroundImage = CType(resources.GetObject("ComboBoxSchriftart.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxSchriftart.Dock = CType(resources.GetObject("ComboBoxSchriftart.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxSchriftart.Enabled = CType(resources.GetObject("ComboBoxSchriftart.Enabled"), Boolean)
        Me.ComboBoxSchriftart.Font = CType(resources.GetObject("ComboBoxSchriftart.Font"), System.Drawing.Font)
        Me.ComboBoxSchriftart.ImeMode = CType(resources.GetObject("ComboBoxSchriftart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxSchriftart.IntegralHeight = CType(resources.GetObject("ComboBoxSchriftart.IntegralHeight"), Boolean)
        Me.ComboBoxSchriftart.ItemHeight = CType(resources.GetObject("ComboBoxSchriftart.ItemHeight"), Integer)
        Me.ComboBoxSchriftart.Location = CType(resources.GetObject("ComboBoxSchriftart.Location"), System.Drawing.Point)
        Me.ComboBoxSchriftart.MaxDropDownItems = CType(resources.GetObject("ComboBoxSchriftart.MaxDropDownItems"), Integer)
        Me.ComboBoxSchriftart.MaxLength = CType(resources.GetObject("ComboBoxSchriftart.MaxLength"), Integer)
        Me.ComboBoxSchriftart.Name = "ComboBoxSchriftart"
        Me.ComboBoxSchriftart.RightToLeft = CType(resources.GetObject("ComboBoxSchriftart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxSchriftart.Size = CType(resources.GetObject("ComboBoxSchriftart.Size"), System.Drawing.Size)
        Me.ComboBoxSchriftart.TabIndex = CType(resources.GetObject("ComboBoxSchriftart.TabIndex"), Integer)
        Me.ComboBoxSchriftart.Text = resources.GetString("ComboBoxSchriftart.Text")
        Me.ComboBoxSchriftart.Visible = CType(resources.GetObject("ComboBoxSchriftart.Visible"), Boolean)
        '
        'ComboBoxSchriftgröße
        '
        Me.ComboBoxSchriftgröße.AccessibleDescription = resources.GetString("ComboBoxSchriftgröße.AccessibleDescription")
        Me.ComboBoxSchriftgröße.AccessibleName = resources.GetString("ComboBoxSchriftgröße.AccessibleName")
        Me.ComboBoxSchriftgröße.Anchor = CType(resources.GetObject("ComboBoxSchriftgröße.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxSchriftgröße.BackgroundImage = CType(resources.GetObject("ComboBoxSchriftgröße.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxSchriftgröße.Dock = CType(resources.GetObject("ComboBoxSchriftgröße.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxSchriftgröße.Enabled = CType(resources.GetObject("ComboBoxSchriftgröße.Enabled"), Boolean)
        Me.ComboBoxSchriftgröße.Font = CType(resources.GetObject("ComboBoxSchriftgröße.Font"), System.Drawing.Font)
        Me.ComboBoxSchriftgröße.ImeMode = CType(resources.GetObject("ComboBoxSchriftgröße.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxSchriftgröße.IntegralHeight = CType(resources.GetObject("ComboBoxSchriftgröße.IntegralHeight"), Boolean)
        Me.ComboBoxSchriftgröße.ItemHeight = CType(resources.GetObject("ComboBoxSchriftgröße.ItemHeight"), Integer)
        Me.ComboBoxSchriftgröße.Items.AddRange(New Object() {resources.GetString("ComboBoxSchriftgröße.Items"), resources.GetString("ComboBoxSchriftgröße.Items1"), resources.GetString("ComboBoxSchriftgröße.Items2"), resources.GetString("ComboBoxSchriftgröße.Items3"), resources.GetString("ComboBoxSchriftgröße.Items4"), resources.GetString("ComboBoxSchriftgröße.Items5"), resources.GetString("ComboBoxSchriftgröße.Items6"), resources.GetString("ComboBoxSchriftgröße.Items7"), resources.GetString("ComboBoxSchriftgröße.Items8"), resources.GetString("ComboBoxSchriftgröße.Items9"), resources.GetString("ComboBoxSchriftgröße.Items10"), resources.GetString("ComboBoxSchriftgröße.Items11"), resources.GetString("ComboBoxSchriftgröße.Items12"), resources.GetString("ComboBoxSchriftgröße.Items13"), resources.GetString("ComboBoxSchriftgröße.Items14"), resources.GetString("ComboBoxSchriftgröße.Items15"), resources.GetString("ComboBoxSchriftgröße.Items16")})
        Me.ComboBoxSchriftgröße.Location = CType(resources.GetObject("ComboBoxSchriftgröße.Location"), System.Drawing.Point)
        Me.ComboBoxSchriftgröße.MaxDropDownItems = CType(resources.GetObject("ComboBoxSchriftgröße.MaxDropDownItems"), Integer)
        Me.ComboBoxSchriftgröße.MaxLength = CType(resources.GetObject("ComboBoxSchriftgröße.MaxLength"), Integer)
        Me.ComboBoxSchriftgröße.Name = "ComboBoxSchriftgröße"
        Me.ComboBoxSchriftgröße.RightToLeft = CType(resources.GetObject("ComboBoxSchriftgröße.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxSchriftgröße.Size = CType(resources.GetObject("ComboBoxSchriftgröße.Size"), System.Drawing.Size)
        Me.ComboBoxSchriftgröße.TabIndex = CType(resources.GetObject("ComboBoxSchriftgröße.TabIndex"), Integer)
        Me.ComboBoxSchriftgröße.Text = resources.GetString("ComboBoxSchriftgröße.Text")
        Me.ComboBoxSchriftgröße.Visible = CType(resources.GetObject("ComboBoxSchriftgröße.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.CheckBoxBold)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKursif)
        Me.GroupBox3.Controls.Add(Me.CheckBoxgefüllt)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKreisförmig)
        Me.GroupBox3.Controls.Add(Me.CheckBoxUnterstrichen)
        Me.GroupBox3.Controls.Add(Me.CheckBoxDurchgestrichen)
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
        'CheckBoxBold
        '
        Me.CheckBoxBold.AccessibleDescription = resources.GetString("CheckBoxBold.AccessibleDescription")
        Me.CheckBoxBold.AccessibleName = resources.GetString("CheckBoxBold.AccessibleName")
        Me.CheckBoxBold.Anchor = CType(resources.GetObject("CheckBoxBold.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBold.Appearance = CType(resources.GetObject("CheckBoxBold.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxBold.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxBold.BackgroundImage = CType(resources.GetObject("CheckBoxBold.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxBold.CheckAlign = CType(resources.GetObject("CheckBoxBold.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBold.Dock = CType(resources.GetObject("CheckBoxBold.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxBold.Enabled = CType(resources.GetObject("CheckBoxBold.Enabled"), Boolean)
        Me.CheckBoxBold.FlatStyle = CType(resources.GetObject("CheckBoxBold.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxBold.Font = CType(resources.GetObject("CheckBoxBold.Font"), System.Drawing.Font)
        Me.CheckBoxBold.Image = CType(resources.GetObject("CheckBoxBold.Image"), System.Drawing.Image)
        Me.CheckBoxBold.ImageAlign = CType(resources.GetObject("CheckBoxBold.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBold.ImageIndex = CType(resources.GetObject("CheckBoxBold.ImageIndex"), Integer)
        Me.CheckBoxBold.ImeMode = CType(resources.GetObject("CheckBoxBold.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxBold.Location = CType(resources.GetObject("CheckBoxBold.Location"), System.Drawing.Point)
        Me.CheckBoxBold.Name = "CheckBoxBold"
        Me.CheckBoxBold.RightToLeft = CType(resources.GetObject("CheckBoxBold.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxBold.Size = CType(resources.GetObject("CheckBoxBold.Size"), System.Drawing.Size)
        Me.CheckBoxBold.TabIndex = CType(resources.GetObject("CheckBoxBold.TabIndex"), Integer)
        Me.CheckBoxBold.Text = resources.GetString("CheckBoxBold.Text")
        Me.CheckBoxBold.TextAlign = CType(resources.GetObject("CheckBoxBold.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBold.Visible = CType(resources.GetObject("CheckBoxBold.Visible"), Boolean)
        '
        'CheckBoxKursif
        '
        Me.CheckBoxKursif.AccessibleDescription = resources.GetString("CheckBoxKursif.AccessibleDescription")
        Me.CheckBoxKursif.AccessibleName = resources.GetString("CheckBoxKursif.AccessibleName")
        Me.CheckBoxKursif.Anchor = CType(resources.GetObject("CheckBoxKursif.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxKursif.Appearance = CType(resources.GetObject("CheckBoxKursif.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxKursif.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKursif.BackgroundImage = CType(resources.GetObject("CheckBoxKursif.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxKursif.CheckAlign = CType(resources.GetObject("CheckBoxKursif.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKursif.Dock = CType(resources.GetObject("CheckBoxKursif.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxKursif.Enabled = CType(resources.GetObject("CheckBoxKursif.Enabled"), Boolean)
        Me.CheckBoxKursif.FlatStyle = CType(resources.GetObject("CheckBoxKursif.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxKursif.Font = CType(resources.GetObject("CheckBoxKursif.Font"), System.Drawing.Font)
        Me.CheckBoxKursif.Image = CType(resources.GetObject("CheckBoxKursif.Image"), System.Drawing.Image)
        Me.CheckBoxKursif.ImageAlign = CType(resources.GetObject("CheckBoxKursif.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKursif.ImageIndex = CType(resources.GetObject("CheckBoxKursif.ImageIndex"), Integer)
        Me.CheckBoxKursif.ImeMode = CType(resources.GetObject("CheckBoxKursif.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxKursif.Location = CType(resources.GetObject("CheckBoxKursif.Location"), System.Drawing.Point)
        Me.CheckBoxKursif.Name = "CheckBoxKursif"
        Me.CheckBoxKursif.RightToLeft = CType(resources.GetObject("CheckBoxKursif.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxKursif.Size = CType(resources.GetObject("CheckBoxKursif.Size"), System.Drawing.Size)
        Me.CheckBoxKursif.TabIndex = CType(resources.GetObject("CheckBoxKursif.TabIndex"), Integer)
        Me.CheckBoxKursif.Text = resources.GetString("CheckBoxKursif.Text")
        Me.CheckBoxKursif.TextAlign = CType(resources.GetObject("CheckBoxKursif.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKursif.Visible = CType(resources.GetObject("CheckBoxKursif.Visible"), Boolean)
        '
        'CheckBoxgefüllt
        '
        Me.CheckBoxgefüllt.AccessibleDescription = resources.GetString("CheckBoxgefüllt.AccessibleDescription")
        Me.CheckBoxgefüllt.AccessibleName = resources.GetString("CheckBoxgefüllt.AccessibleName")
        Me.CheckBoxgefüllt.Anchor = CType(resources.GetObject("CheckBoxgefüllt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxgefüllt.Appearance = CType(resources.GetObject("CheckBoxgefüllt.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxgefüllt.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxgefüllt.BackgroundImage = CType(resources.GetObject("CheckBoxgefüllt.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxgefüllt.CheckAlign = CType(resources.GetObject("CheckBoxgefüllt.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxgefüllt.Dock = CType(resources.GetObject("CheckBoxgefüllt.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxgefüllt.Enabled = CType(resources.GetObject("CheckBoxgefüllt.Enabled"), Boolean)
        Me.CheckBoxgefüllt.FlatStyle = CType(resources.GetObject("CheckBoxgefüllt.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxgefüllt.Font = CType(resources.GetObject("CheckBoxgefüllt.Font"), System.Drawing.Font)
        Me.CheckBoxgefüllt.Image = CType(resources.GetObject("CheckBoxgefüllt.Image"), System.Drawing.Image)
        Me.CheckBoxgefüllt.ImageAlign = CType(resources.GetObject("CheckBoxgefüllt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxgefüllt.ImageIndex = CType(resources.GetObject("CheckBoxgefüllt.ImageIndex"), Integer)
        Me.CheckBoxgefüllt.ImeMode = CType(resources.GetObject("CheckBoxgefüllt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxgefüllt.Location = CType(resources.GetObject("CheckBoxgefüllt.Location"), System.Drawing.Point)
        Me.CheckBoxgefüllt.Name = "CheckBoxgefüllt"
        Me.CheckBoxgefüllt.RightToLeft = CType(resources.GetObject("CheckBoxgefüllt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxgefüllt.Size = CType(resources.GetObject("CheckBoxgefüllt.Size"), System.Drawing.Size)
        Me.CheckBoxgefüllt.TabIndex = CType(resources.GetObject("CheckBoxgefüllt.TabIndex"), Integer)
        Me.CheckBoxgefüllt.Text = resources.GetString("CheckBoxgefüllt.Text")
        Me.CheckBoxgefüllt.TextAlign = CType(resources.GetObject("CheckBoxgefüllt.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxgefüllt.Visible = CType(resources.GetObject("CheckBoxgefüllt.Visible"), Boolean)
        '
        'CheckBoxKreisförmig
        '
        Me.CheckBoxKreisförmig.AccessibleDescription = resources.GetString("CheckBoxKreisförmig.AccessibleDescription")
        Me.CheckBoxKreisförmig.AccessibleName = resources.GetString("CheckBoxKreisförmig.AccessibleName")
        Me.CheckBoxKreisförmig.Anchor = CType(resources.GetObject("CheckBoxKreisförmig.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxKreisförmig.Appearance = CType(resources.GetObject("CheckBoxKreisförmig.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxKreisförmig.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKreisförmig.BackgroundImage = CType(resources.GetObject("CheckBoxKreisförmig.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxKreisförmig.CheckAlign = CType(resources.GetObject("CheckBoxKreisförmig.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKreisförmig.Dock = CType(resources.GetObject("CheckBoxKreisförmig.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxKreisförmig.Enabled = CType(resources.GetObject("CheckBoxKreisförmig.Enabled"), Boolean)
        Me.CheckBoxKreisförmig.FlatStyle = CType(resources.GetObject("CheckBoxKreisförmig.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxKreisförmig.Font = CType(resources.GetObject("CheckBoxKreisförmig.Font"), System.Drawing.Font)
        Me.CheckBoxKreisförmig.Image = CType(resources.GetObject("CheckBoxKreisförmig.Image"), System.Drawing.Image)
        Me.CheckBoxKreisförmig.ImageAlign = CType(resources.GetObject("CheckBoxKreisförmig.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKreisförmig.ImageIndex = CType(resources.GetObject("CheckBoxKreisförmig.ImageIndex"), Integer)
        Me.CheckBoxKreisförmig.ImeMode = CType(resources.GetObject("CheckBoxKreisförmig.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxKreisförmig.Location = CType(resources.GetObject("CheckBoxKreisförmig.Location"), System.Drawing.Point)
        Me.CheckBoxKreisförmig.Name = "CheckBoxKreisförmig"
        Me.CheckBoxKreisförmig.RightToLeft = CType(resources.GetObject("CheckBoxKreisförmig.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxKreisförmig.Size = CType(resources.GetObject("CheckBoxKreisförmig.Size"), System.Drawing.Size)
        Me.CheckBoxKreisförmig.TabIndex = CType(resources.GetObject("CheckBoxKreisförmig.TabIndex"), Integer)
        Me.CheckBoxKreisförmig.Text = resources.GetString("CheckBoxKreisförmig.Text")
        Me.CheckBoxKreisförmig.TextAlign = CType(resources.GetObject("CheckBoxKreisförmig.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKreisförmig.Visible = CType(resources.GetObject("CheckBoxKreisförmig.Visible"), Boolean)
        '
        'CheckBoxUnterstrichen
        '
        Me.CheckBoxUnterstrichen.AccessibleDescription = resources.GetString("CheckBoxUnterstrichen.AccessibleDescription")
        Me.CheckBoxUnterstrichen.AccessibleName = resources.GetString("CheckBoxUnterstrichen.AccessibleName")
        Me.CheckBoxUnterstrichen.Anchor = CType(resources.GetObject("CheckBoxUnterstrichen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxUnterstrichen.Appearance = CType(resources.GetObject("CheckBoxUnterstrichen.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxUnterstrichen.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxUnterstrichen.BackgroundImage = CType(resources.GetObject("CheckBoxUnterstrichen.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxUnterstrichen.CheckAlign = CType(resources.GetObject("CheckBoxUnterstrichen.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxUnterstrichen.Dock = CType(resources.GetObject("CheckBoxUnterstrichen.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxUnterstrichen.Enabled = CType(resources.GetObject("CheckBoxUnterstrichen.Enabled"), Boolean)
        Me.CheckBoxUnterstrichen.FlatStyle = CType(resources.GetObject("CheckBoxUnterstrichen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxUnterstrichen.Font = CType(resources.GetObject("CheckBoxUnterstrichen.Font"), System.Drawing.Font)
        Me.CheckBoxUnterstrichen.Image = CType(resources.GetObject("CheckBoxUnterstrichen.Image"), System.Drawing.Image)
        Me.CheckBoxUnterstrichen.ImageAlign = CType(resources.GetObject("CheckBoxUnterstrichen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxUnterstrichen.ImageIndex = CType(resources.GetObject("CheckBoxUnterstrichen.ImageIndex"), Integer)
        Me.CheckBoxUnterstrichen.ImeMode = CType(resources.GetObject("CheckBoxUnterstrichen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxUnterstrichen.Location = CType(resources.GetObject("CheckBoxUnterstrichen.Location"), System.Drawing.Point)
        Me.CheckBoxUnterstrichen.Name = "CheckBoxUnterstrichen"
        Me.CheckBoxUnterstrichen.RightToLeft = CType(resources.GetObject("CheckBoxUnterstrichen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxUnterstrichen.Size = CType(resources.GetObject("CheckBoxUnterstrichen.Size"), System.Drawing.Size)
        Me.CheckBoxUnterstrichen.TabIndex = CType(resources.GetObject("CheckBoxUnterstrichen.TabIndex"), Integer)
        Me.CheckBoxUnterstrichen.Text = resources.GetString("CheckBoxUnterstrichen.Text")
        Me.CheckBoxUnterstrichen.TextAlign = CType(resources.GetObject("CheckBoxUnterstrichen.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxUnterstrichen.Visible = CType(resources.GetObject("CheckBoxUnterstrichen.Visible"), Boolean)
        '
        'CheckBoxDurchgestrichen
        '
        Me.CheckBoxDurchgestrichen.AccessibleDescription = resources.GetString("CheckBoxDurchgestrichen.AccessibleDescription")
        Me.CheckBoxDurchgestrichen.AccessibleName = resources.GetString("CheckBoxDurchgestrichen.AccessibleName")
        Me.CheckBoxDurchgestrichen.Anchor = CType(resources.GetObject("CheckBoxDurchgestrichen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDurchgestrichen.Appearance = CType(resources.GetObject("CheckBoxDurchgestrichen.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxDurchgestrichen.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDurchgestrichen.BackgroundImage = CType(resources.GetObject("CheckBoxDurchgestrichen.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxDurchgestrichen.CheckAlign = CType(resources.GetObject("CheckBoxDurchgestrichen.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDurchgestrichen.Dock = CType(resources.GetObject("CheckBoxDurchgestrichen.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxDurchgestrichen.Enabled = CType(resources.GetObject("CheckBoxDurchgestrichen.Enabled"), Boolean)
        Me.CheckBoxDurchgestrichen.FlatStyle = CType(resources.GetObject("CheckBoxDurchgestrichen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxDurchgestrichen.Font = CType(resources.GetObject("CheckBoxDurchgestrichen.Font"), System.Drawing.Font)
        Me.CheckBoxDurchgestrichen.Image = CType(resources.GetObject("CheckBoxDurchgestrichen.Image"), System.Drawing.Image)
        Me.CheckBoxDurchgestrichen.ImageAlign = CType(resources.GetObject("CheckBoxDurchgestrichen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDurchgestrichen.ImageIndex = CType(resources.GetObject("CheckBoxDurchgestrichen.ImageIndex"), Integer)
        Me.CheckBoxDurchgestrichen.ImeMode = CType(resources.GetObject("CheckBoxDurchgestrichen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxDurchgestrichen.Location = CType(resources.GetObject("CheckBoxDurchgestrichen.Location"), System.Drawing.Point)
        Me.CheckBoxDurchgestrichen.Name = "CheckBoxDurchgestrichen"
        Me.CheckBoxDurchgestrichen.RightToLeft = CType(resources.GetObject("CheckBoxDurchgestrichen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxDurchgestrichen.Size = CType(resources.GetObject("CheckBoxDurchgestrichen.Size"), System.Drawing.Size)
        Me.CheckBoxDurchgestrichen.TabIndex = CType(resources.GetObject("CheckBoxDurchgestrichen.TabIndex"), Integer)
        Me.CheckBoxDurchgestrichen.Text = resources.GetString("CheckBoxDurchgestrichen.Text")
        Me.CheckBoxDurchgestrichen.TextAlign = CType(resources.GetObject("CheckBoxDurchgestrichen.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDurchgestrichen.Visible = CType(resources.GetObject("CheckBoxDurchgestrichen.Visible"), Boolean)
        '
        'FrmEinstSchrift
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
        Me.Controls.Add(Me.GroupBoxDatabase)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxText)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBoxSchriftart)
        Me.Controls.Add(Me.ComboBoxSchriftgröße)
        Me.Controls.Add(Me.GroupBox3)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstSchrift"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBoxDatabase.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
