Partial Class FrmNeuerKalender
    Inherits System.Windows.Forms.Form

    'Die berschreibung von Dispose dient zum Bereinigen der Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird fr den Windows Form-Designer bentigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMM As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonInch As System.Windows.Forms.RadioButton
    Friend WithEvents LabelTitel As System.Windows.Forms.Label
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ComboBoxPaper As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxQuerformat As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonOwn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonQuick As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    'HINWEIS: Die folgende Prozedur ist fr den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer mglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht mglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmNeuerKalender))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonMM = New System.Windows.Forms.RadioButton()
        Me.RadioButtonInch = New System.Windows.Forms.RadioButton()
        Me.CheckBoxQuerformat = New System.Windows.Forms.CheckBox()
        Me.ComboBoxPaper = New System.Windows.Forms.ComboBox()
        Me.LabelTitel = New System.Windows.Forms.Label()
        Me.ButtonAbbruch = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.RadioButtonOwn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonQuick = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        'CheckBoxQuerformat
        '
        Me.CheckBoxQuerformat.AccessibleDescription = resources.GetString("CheckBoxQuerformat.AccessibleDescription")
        Me.CheckBoxQuerformat.AccessibleName = resources.GetString("CheckBoxQuerformat.AccessibleName")
        Me.CheckBoxQuerformat.Anchor = CType(resources.GetObject("CheckBoxQuerformat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxQuerformat.Appearance = CType(resources.GetObject("CheckBoxQuerformat.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxQuerformat.BackgroundImage = CType(resources.GetObject("CheckBoxQuerformat.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxQuerformat.CheckAlign = CType(resources.GetObject("CheckBoxQuerformat.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxQuerformat.Dock = CType(resources.GetObject("CheckBoxQuerformat.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxQuerformat.Enabled = CType(resources.GetObject("CheckBoxQuerformat.Enabled"), Boolean)
        Me.CheckBoxQuerformat.FlatStyle = CType(resources.GetObject("CheckBoxQuerformat.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxQuerformat.Font = CType(resources.GetObject("CheckBoxQuerformat.Font"), System.Drawing.Font)
        Me.CheckBoxQuerformat.Image = CType(resources.GetObject("CheckBoxQuerformat.Image"), System.Drawing.Image)
        Me.CheckBoxQuerformat.ImageAlign = CType(resources.GetObject("CheckBoxQuerformat.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxQuerformat.ImageIndex = CType(resources.GetObject("CheckBoxQuerformat.ImageIndex"), Integer)
        Me.CheckBoxQuerformat.ImeMode = CType(resources.GetObject("CheckBoxQuerformat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxQuerformat.Location = CType(resources.GetObject("CheckBoxQuerformat.Location"), System.Drawing.Point)
        Me.CheckBoxQuerformat.Name = "CheckBoxQuerformat"
        Me.CheckBoxQuerformat.RightToLeft = CType(resources.GetObject("CheckBoxQuerformat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxQuerformat.Size = CType(resources.GetObject("CheckBoxQuerformat.Size"), System.Drawing.Size)
        Me.CheckBoxQuerformat.TabIndex = CType(resources.GetObject("CheckBoxQuerformat.TabIndex"), Integer)
        Me.CheckBoxQuerformat.Text = resources.GetString("CheckBoxQuerformat.Text")
        Me.CheckBoxQuerformat.TextAlign = CType(resources.GetObject("CheckBoxQuerformat.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxQuerformat.Visible = CType(resources.GetObject("CheckBoxQuerformat.Visible"), Boolean)
        '
        'ComboBoxPaper
        '
        Me.ComboBoxPaper.AccessibleDescription = resources.GetString("ComboBoxPaper.AccessibleDescription")
        Me.ComboBoxPaper.AccessibleName = resources.GetString("ComboBoxPaper.AccessibleName")
        Me.ComboBoxPaper.Anchor = CType(resources.GetObject("ComboBoxPaper.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxPaper.BackgroundImage = CType(resources.GetObject("ComboBoxPaper.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxPaper.Dock = CType(resources.GetObject("ComboBoxPaper.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxPaper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPaper.Enabled = CType(resources.GetObject("ComboBoxPaper.Enabled"), Boolean)
        Me.ComboBoxPaper.Font = CType(resources.GetObject("ComboBoxPaper.Font"), System.Drawing.Font)
        Me.ComboBoxPaper.ImeMode = CType(resources.GetObject("ComboBoxPaper.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxPaper.IntegralHeight = CType(resources.GetObject("ComboBoxPaper.IntegralHeight"), Boolean)
        Me.ComboBoxPaper.ItemHeight = CType(resources.GetObject("ComboBoxPaper.ItemHeight"), Integer)
        Me.ComboBoxPaper.Items.AddRange(New Object() {resources.GetString("ComboBoxPaper.Items"), resources.GetString("ComboBoxPaper.Items1"), resources.GetString("ComboBoxPaper.Items2"), resources.GetString("ComboBoxPaper.Items3")})
        Me.ComboBoxPaper.Location = CType(resources.GetObject("ComboBoxPaper.Location"), System.Drawing.Point)
        Me.ComboBoxPaper.MaxDropDownItems = CType(resources.GetObject("ComboBoxPaper.MaxDropDownItems"), Integer)
        Me.ComboBoxPaper.MaxLength = CType(resources.GetObject("ComboBoxPaper.MaxLength"), Integer)
        Me.ComboBoxPaper.Name = "ComboBoxPaper"
        Me.ComboBoxPaper.RightToLeft = CType(resources.GetObject("ComboBoxPaper.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxPaper.Size = CType(resources.GetObject("ComboBoxPaper.Size"), System.Drawing.Size)
        Me.ComboBoxPaper.TabIndex = CType(resources.GetObject("ComboBoxPaper.TabIndex"), Integer)
        Me.ComboBoxPaper.Text = resources.GetString("ComboBoxPaper.Text")
        Me.ComboBoxPaper.Visible = CType(resources.GetObject("ComboBoxPaper.Visible"), Boolean)
        '
        'LabelTitel
        '
        Me.LabelTitel.AccessibleDescription = resources.GetString("LabelTitel.AccessibleDescription")
        Me.LabelTitel.AccessibleName = resources.GetString("LabelTitel.AccessibleName")
        Me.LabelTitel.Anchor = CType(resources.GetObject("LabelTitel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelTitel.AutoSize = CType(resources.GetObject("LabelTitel.AutoSize"), Boolean)
        Me.LabelTitel.Dock = CType(resources.GetObject("LabelTitel.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelTitel.Enabled = CType(resources.GetObject("LabelTitel.Enabled"), Boolean)
        Me.LabelTitel.Font = CType(resources.GetObject("LabelTitel.Font"), System.Drawing.Font)
        Me.LabelTitel.Image = CType(resources.GetObject("LabelTitel.Image"), System.Drawing.Image)
        Me.LabelTitel.ImageAlign = CType(resources.GetObject("LabelTitel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelTitel.ImageIndex = CType(resources.GetObject("LabelTitel.ImageIndex"), Integer)
        Me.LabelTitel.ImeMode = CType(resources.GetObject("LabelTitel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelTitel.Location = CType(resources.GetObject("LabelTitel.Location"), System.Drawing.Point)
        Me.LabelTitel.Name = "LabelTitel"
        Me.LabelTitel.RightToLeft = CType(resources.GetObject("LabelTitel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelTitel.Size = CType(resources.GetObject("LabelTitel.Size"), System.Drawing.Size)
        Me.LabelTitel.TabIndex = CType(resources.GetObject("LabelTitel.TabIndex"), Integer)
        Me.LabelTitel.Text = resources.GetString("LabelTitel.Text")
        Me.LabelTitel.TextAlign = CType(resources.GetObject("LabelTitel.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelTitel.Visible = CType(resources.GetObject("LabelTitel.Visible"), Boolean)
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
        'ListBox1
        '
        Me.ListBox1.AccessibleDescription = resources.GetString("ListBox1.AccessibleDescription")
        Me.ListBox1.AccessibleName = resources.GetString("ListBox1.AccessibleName")
        Me.ListBox1.Anchor = CType(resources.GetObject("ListBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackgroundImage = CType(resources.GetObject("ListBox1.BackgroundImage"), System.Drawing.Image)
        Me.ListBox1.ColumnWidth = CType(resources.GetObject("ListBox1.ColumnWidth"), Integer)
        Me.ListBox1.Dock = CType(resources.GetObject("ListBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.ListBox1.Enabled = CType(resources.GetObject("ListBox1.Enabled"), Boolean)
        Me.ListBox1.Font = CType(resources.GetObject("ListBox1.Font"), System.Drawing.Font)
        Me.ListBox1.HorizontalExtent = CType(resources.GetObject("ListBox1.HorizontalExtent"), Integer)
        Me.ListBox1.HorizontalScrollbar = CType(resources.GetObject("ListBox1.HorizontalScrollbar"), Boolean)
        Me.ListBox1.ImeMode = CType(resources.GetObject("ListBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox1.IntegralHeight = CType(resources.GetObject("ListBox1.IntegralHeight"), Boolean)
        Me.ListBox1.ItemHeight = CType(resources.GetObject("ListBox1.ItemHeight"), Integer)
        Me.ListBox1.Location = CType(resources.GetObject("ListBox1.Location"), System.Drawing.Point)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = CType(resources.GetObject("ListBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox1.ScrollAlwaysVisible = CType(resources.GetObject("ListBox1.ScrollAlwaysVisible"), Boolean)
        Me.ListBox1.Size = CType(resources.GetObject("ListBox1.Size"), System.Drawing.Size)
        Me.ListBox1.TabIndex = CType(resources.GetObject("ListBox1.TabIndex"), Integer)
        Me.ListBox1.Visible = CType(resources.GetObject("ListBox1.Visible"), Boolean)
        '
        'RadioButtonOwn
        '
        Me.RadioButtonOwn.AccessibleDescription = resources.GetString("RadioButtonOwn.AccessibleDescription")
        Me.RadioButtonOwn.AccessibleName = resources.GetString("RadioButtonOwn.AccessibleName")
        Me.RadioButtonOwn.Anchor = CType(resources.GetObject("RadioButtonOwn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonOwn.Appearance = CType(resources.GetObject("RadioButtonOwn.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonOwn.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.RadioButtonOwn.BackgroundImage = CType(resources.GetObject("RadioButtonOwn.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonOwn.CheckAlign = CType(resources.GetObject("RadioButtonOwn.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonOwn.Dock = CType(resources.GetObject("RadioButtonOwn.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonOwn.Enabled = CType(resources.GetObject("RadioButtonOwn.Enabled"), Boolean)
        Me.RadioButtonOwn.FlatStyle = CType(resources.GetObject("RadioButtonOwn.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonOwn.Font = CType(resources.GetObject("RadioButtonOwn.Font"), System.Drawing.Font)
        Me.RadioButtonOwn.Image = CType(resources.GetObject("RadioButtonOwn.Image"), System.Drawing.Image)
        Me.RadioButtonOwn.ImageAlign = CType(resources.GetObject("RadioButtonOwn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonOwn.ImageIndex = CType(resources.GetObject("RadioButtonOwn.ImageIndex"), Integer)
        Me.RadioButtonOwn.ImeMode = CType(resources.GetObject("RadioButtonOwn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonOwn.Location = CType(resources.GetObject("RadioButtonOwn.Location"), System.Drawing.Point)
        Me.RadioButtonOwn.Name = "RadioButtonOwn"
        Me.RadioButtonOwn.RightToLeft = CType(resources.GetObject("RadioButtonOwn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonOwn.Size = CType(resources.GetObject("RadioButtonOwn.Size"), System.Drawing.Size)
        Me.RadioButtonOwn.TabIndex = CType(resources.GetObject("RadioButtonOwn.TabIndex"), Integer)
        Me.RadioButtonOwn.Text = resources.GetString("RadioButtonOwn.Text")
        Me.RadioButtonOwn.TextAlign = CType(resources.GetObject("RadioButtonOwn.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonOwn.Visible = CType(resources.GetObject("RadioButtonOwn.Visible"), Boolean)
        '
        'RadioButtonQuick
        '
        Me.RadioButtonQuick.AccessibleDescription = resources.GetString("RadioButtonQuick.AccessibleDescription")
        Me.RadioButtonQuick.AccessibleName = resources.GetString("RadioButtonQuick.AccessibleName")
        Me.RadioButtonQuick.Anchor = CType(resources.GetObject("RadioButtonQuick.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonQuick.Appearance = CType(resources.GetObject("RadioButtonQuick.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonQuick.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.RadioButtonQuick.BackgroundImage = CType(resources.GetObject("RadioButtonQuick.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonQuick.CheckAlign = CType(resources.GetObject("RadioButtonQuick.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonQuick.Checked = True
        Me.RadioButtonQuick.Dock = CType(resources.GetObject("RadioButtonQuick.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonQuick.Enabled = CType(resources.GetObject("RadioButtonQuick.Enabled"), Boolean)
        Me.RadioButtonQuick.FlatStyle = CType(resources.GetObject("RadioButtonQuick.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonQuick.Font = CType(resources.GetObject("RadioButtonQuick.Font"), System.Drawing.Font)
        Me.RadioButtonQuick.Image = CType(resources.GetObject("RadioButtonQuick.Image"), System.Drawing.Image)
        Me.RadioButtonQuick.ImageAlign = CType(resources.GetObject("RadioButtonQuick.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonQuick.ImageIndex = CType(resources.GetObject("RadioButtonQuick.ImageIndex"), Integer)
        Me.RadioButtonQuick.ImeMode = CType(resources.GetObject("RadioButtonQuick.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonQuick.Location = CType(resources.GetObject("RadioButtonQuick.Location"), System.Drawing.Point)
        Me.RadioButtonQuick.Name = "RadioButtonQuick"
        Me.RadioButtonQuick.RightToLeft = CType(resources.GetObject("RadioButtonQuick.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonQuick.Size = CType(resources.GetObject("RadioButtonQuick.Size"), System.Drawing.Size)
        Me.RadioButtonQuick.TabIndex = CType(resources.GetObject("RadioButtonQuick.TabIndex"), Integer)
        Me.RadioButtonQuick.TabStop = True
        Me.RadioButtonQuick.Text = resources.GetString("RadioButtonQuick.Text")
        Me.RadioButtonQuick.TextAlign = CType(resources.GetObject("RadioButtonQuick.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonQuick.Visible = CType(resources.GetObject("RadioButtonQuick.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.ComboBoxPaper)
        Me.GroupBox2.Controls.Add(Me.CheckBoxQuerformat)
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
        'FrmNeuerKalender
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
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelTitel)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.RadioButtonQuick)
        Me.Controls.Add(Me.RadioButtonOwn)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmNeuerKalender"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
