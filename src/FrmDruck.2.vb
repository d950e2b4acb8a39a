Partial Public Class FrmDruck
    Inherits System.Windows.Forms.Form

#Region " Windows-Formulardesigner-Generierter Code "
    
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmDruck))
        Me.FrmDrucken = New System.Windows.Forms.Button
        Me.PrintDocumentKarte = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.NumericUpDownX = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.NumericUpDownY = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Labelmm2 = New System.Windows.Forms.Label
        Me.Labelmm1 = New System.Windows.Forms.Label
        Me.NumericUpDownPosy = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownPosx = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ButtonJustierdruck = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBoxDruckerwahl = New System.Windows.Forms.ComboBox
        Me.ButtonDruckvorschau = New System.Windows.Forms.Button
        Me.ButtonDrucken = New System.Windows.Forms.Button
        Me.GroupBoxKarte = New System.Windows.Forms.GroupBox
        Me.NumericUpDownSerielnumber = New System.Windows.Forms.NumericUpDown
        Me.LabelSerielnumber = New System.Windows.Forms.Label
        Me.NumericUpDownFirstCard = New System.Windows.Forms.NumericUpDown
        Me.LabelFirstCard = New System.Windows.Forms.Label
        Me.GroupBoxSideCard = New System.Windows.Forms.GroupBox
        Me.RadioButtonSide = New System.Windows.Forms.RadioButton
        Me.RadioButtonCard = New System.Windows.Forms.RadioButton
        Me.GroupBoxSide = New System.Windows.Forms.GroupBox
        Me.RadioButtonKarteAufRückseite = New System.Windows.Forms.RadioButton
        Me.RadioButtonKarteAufEineSeite = New System.Windows.Forms.RadioButton
        Me.NumericUpDownAnzahl = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBoxTab = New System.Windows.Forms.GroupBox
        Me.PictureBoxTab = New System.Windows.Forms.PictureBox
        Me.TextBoxTab = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericUpDownTab = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxTab = New System.Windows.Forms.CheckBox
        Me.CheckBoxKnickmarken = New System.Windows.Forms.CheckBox
        Me.CheckBoxSchnittmarkten = New System.Windows.Forms.CheckBox
        Me.PrintDocumentJustification = New System.Drawing.Printing.PrintDocument
        Me.GroupBoxDatabase = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBoxSort = New System.Windows.Forms.ComboBox
        Me.RadioButtonDataFilter = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.RadioButtonDataAll = New System.Windows.Forms.RadioButton
        Me.NumericUpDownDataTo = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.RadioButtonDataFromTo = New System.Windows.Forms.RadioButton
        Me.NumericUpDownDataFrom = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxFilter = New System.Windows.Forms.ComboBox
        Me.TextBoxFilterString = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioButtonDataId = New System.Windows.Forms.RadioButton
        Me.GroupBoxLines = New System.Windows.Forms.GroupBox
        Me.DataViewDatabase = New System.Data.DataView
        Me.PrintDocumentVisitenkarte = New System.Drawing.Printing.PrintDocument
        Me.PrintDocumentKalender = New System.Drawing.Printing.PrintDocument
        Me.PrintDocumentHülle = New System.Drawing.Printing.PrintDocument
        CType(Me.NumericUpDownX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDownPosy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPosx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxKarte.SuspendLayout()
        CType(Me.NumericUpDownSerielnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFirstCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSideCard.SuspendLayout()
        Me.GroupBoxSide.SuspendLayout()
        CType(Me.NumericUpDownAnzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTab.SuspendLayout()
        CType(Me.NumericUpDownTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDatabase.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDownDataTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDataFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxLines.SuspendLayout()
        CType(Me.DataViewDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FrmDrucken
        '
        Me.FrmDrucken.AccessibleDescription = resources.GetString("FrmDrucken.AccessibleDescription")
        Me.FrmDrucken.AccessibleName = resources.GetString("FrmDrucken.AccessibleName")
        Me.FrmDrucken.Anchor = CType(resources.GetObject("FrmDrucken.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FrmDrucken.BackgroundImage = CType(resources.GetObject("FrmDrucken.BackgroundImage"), System.Drawing.Image)
        Me.FrmDrucken.Dock = CType(resources.GetObject("FrmDrucken.Dock"), System.Windows.Forms.DockStyle)
        Me.FrmDrucken.Enabled = CType(resources.GetObject("FrmDrucken.Enabled"), Boolean)
        Me.FrmDrucken.FlatStyle = CType(resources.GetObject("FrmDrucken.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.FrmDrucken.Font = CType(resources.GetObject("FrmDrucken.Font"), System.Drawing.Font)
        Me.FrmDrucken.Image = CType(resources.GetObject("FrmDrucken.Image"), System.Drawing.Image)
        Me.FrmDrucken.ImageAlign = CType(resources.GetObject("FrmDrucken.ImageAlign"), System.Drawing.ContentAlignment)
        Me.FrmDrucken.ImageIndex = CType(resources.GetObject("FrmDrucken.ImageIndex"), Integer)
        Me.FrmDrucken.ImeMode = CType(resources.GetObject("FrmDrucken.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FrmDrucken.Location = CType(resources.GetObject("FrmDrucken.Location"), System.Drawing.Point)
        Me.FrmDrucken.Name = "FrmDrucken"
        Me.FrmDrucken.RightToLeft = CType(resources.GetObject("FrmDrucken.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FrmDrucken.Size = CType(resources.GetObject("FrmDrucken.Size"), System.Drawing.Size)
        Me.FrmDrucken.TabIndex = CType(resources.GetObject("FrmDrucken.TabIndex"), Integer)
        Me.FrmDrucken.Text = resources.GetString("FrmDrucken.Text")
        Me.FrmDrucken.TextAlign = CType(resources.GetObject("FrmDrucken.TextAlign"), System.Drawing.ContentAlignment)
        Me.FrmDrucken.Visible = CType(resources.GetObject("FrmDrucken.Visible"), Boolean)
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AccessibleDescription = resources.GetString("PrintPreviewDialog1.AccessibleDescription")
        Me.PrintPreviewDialog1.AccessibleName = resources.GetString("PrintPreviewDialog1.AccessibleName")
        Me.PrintPreviewDialog1.Anchor = CType(resources.GetObject("PrintPreviewDialog1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PrintPreviewDialog1.AutoScaleBaseSize = CType(resources.GetObject("PrintPreviewDialog1.AutoScaleBaseSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.AutoScroll = CType(resources.GetObject("PrintPreviewDialog1.AutoScroll"), Boolean)
        Me.PrintPreviewDialog1.AutoScrollMargin = CType(resources.GetObject("PrintPreviewDialog1.AutoScrollMargin"), System.Drawing.Size)
        Me.PrintPreviewDialog1.AutoScrollMinSize = CType(resources.GetObject("PrintPreviewDialog1.AutoScrollMinSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.BackgroundImage = CType(resources.GetObject("PrintPreviewDialog1.BackgroundImage"), System.Drawing.Image)
        Me.PrintPreviewDialog1.ClientSize = CType(resources.GetObject("PrintPreviewDialog1.ClientSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.Dock = CType(resources.GetObject("PrintPreviewDialog1.Dock"), System.Windows.Forms.DockStyle)
        Me.PrintPreviewDialog1.Enabled = CType(resources.GetObject("PrintPreviewDialog1.Enabled"), Boolean)
        Me.PrintPreviewDialog1.Font = CType(resources.GetObject("PrintPreviewDialog1.Font"), System.Drawing.Font)
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.ImeMode = CType(resources.GetObject("PrintPreviewDialog1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PrintPreviewDialog1.Location = CType(resources.GetObject("PrintPreviewDialog1.Location1"), System.Drawing.Point)
        Me.PrintPreviewDialog1.MaximumSize = CType(resources.GetObject("PrintPreviewDialog1.MaximumSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.MinimumSize = CType(resources.GetObject("PrintPreviewDialog1.MinimumSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.RightToLeft = CType(resources.GetObject("PrintPreviewDialog1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PrintPreviewDialog1.StartPosition = CType(resources.GetObject("PrintPreviewDialog1.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.PrintPreviewDialog1.Text = resources.GetString("PrintPreviewDialog1.Text")
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.UseAntiAlias = True
        Me.PrintPreviewDialog1.Visible = CType(resources.GetObject("PrintPreviewDialog1.Visible"), Boolean)
        '
        'NumericUpDownX
        '
        Me.NumericUpDownX.AccessibleDescription = resources.GetString("NumericUpDownX.AccessibleDescription")
        Me.NumericUpDownX.AccessibleName = resources.GetString("NumericUpDownX.AccessibleName")
        Me.NumericUpDownX.Anchor = CType(resources.GetObject("NumericUpDownX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownX.Dock = CType(resources.GetObject("NumericUpDownX.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownX.Enabled = CType(resources.GetObject("NumericUpDownX.Enabled"), Boolean)
        Me.NumericUpDownX.Font = CType(resources.GetObject("NumericUpDownX.Font"), System.Drawing.Font)
        Me.NumericUpDownX.ImeMode = CType(resources.GetObject("NumericUpDownX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownX.Location = CType(resources.GetObject("NumericUpDownX.Location"), System.Drawing.Point)
        Me.NumericUpDownX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownX.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownX.Name = "NumericUpDownX"
        Me.NumericUpDownX.RightToLeft = CType(resources.GetObject("NumericUpDownX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownX.Size = CType(resources.GetObject("NumericUpDownX.Size"), System.Drawing.Size)
        Me.NumericUpDownX.TabIndex = CType(resources.GetObject("NumericUpDownX.TabIndex"), Integer)
        Me.NumericUpDownX.TextAlign = CType(resources.GetObject("NumericUpDownX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownX.ThousandsSeparator = CType(resources.GetObject("NumericUpDownX.ThousandsSeparator"), Boolean)
        Me.NumericUpDownX.UpDownAlign = CType(resources.GetObject("NumericUpDownX.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownX.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownX.Visible = CType(resources.GetObject("NumericUpDownX.Visible"), Boolean)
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
        'NumericUpDownY
        '
        Me.NumericUpDownY.AccessibleDescription = resources.GetString("NumericUpDownY.AccessibleDescription")
        Me.NumericUpDownY.AccessibleName = resources.GetString("NumericUpDownY.AccessibleName")
        Me.NumericUpDownY.Anchor = CType(resources.GetObject("NumericUpDownY.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownY.Dock = CType(resources.GetObject("NumericUpDownY.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownY.Enabled = CType(resources.GetObject("NumericUpDownY.Enabled"), Boolean)
        Me.NumericUpDownY.Font = CType(resources.GetObject("NumericUpDownY.Font"), System.Drawing.Font)
        Me.NumericUpDownY.ImeMode = CType(resources.GetObject("NumericUpDownY.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownY.Location = CType(resources.GetObject("NumericUpDownY.Location"), System.Drawing.Point)
        Me.NumericUpDownY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownY.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownY.Name = "NumericUpDownY"
        Me.NumericUpDownY.RightToLeft = CType(resources.GetObject("NumericUpDownY.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownY.Size = CType(resources.GetObject("NumericUpDownY.Size"), System.Drawing.Size)
        Me.NumericUpDownY.TabIndex = CType(resources.GetObject("NumericUpDownY.TabIndex"), Integer)
        Me.NumericUpDownY.TextAlign = CType(resources.GetObject("NumericUpDownY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownY.ThousandsSeparator = CType(resources.GetObject("NumericUpDownY.ThousandsSeparator"), Boolean)
        Me.NumericUpDownY.UpDownAlign = CType(resources.GetObject("NumericUpDownY.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownY.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownY.Visible = CType(resources.GetObject("NumericUpDownY.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Labelmm2)
        Me.GroupBox3.Controls.Add(Me.Labelmm1)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownPosy)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownPosx)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownY)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownX)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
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
        'Labelmm2
        '
        Me.Labelmm2.AccessibleDescription = resources.GetString("Labelmm2.AccessibleDescription")
        Me.Labelmm2.AccessibleName = resources.GetString("Labelmm2.AccessibleName")
        Me.Labelmm2.Anchor = CType(resources.GetObject("Labelmm2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Labelmm2.AutoSize = CType(resources.GetObject("Labelmm2.AutoSize"), Boolean)
        Me.Labelmm2.Dock = CType(resources.GetObject("Labelmm2.Dock"), System.Windows.Forms.DockStyle)
        Me.Labelmm2.Enabled = CType(resources.GetObject("Labelmm2.Enabled"), Boolean)
        Me.Labelmm2.Font = CType(resources.GetObject("Labelmm2.Font"), System.Drawing.Font)
        Me.Labelmm2.Image = CType(resources.GetObject("Labelmm2.Image"), System.Drawing.Image)
        Me.Labelmm2.ImageAlign = CType(resources.GetObject("Labelmm2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Labelmm2.ImageIndex = CType(resources.GetObject("Labelmm2.ImageIndex"), Integer)
        Me.Labelmm2.ImeMode = CType(resources.GetObject("Labelmm2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Labelmm2.Location = CType(resources.GetObject("Labelmm2.Location"), System.Drawing.Point)
        Me.Labelmm2.Name = "Labelmm2"
        Me.Labelmm2.RightToLeft = CType(resources.GetObject("Labelmm2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Labelmm2.Size = CType(resources.GetObject("Labelmm2.Size"), System.Drawing.Size)
        Me.Labelmm2.TabIndex = CType(resources.GetObject("Labelmm2.TabIndex"), Integer)
        Me.Labelmm2.Text = resources.GetString("Labelmm2.Text")
        Me.Labelmm2.TextAlign = CType(resources.GetObject("Labelmm2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Labelmm2.Visible = CType(resources.GetObject("Labelmm2.Visible"), Boolean)
        '
        'Labelmm1
        '
        Me.Labelmm1.AccessibleDescription = resources.GetString("Labelmm1.AccessibleDescription")
        Me.Labelmm1.AccessibleName = resources.GetString("Labelmm1.AccessibleName")
        Me.Labelmm1.Anchor = CType(resources.GetObject("Labelmm1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Labelmm1.AutoSize = CType(resources.GetObject("Labelmm1.AutoSize"), Boolean)
        Me.Labelmm1.Dock = CType(resources.GetObject("Labelmm1.Dock"), System.Windows.Forms.DockStyle)
        Me.Labelmm1.Enabled = CType(resources.GetObject("Labelmm1.Enabled"), Boolean)
        Me.Labelmm1.Font = CType(resources.GetObject("Labelmm1.Font"), System.Drawing.Font)
        Me.Labelmm1.Image = CType(resources.GetObject("Labelmm1.Image"), System.Drawing.Image)
        Me.Labelmm1.ImageAlign = CType(resources.GetObject("Labelmm1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Labelmm1.ImageIndex = CType(resources.GetObject("Labelmm1.ImageIndex"), Integer)
        Me.Labelmm1.ImeMode = CType(resources.GetObject("Labelmm1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Labelmm1.Location = CType(resources.GetObject("Labelmm1.Location"), System.Drawing.Point)
        Me.Labelmm1.Name = "Labelmm1"
        Me.Labelmm1.RightToLeft = CType(resources.GetObject("Labelmm1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Labelmm1.Size = CType(resources.GetObject("Labelmm1.Size"), System.Drawing.Size)
        Me.Labelmm1.TabIndex = CType(resources.GetObject("Labelmm1.TabIndex"), Integer)
        Me.Labelmm1.Text = resources.GetString("Labelmm1.Text")
        Me.Labelmm1.TextAlign = CType(resources.GetObject("Labelmm1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Labelmm1.Visible = CType(resources.GetObject("Labelmm1.Visible"), Boolean)
        '
        'NumericUpDownPosy
        '
        Me.NumericUpDownPosy.AccessibleDescription = resources.GetString("NumericUpDownPosy.AccessibleDescription")
        Me.NumericUpDownPosy.AccessibleName = resources.GetString("NumericUpDownPosy.AccessibleName")
        Me.NumericUpDownPosy.Anchor = CType(resources.GetObject("NumericUpDownPosy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPosy.DecimalPlaces = 2
        Me.NumericUpDownPosy.Dock = CType(resources.GetObject("NumericUpDownPosy.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownPosy.Enabled = CType(resources.GetObject("NumericUpDownPosy.Enabled"), Boolean)
        Me.NumericUpDownPosy.Font = CType(resources.GetObject("NumericUpDownPosy.Font"), System.Drawing.Font)
        Me.NumericUpDownPosy.ImeMode = CType(resources.GetObject("NumericUpDownPosy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownPosy.Location = CType(resources.GetObject("NumericUpDownPosy.Location"), System.Drawing.Point)
        Me.NumericUpDownPosy.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownPosy.Name = "NumericUpDownPosy"
        Me.NumericUpDownPosy.RightToLeft = CType(resources.GetObject("NumericUpDownPosy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownPosy.Size = CType(resources.GetObject("NumericUpDownPosy.Size"), System.Drawing.Size)
        Me.NumericUpDownPosy.TabIndex = CType(resources.GetObject("NumericUpDownPosy.TabIndex"), Integer)
        Me.NumericUpDownPosy.TextAlign = CType(resources.GetObject("NumericUpDownPosy.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownPosy.ThousandsSeparator = CType(resources.GetObject("NumericUpDownPosy.ThousandsSeparator"), Boolean)
        Me.NumericUpDownPosy.UpDownAlign = CType(resources.GetObject("NumericUpDownPosy.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownPosy.Visible = CType(resources.GetObject("NumericUpDownPosy.Visible"), Boolean)
        '
        'NumericUpDownPosx
        '
        Me.NumericUpDownPosx.AccessibleDescription = resources.GetString("NumericUpDownPosx.AccessibleDescription")
        Me.NumericUpDownPosx.AccessibleName = resources.GetString("NumericUpDownPosx.AccessibleName")
        Me.NumericUpDownPosx.Anchor = CType(resources.GetObject("NumericUpDownPosx.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPosx.DecimalPlaces = 2
        Me.NumericUpDownPosx.Dock = CType(resources.GetObject("NumericUpDownPosx.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownPosx.Enabled = CType(resources.GetObject("NumericUpDownPosx.Enabled"), Boolean)
        Me.NumericUpDownPosx.Font = CType(resources.GetObject("NumericUpDownPosx.Font"), System.Drawing.Font)
        Me.NumericUpDownPosx.ImeMode = CType(resources.GetObject("NumericUpDownPosx.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownPosx.Location = CType(resources.GetObject("NumericUpDownPosx.Location"), System.Drawing.Point)
        Me.NumericUpDownPosx.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownPosx.Name = "NumericUpDownPosx"
        Me.NumericUpDownPosx.RightToLeft = CType(resources.GetObject("NumericUpDownPosx.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownPosx.Size = CType(resources.GetObject("NumericUpDownPosx.Size"), System.Drawing.Size)
        Me.NumericUpDownPosx.TabIndex = CType(resources.GetObject("NumericUpDownPosx.TabIndex"), Integer)
        Me.NumericUpDownPosx.TextAlign = CType(resources.GetObject("NumericUpDownPosx.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownPosx.ThousandsSeparator = CType(resources.GetObject("NumericUpDownPosx.ThousandsSeparator"), Boolean)
        Me.NumericUpDownPosx.UpDownAlign = CType(resources.GetObject("NumericUpDownPosx.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownPosx.Visible = CType(resources.GetObject("NumericUpDownPosx.Visible"), Boolean)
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
        'ButtonJustierdruck
        '
        Me.ButtonJustierdruck.AccessibleDescription = resources.GetString("ButtonJustierdruck.AccessibleDescription")
        Me.ButtonJustierdruck.AccessibleName = resources.GetString("ButtonJustierdruck.AccessibleName")
        Me.ButtonJustierdruck.Anchor = CType(resources.GetObject("ButtonJustierdruck.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonJustierdruck.BackgroundImage = CType(resources.GetObject("ButtonJustierdruck.BackgroundImage"), System.Drawing.Image)
        Me.ButtonJustierdruck.Dock = CType(resources.GetObject("ButtonJustierdruck.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonJustierdruck.Enabled = CType(resources.GetObject("ButtonJustierdruck.Enabled"), Boolean)
        Me.ButtonJustierdruck.FlatStyle = CType(resources.GetObject("ButtonJustierdruck.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonJustierdruck.Font = CType(resources.GetObject("ButtonJustierdruck.Font"), System.Drawing.Font)
        Me.ButtonJustierdruck.Image = CType(resources.GetObject("ButtonJustierdruck.Image"), System.Drawing.Image)
        Me.ButtonJustierdruck.ImageAlign = CType(resources.GetObject("ButtonJustierdruck.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonJustierdruck.ImageIndex = CType(resources.GetObject("ButtonJustierdruck.ImageIndex"), Integer)
        Me.ButtonJustierdruck.ImeMode = CType(resources.GetObject("ButtonJustierdruck.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonJustierdruck.Location = CType(resources.GetObject("ButtonJustierdruck.Location"), System.Drawing.Point)
        Me.ButtonJustierdruck.Name = "ButtonJustierdruck"
        Me.ButtonJustierdruck.RightToLeft = CType(resources.GetObject("ButtonJustierdruck.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonJustierdruck.Size = CType(resources.GetObject("ButtonJustierdruck.Size"), System.Drawing.Size)
        Me.ButtonJustierdruck.TabIndex = CType(resources.GetObject("ButtonJustierdruck.TabIndex"), Integer)
        Me.ButtonJustierdruck.Text = resources.GetString("ButtonJustierdruck.Text")
        Me.ButtonJustierdruck.TextAlign = CType(resources.GetObject("ButtonJustierdruck.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonJustierdruck.Visible = CType(resources.GetObject("ButtonJustierdruck.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.ComboBoxDruckerwahl)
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
        'ComboBoxDruckerwahl
        '
        Me.ComboBoxDruckerwahl.AccessibleDescription = resources.GetString("ComboBoxDruckerwahl.AccessibleDescription")
        Me.ComboBoxDruckerwahl.AccessibleName = resources.GetString("ComboBoxDruckerwahl.AccessibleName")
        Me.ComboBoxDruckerwahl.Anchor = CType(resources.GetObject("ComboBoxDruckerwahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxDruckerwahl.BackgroundImage = CType(resources.GetObject("ComboBoxDruckerwahl.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxDruckerwahl.Dock = CType(resources.GetObject("ComboBoxDruckerwahl.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxDruckerwahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDruckerwahl.Enabled = CType(resources.GetObject("ComboBoxDruckerwahl.Enabled"), Boolean)
        Me.ComboBoxDruckerwahl.Font = CType(resources.GetObject("ComboBoxDruckerwahl.Font"), System.Drawing.Font)
        Me.ComboBoxDruckerwahl.ImeMode = CType(resources.GetObject("ComboBoxDruckerwahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxDruckerwahl.IntegralHeight = CType(resources.GetObject("ComboBoxDruckerwahl.IntegralHeight"), Boolean)
        Me.ComboBoxDruckerwahl.ItemHeight = CType(resources.GetObject("ComboBoxDruckerwahl.ItemHeight"), Integer)
        Me.ComboBoxDruckerwahl.Location = CType(resources.GetObject("ComboBoxDruckerwahl.Location"), System.Drawing.Point)
        Me.ComboBoxDruckerwahl.MaxDropDownItems = CType(resources.GetObject("ComboBoxDruckerwahl.MaxDropDownItems"), Integer)
        Me.ComboBoxDruckerwahl.MaxLength = CType(resources.GetObject("ComboBoxDruckerwahl.MaxLength"), Integer)
        Me.ComboBoxDruckerwahl.Name = "ComboBoxDruckerwahl"
        Me.ComboBoxDruckerwahl.RightToLeft = CType(resources.GetObject("ComboBoxDruckerwahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxDruckerwahl.Size = CType(resources.GetObject("ComboBoxDruckerwahl.Size"), System.Drawing.Size)
        Me.ComboBoxDruckerwahl.TabIndex = CType(resources.GetObject("ComboBoxDruckerwahl.TabIndex"), Integer)
        Me.ComboBoxDruckerwahl.Text = resources.GetString("ComboBoxDruckerwahl.Text")
        Me.ComboBoxDruckerwahl.Visible = CType(resources.GetObject("ComboBoxDruckerwahl.Visible"), Boolean)
        '
        'ButtonDruckvorschau
        '
        Me.ButtonDruckvorschau.AccessibleDescription = resources.GetString("ButtonDruckvorschau.AccessibleDescription")
        Me.ButtonDruckvorschau.AccessibleName = resources.GetString("ButtonDruckvorschau.AccessibleName")
        Me.ButtonDruckvorschau.Anchor = CType(resources.GetObject("ButtonDruckvorschau.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonDruckvorschau.BackgroundImage = CType(resources.GetObject("ButtonDruckvorschau.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDruckvorschau.Dock = CType(resources.GetObject("ButtonDruckvorschau.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonDruckvorschau.Enabled = CType(resources.GetObject("ButtonDruckvorschau.Enabled"), Boolean)
        Me.ButtonDruckvorschau.FlatStyle = CType(resources.GetObject("ButtonDruckvorschau.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonDruckvorschau.Font = CType(resources.GetObject("ButtonDruckvorschau.Font"), System.Drawing.Font)
        Me.ButtonDruckvorschau.Image = CType(resources.GetObject("ButtonDruckvorschau.Image"), System.Drawing.Image)
        Me.ButtonDruckvorschau.ImageAlign = CType(resources.GetObject("ButtonDruckvorschau.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDruckvorschau.ImageIndex = CType(resources.GetObject("ButtonDruckvorschau.ImageIndex"), Integer)
        Me.ButtonDruckvorschau.ImeMode = CType(resources.GetObject("ButtonDruckvorschau.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonDruckvorschau.Location = CType(resources.GetObject("ButtonDruckvorschau.Location"), System.Drawing.Point)
        Me.ButtonDruckvorschau.Name = "ButtonDruckvorschau"
        Me.ButtonDruckvorschau.RightToLeft = CType(resources.GetObject("ButtonDruckvorschau.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonDruckvorschau.Size = CType(resources.GetObject("ButtonDruckvorschau.Size"), System.Drawing.Size)
        Me.ButtonDruckvorschau.TabIndex = CType(resources.GetObject("ButtonDruckvorschau.TabIndex"), Integer)
        Me.ButtonDruckvorschau.Text = resources.GetString("ButtonDruckvorschau.Text")
        Me.ButtonDruckvorschau.TextAlign = CType(resources.GetObject("ButtonDruckvorschau.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDruckvorschau.Visible = CType(resources.GetObject("ButtonDruckvorschau.Visible"), Boolean)
        '
        'ButtonDrucken
        '
        Me.ButtonDrucken.AccessibleDescription = resources.GetString("ButtonDrucken.AccessibleDescription")
        Me.ButtonDrucken.AccessibleName = resources.GetString("ButtonDrucken.AccessibleName")
        Me.ButtonDrucken.Anchor = CType(resources.GetObject("ButtonDrucken.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonDrucken.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDrucken.BackgroundImage = CType(resources.GetObject("ButtonDrucken.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDrucken.Dock = CType(resources.GetObject("ButtonDrucken.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonDrucken.Enabled = CType(resources.GetObject("ButtonDrucken.Enabled"), Boolean)
        Me.ButtonDrucken.FlatStyle = CType(resources.GetObject("ButtonDrucken.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonDrucken.Font = CType(resources.GetObject("ButtonDrucken.Font"), System.Drawing.Font)
        Me.ButtonDrucken.Image = CType(resources.GetObject("ButtonDrucken.Image"), System.Drawing.Image)
        Me.ButtonDrucken.ImageAlign = CType(resources.GetObject("ButtonDrucken.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDrucken.ImageIndex = CType(resources.GetObject("ButtonDrucken.ImageIndex"), Integer)
        Me.ButtonDrucken.ImeMode = CType(resources.GetObject("ButtonDrucken.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonDrucken.Location = CType(resources.GetObject("ButtonDrucken.Location"), System.Drawing.Point)
        Me.ButtonDrucken.Name = "ButtonDrucken"
        Me.ButtonDrucken.RightToLeft = CType(resources.GetObject("ButtonDrucken.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonDrucken.Size = CType(resources.GetObject("ButtonDrucken.Size"), System.Drawing.Size)
        Me.ButtonDrucken.TabIndex = CType(resources.GetObject("ButtonDrucken.TabIndex"), Integer)
        Me.ButtonDrucken.Text = resources.GetString("ButtonDrucken.Text")
        Me.ButtonDrucken.TextAlign = CType(resources.GetObject("ButtonDrucken.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonDrucken.Visible = CType(resources.GetObject("ButtonDrucken.Visible"), Boolean)
        '
        'GroupBoxKarte
        '
        Me.GroupBoxKarte.AccessibleDescription = resources.GetString("GroupBoxKarte.AccessibleDescription")
        Me.GroupBoxKarte.AccessibleName = resources.GetString("GroupBoxKarte.AccessibleName")
        Me.GroupBoxKarte.Anchor = CType(resources.GetObject("GroupBoxKarte.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxKarte.BackgroundImage = CType(resources.GetObject("GroupBoxKarte.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxKarte.Controls.Add(Me.NumericUpDownSerielnumber)
        Me.GroupBoxKarte.Controls.Add(Me.LabelSerielnumber)
        Me.GroupBoxKarte.Controls.Add(Me.NumericUpDownFirstCard)
        Me.GroupBoxKarte.Controls.Add(Me.LabelFirstCard)
        Me.GroupBoxKarte.Controls.Add(Me.GroupBoxSideCard)
        Me.GroupBoxKarte.Controls.Add(Me.GroupBoxSide)
        Me.GroupBoxKarte.Controls.Add(Me.NumericUpDownAnzahl)
        Me.GroupBoxKarte.Controls.Add(Me.Label1)
        Me.GroupBoxKarte.Controls.Add(Me.GroupBoxTab)
        Me.GroupBoxKarte.Dock = CType(resources.GetObject("GroupBoxKarte.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxKarte.Enabled = CType(resources.GetObject("GroupBoxKarte.Enabled"), Boolean)
        Me.GroupBoxKarte.Font = CType(resources.GetObject("GroupBoxKarte.Font"), System.Drawing.Font)
        Me.GroupBoxKarte.ImeMode = CType(resources.GetObject("GroupBoxKarte.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxKarte.Location = CType(resources.GetObject("GroupBoxKarte.Location"), System.Drawing.Point)
        Me.GroupBoxKarte.Name = "GroupBoxKarte"
        Me.GroupBoxKarte.RightToLeft = CType(resources.GetObject("GroupBoxKarte.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxKarte.Size = CType(resources.GetObject("GroupBoxKarte.Size"), System.Drawing.Size)
        Me.GroupBoxKarte.TabIndex = CType(resources.GetObject("GroupBoxKarte.TabIndex"), Integer)
        Me.GroupBoxKarte.TabStop = False
        Me.GroupBoxKarte.Text = resources.GetString("GroupBoxKarte.Text")
        Me.GroupBoxKarte.Visible = CType(resources.GetObject("GroupBoxKarte.Visible"), Boolean)
        '
        'NumericUpDownSerielnumber
        '
        Me.NumericUpDownSerielnumber.AccessibleDescription = resources.GetString("NumericUpDownSerielnumber.AccessibleDescription")
        Me.NumericUpDownSerielnumber.AccessibleName = resources.GetString("NumericUpDownSerielnumber.AccessibleName")
        Me.NumericUpDownSerielnumber.Anchor = CType(resources.GetObject("NumericUpDownSerielnumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSerielnumber.Dock = CType(resources.GetObject("NumericUpDownSerielnumber.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownSerielnumber.Enabled = CType(resources.GetObject("NumericUpDownSerielnumber.Enabled"), Boolean)
        Me.NumericUpDownSerielnumber.Font = CType(resources.GetObject("NumericUpDownSerielnumber.Font"), System.Drawing.Font)
        Me.NumericUpDownSerielnumber.ImeMode = CType(resources.GetObject("NumericUpDownSerielnumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownSerielnumber.Location = CType(resources.GetObject("NumericUpDownSerielnumber.Location"), System.Drawing.Point)
        Me.NumericUpDownSerielnumber.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.NumericUpDownSerielnumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSerielnumber.Name = "NumericUpDownSerielnumber"
        Me.NumericUpDownSerielnumber.RightToLeft = CType(resources.GetObject("NumericUpDownSerielnumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownSerielnumber.Size = CType(resources.GetObject("NumericUpDownSerielnumber.Size"), System.Drawing.Size)
        Me.NumericUpDownSerielnumber.TabIndex = CType(resources.GetObject("NumericUpDownSerielnumber.TabIndex"), Integer)
        Me.NumericUpDownSerielnumber.TextAlign = CType(resources.GetObject("NumericUpDownSerielnumber.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownSerielnumber.ThousandsSeparator = CType(resources.GetObject("NumericUpDownSerielnumber.ThousandsSeparator"), Boolean)
        Me.NumericUpDownSerielnumber.UpDownAlign = CType(resources.GetObject("NumericUpDownSerielnumber.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownSerielnumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSerielnumber.Visible = CType(resources.GetObject("NumericUpDownSerielnumber.Visible"), Boolean)
        '
        'LabelSerielnumber
        '
        Me.LabelSerielnumber.AccessibleDescription = resources.GetString("LabelSerielnumber.AccessibleDescription")
        Me.LabelSerielnumber.AccessibleName = resources.GetString("LabelSerielnumber.AccessibleName")
        Me.LabelSerielnumber.Anchor = CType(resources.GetObject("LabelSerielnumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelSerielnumber.AutoSize = CType(resources.GetObject("LabelSerielnumber.AutoSize"), Boolean)
        Me.LabelSerielnumber.Dock = CType(resources.GetObject("LabelSerielnumber.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelSerielnumber.Enabled = CType(resources.GetObject("LabelSerielnumber.Enabled"), Boolean)
        Me.LabelSerielnumber.Font = CType(resources.GetObject("LabelSerielnumber.Font"), System.Drawing.Font)
        Me.LabelSerielnumber.Image = CType(resources.GetObject("LabelSerielnumber.Image"), System.Drawing.Image)
        Me.LabelSerielnumber.ImageAlign = CType(resources.GetObject("LabelSerielnumber.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelSerielnumber.ImageIndex = CType(resources.GetObject("LabelSerielnumber.ImageIndex"), Integer)
        Me.LabelSerielnumber.ImeMode = CType(resources.GetObject("LabelSerielnumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelSerielnumber.Location = CType(resources.GetObject("LabelSerielnumber.Location"), System.Drawing.Point)
        Me.LabelSerielnumber.Name = "LabelSerielnumber"
        Me.LabelSerielnumber.RightToLeft = CType(resources.GetObject("LabelSerielnumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelSerielnumber.Size = CType(resources.GetObject("LabelSerielnumber.Size"), System.Drawing.Size)
        Me.LabelSerielnumber.TabIndex = CType(resources.GetObject("LabelSerielnumber.TabIndex"), Integer)
        Me.LabelSerielnumber.Text = resources.GetString("LabelSerielnumber.Text")
        Me.LabelSerielnumber.TextAlign = CType(resources.GetObject("LabelSerielnumber.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelSerielnumber.Visible = CType(resources.GetObject("LabelSerielnumber.Visible"), Boolean)
        '
        'NumericUpDownFirstCard
        '
        Me.NumericUpDownFirstCard.AccessibleDescription = resources.GetString("NumericUpDownFirstCard.AccessibleDescription")
        Me.NumericUpDownFirstCard.AccessibleName = resources.GetString("NumericUpDownFirstCard.AccessibleName")
        Me.NumericUpDownFirstCard.Anchor = CType(resources.GetObject("NumericUpDownFirstCard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFirstCard.Dock = CType(resources.GetObject("NumericUpDownFirstCard.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownFirstCard.Enabled = CType(resources.GetObject("NumericUpDownFirstCard.Enabled"), Boolean)
        Me.NumericUpDownFirstCard.Font = CType(resources.GetObject("NumericUpDownFirstCard.Font"), System.Drawing.Font)
        Me.NumericUpDownFirstCard.ImeMode = CType(resources.GetObject("NumericUpDownFirstCard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownFirstCard.Location = CType(resources.GetObject("NumericUpDownFirstCard.Location"), System.Drawing.Point)
        Me.NumericUpDownFirstCard.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownFirstCard.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownFirstCard.Name = "NumericUpDownFirstCard"
        Me.NumericUpDownFirstCard.RightToLeft = CType(resources.GetObject("NumericUpDownFirstCard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownFirstCard.Size = CType(resources.GetObject("NumericUpDownFirstCard.Size"), System.Drawing.Size)
        Me.NumericUpDownFirstCard.TabIndex = CType(resources.GetObject("NumericUpDownFirstCard.TabIndex"), Integer)
        Me.NumericUpDownFirstCard.TextAlign = CType(resources.GetObject("NumericUpDownFirstCard.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownFirstCard.ThousandsSeparator = CType(resources.GetObject("NumericUpDownFirstCard.ThousandsSeparator"), Boolean)
        Me.NumericUpDownFirstCard.UpDownAlign = CType(resources.GetObject("NumericUpDownFirstCard.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownFirstCard.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownFirstCard.Visible = CType(resources.GetObject("NumericUpDownFirstCard.Visible"), Boolean)
        '
        'LabelFirstCard
        '
        Me.LabelFirstCard.AccessibleDescription = resources.GetString("LabelFirstCard.AccessibleDescription")
        Me.LabelFirstCard.AccessibleName = resources.GetString("LabelFirstCard.AccessibleName")
        Me.LabelFirstCard.Anchor = CType(resources.GetObject("LabelFirstCard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelFirstCard.AutoSize = CType(resources.GetObject("LabelFirstCard.AutoSize"), Boolean)
        Me.LabelFirstCard.Dock = CType(resources.GetObject("LabelFirstCard.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelFirstCard.Enabled = CType(resources.GetObject("LabelFirstCard.Enabled"), Boolean)
        Me.LabelFirstCard.Font = CType(resources.GetObject("LabelFirstCard.Font"), System.Drawing.Font)
        Me.LabelFirstCard.Image = CType(resources.GetObject("LabelFirstCard.Image"), System.Drawing.Image)
        Me.LabelFirstCard.ImageAlign = CType(resources.GetObject("LabelFirstCard.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelFirstCard.ImageIndex = CType(resources.GetObject("LabelFirstCard.ImageIndex"), Integer)
        Me.LabelFirstCard.ImeMode = CType(resources.GetObject("LabelFirstCard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelFirstCard.Location = CType(resources.GetObject("LabelFirstCard.Location"), System.Drawing.Point)
        Me.LabelFirstCard.Name = "LabelFirstCard"
        Me.LabelFirstCard.RightToLeft = CType(resources.GetObject("LabelFirstCard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelFirstCard.Size = CType(resources.GetObject("LabelFirstCard.Size"), System.Drawing.Size)
        Me.LabelFirstCard.TabIndex = CType(resources.GetObject("LabelFirstCard.TabIndex"), Integer)
        Me.LabelFirstCard.Text = resources.GetString("LabelFirstCard.Text")
        Me.LabelFirstCard.TextAlign = CType(resources.GetObject("LabelFirstCard.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelFirstCard.Visible = CType(resources.GetObject("LabelFirstCard.Visible"), Boolean)
        '
        'GroupBoxSideCard
        '
        Me.GroupBoxSideCard.AccessibleDescription = resources.GetString("GroupBoxSideCard.AccessibleDescription")
        Me.GroupBoxSideCard.AccessibleName = resources.GetString("GroupBoxSideCard.AccessibleName")
        Me.GroupBoxSideCard.Anchor = CType(resources.GetObject("GroupBoxSideCard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSideCard.BackgroundImage = CType(resources.GetObject("GroupBoxSideCard.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSideCard.Controls.Add(Me.RadioButtonSide)
        Me.GroupBoxSideCard.Controls.Add(Me.RadioButtonCard)
        Me.GroupBoxSideCard.Dock = CType(resources.GetObject("GroupBoxSideCard.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSideCard.Enabled = CType(resources.GetObject("GroupBoxSideCard.Enabled"), Boolean)
        Me.GroupBoxSideCard.Font = CType(resources.GetObject("GroupBoxSideCard.Font"), System.Drawing.Font)
        Me.GroupBoxSideCard.ImeMode = CType(resources.GetObject("GroupBoxSideCard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSideCard.Location = CType(resources.GetObject("GroupBoxSideCard.Location"), System.Drawing.Point)
        Me.GroupBoxSideCard.Name = "GroupBoxSideCard"
        Me.GroupBoxSideCard.RightToLeft = CType(resources.GetObject("GroupBoxSideCard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSideCard.Size = CType(resources.GetObject("GroupBoxSideCard.Size"), System.Drawing.Size)
        Me.GroupBoxSideCard.TabIndex = CType(resources.GetObject("GroupBoxSideCard.TabIndex"), Integer)
        Me.GroupBoxSideCard.TabStop = False
        Me.GroupBoxSideCard.Text = resources.GetString("GroupBoxSideCard.Text")
        Me.GroupBoxSideCard.Visible = CType(resources.GetObject("GroupBoxSideCard.Visible"), Boolean)
        '
        'RadioButtonSide
        '
        Me.RadioButtonSide.AccessibleDescription = resources.GetString("RadioButtonSide.AccessibleDescription")
        Me.RadioButtonSide.AccessibleName = resources.GetString("RadioButtonSide.AccessibleName")
        Me.RadioButtonSide.Anchor = CType(resources.GetObject("RadioButtonSide.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonSide.Appearance = CType(resources.GetObject("RadioButtonSide.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonSide.BackgroundImage = CType(resources.GetObject("RadioButtonSide.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonSide.CheckAlign = CType(resources.GetObject("RadioButtonSide.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonSide.Dock = CType(resources.GetObject("RadioButtonSide.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonSide.Enabled = CType(resources.GetObject("RadioButtonSide.Enabled"), Boolean)
        Me.RadioButtonSide.FlatStyle = CType(resources.GetObject("RadioButtonSide.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonSide.Font = CType(resources.GetObject("RadioButtonSide.Font"), System.Drawing.Font)
        Me.RadioButtonSide.Image = CType(resources.GetObject("RadioButtonSide.Image"), System.Drawing.Image)
        Me.RadioButtonSide.ImageAlign = CType(resources.GetObject("RadioButtonSide.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonSide.ImageIndex = CType(resources.GetObject("RadioButtonSide.ImageIndex"), Integer)
        Me.RadioButtonSide.ImeMode = CType(resources.GetObject("RadioButtonSide.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonSide.Location = CType(resources.GetObject("RadioButtonSide.Location"), System.Drawing.Point)
        Me.RadioButtonSide.Name = "RadioButtonSide"
        Me.RadioButtonSide.RightToLeft = CType(resources.GetObject("RadioButtonSide.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonSide.Size = CType(resources.GetObject("RadioButtonSide.Size"), System.Drawing.Size)
        Me.RadioButtonSide.TabIndex = CType(resources.GetObject("RadioButtonSide.TabIndex"), Integer)
        Me.RadioButtonSide.Text = resources.GetString("RadioButtonSide.Text")
        Me.RadioButtonSide.TextAlign = CType(resources.GetObject("RadioButtonSide.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonSide.Visible = CType(resources.GetObject("RadioButtonSide.Visible"), Boolean)
        '
        'RadioButtonCard
        '
        Me.RadioButtonCard.AccessibleDescription = resources.GetString("RadioButtonCard.AccessibleDescription")
        Me.RadioButtonCard.AccessibleName = resources.GetString("RadioButtonCard.AccessibleName")
        Me.RadioButtonCard.Anchor = CType(resources.GetObject("RadioButtonCard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonCard.Appearance = CType(resources.GetObject("RadioButtonCard.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonCard.BackgroundImage = CType(resources.GetObject("RadioButtonCard.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonCard.CheckAlign = CType(resources.GetObject("RadioButtonCard.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonCard.Checked = True
        Me.RadioButtonCard.Dock = CType(resources.GetObject("RadioButtonCard.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonCard.Enabled = CType(resources.GetObject("RadioButtonCard.Enabled"), Boolean)
        Me.RadioButtonCard.FlatStyle = CType(resources.GetObject("RadioButtonCard.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonCard.Font = CType(resources.GetObject("RadioButtonCard.Font"), System.Drawing.Font)
        Me.RadioButtonCard.Image = CType(resources.GetObject("RadioButtonCard.Image"), System.Drawing.Image)
        Me.RadioButtonCard.ImageAlign = CType(resources.GetObject("RadioButtonCard.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonCard.ImageIndex = CType(resources.GetObject("RadioButtonCard.ImageIndex"), Integer)
        Me.RadioButtonCard.ImeMode = CType(resources.GetObject("RadioButtonCard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonCard.Location = CType(resources.GetObject("RadioButtonCard.Location"), System.Drawing.Point)
        Me.RadioButtonCard.Name = "RadioButtonCard"
        Me.RadioButtonCard.RightToLeft = CType(resources.GetObject("RadioButtonCard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonCard.Size = CType(resources.GetObject("RadioButtonCard.Size"), System.Drawing.Size)
        Me.RadioButtonCard.TabIndex = CType(resources.GetObject("RadioButtonCard.TabIndex"), Integer)
        Me.RadioButtonCard.TabStop = True
        Me.RadioButtonCard.Text = resources.GetString("RadioButtonCard.Text")
        Me.RadioButtonCard.TextAlign = CType(resources.GetObject("RadioButtonCard.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonCard.Visible = CType(resources.GetObject("RadioButtonCard.Visible"), Boolean)
        '
        'GroupBoxSide
        '
        Me.GroupBoxSide.AccessibleDescription = resources.GetString("GroupBoxSide.AccessibleDescription")
        Me.GroupBoxSide.AccessibleName = resources.GetString("GroupBoxSide.AccessibleName")
        Me.GroupBoxSide.Anchor = CType(resources.GetObject("GroupBoxSide.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSide.BackgroundImage = CType(resources.GetObject("GroupBoxSide.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSide.Controls.Add(Me.RadioButtonKarteAufRückseite)
        Me.GroupBoxSide.Controls.Add(Me.RadioButtonKarteAufEineSeite)
        Me.GroupBoxSide.Dock = CType(resources.GetObject("GroupBoxSide.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSide.Enabled = CType(resources.GetObject("GroupBoxSide.Enabled"), Boolean)
        Me.GroupBoxSide.Font = CType(resources.GetObject("GroupBoxSide.Font"), System.Drawing.Font)
        Me.GroupBoxSide.ImeMode = CType(resources.GetObject("GroupBoxSide.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSide.Location = CType(resources.GetObject("GroupBoxSide.Location"), System.Drawing.Point)
        Me.GroupBoxSide.Name = "GroupBoxSide"
        Me.GroupBoxSide.RightToLeft = CType(resources.GetObject("GroupBoxSide.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxSide.Size = CType(resources.GetObject("GroupBoxSide.Size"), System.Drawing.Size)
        Me.GroupBoxSide.TabIndex = CType(resources.GetObject("GroupBoxSide.TabIndex"), Integer)
        Me.GroupBoxSide.TabStop = False
        Me.GroupBoxSide.Text = resources.GetString("GroupBoxSide.Text")
        Me.GroupBoxSide.Visible = CType(resources.GetObject("GroupBoxSide.Visible"), Boolean)
        '
        'RadioButtonKarteAufRückseite
        '
        Me.RadioButtonKarteAufRückseite.AccessibleDescription = resources.GetString("RadioButtonKarteAufRückseite.AccessibleDescription")
        Me.RadioButtonKarteAufRückseite.AccessibleName = resources.GetString("RadioButtonKarteAufRückseite.AccessibleName")
        Me.RadioButtonKarteAufRückseite.Anchor = CType(resources.GetObject("RadioButtonKarteAufRückseite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonKarteAufRückseite.Appearance = CType(resources.GetObject("RadioButtonKarteAufRückseite.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonKarteAufRückseite.BackgroundImage = CType(resources.GetObject("RadioButtonKarteAufRückseite.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonKarteAufRückseite.CheckAlign = CType(resources.GetObject("RadioButtonKarteAufRückseite.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonKarteAufRückseite.Dock = CType(resources.GetObject("RadioButtonKarteAufRückseite.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonKarteAufRückseite.Enabled = CType(resources.GetObject("RadioButtonKarteAufRückseite.Enabled"), Boolean)
        Me.RadioButtonKarteAufRückseite.FlatStyle = CType(resources.GetObject("RadioButtonKarteAufRückseite.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonKarteAufRückseite.Font = CType(resources.GetObject("RadioButtonKarteAufRückseite.Font"), System.Drawing.Font)
        Me.RadioButtonKarteAufRückseite.Image = CType(resources.GetObject("RadioButtonKarteAufRückseite.Image"), System.Drawing.Image)
        Me.RadioButtonKarteAufRückseite.ImageAlign = CType(resources.GetObject("RadioButtonKarteAufRückseite.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonKarteAufRückseite.ImageIndex = CType(resources.GetObject("RadioButtonKarteAufRückseite.ImageIndex"), Integer)
        Me.RadioButtonKarteAufRückseite.ImeMode = CType(resources.GetObject("RadioButtonKarteAufRückseite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonKarteAufRückseite.Location = CType(resources.GetObject("RadioButtonKarteAufRückseite.Location"), System.Drawing.Point)
        Me.RadioButtonKarteAufRückseite.Name = "RadioButtonKarteAufRückseite"
        Me.RadioButtonKarteAufRückseite.RightToLeft = CType(resources.GetObject("RadioButtonKarteAufRückseite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonKarteAufRückseite.Size = CType(resources.GetObject("RadioButtonKarteAufRückseite.Size"), System.Drawing.Size)
        Me.RadioButtonKarteAufRückseite.TabIndex = CType(resources.GetObject("RadioButtonKarteAufRückseite.TabIndex"), Integer)
        Me.RadioButtonKarteAufRückseite.Text = resources.GetString("RadioButtonKarteAufRückseite.Text")
        Me.RadioButtonKarteAufRückseite.TextAlign = CType(resources.GetObject("RadioButtonKarteAufRückseite.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonKarteAufRückseite.Visible = CType(resources.GetObject("RadioButtonKarteAufRückseite.Visible"), Boolean)
        '
        'RadioButtonKarteAufEineSeite
        '
        Me.RadioButtonKarteAufEineSeite.AccessibleDescription = resources.GetString("RadioButtonKarteAufEineSeite.AccessibleDescription")
        Me.RadioButtonKarteAufEineSeite.AccessibleName = resources.GetString("RadioButtonKarteAufEineSeite.AccessibleName")
        Me.RadioButtonKarteAufEineSeite.Anchor = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonKarteAufEineSeite.Appearance = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonKarteAufEineSeite.BackgroundImage = CType(resources.GetObject("RadioButtonKarteAufEineSeite.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonKarteAufEineSeite.CheckAlign = CType(resources.GetObject("RadioButtonKarteAufEineSeite.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonKarteAufEineSeite.Checked = True
        Me.RadioButtonKarteAufEineSeite.Dock = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonKarteAufEineSeite.Enabled = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Enabled"), Boolean)
        Me.RadioButtonKarteAufEineSeite.FlatStyle = CType(resources.GetObject("RadioButtonKarteAufEineSeite.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonKarteAufEineSeite.Font = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Font"), System.Drawing.Font)
        Me.RadioButtonKarteAufEineSeite.Image = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Image"), System.Drawing.Image)
        Me.RadioButtonKarteAufEineSeite.ImageAlign = CType(resources.GetObject("RadioButtonKarteAufEineSeite.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonKarteAufEineSeite.ImageIndex = CType(resources.GetObject("RadioButtonKarteAufEineSeite.ImageIndex"), Integer)
        Me.RadioButtonKarteAufEineSeite.ImeMode = CType(resources.GetObject("RadioButtonKarteAufEineSeite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonKarteAufEineSeite.Location = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Location"), System.Drawing.Point)
        Me.RadioButtonKarteAufEineSeite.Name = "RadioButtonKarteAufEineSeite"
        Me.RadioButtonKarteAufEineSeite.RightToLeft = CType(resources.GetObject("RadioButtonKarteAufEineSeite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonKarteAufEineSeite.Size = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Size"), System.Drawing.Size)
        Me.RadioButtonKarteAufEineSeite.TabIndex = CType(resources.GetObject("RadioButtonKarteAufEineSeite.TabIndex"), Integer)
        Me.RadioButtonKarteAufEineSeite.TabStop = True
        Me.RadioButtonKarteAufEineSeite.Text = resources.GetString("RadioButtonKarteAufEineSeite.Text")
        Me.RadioButtonKarteAufEineSeite.TextAlign = CType(resources.GetObject("RadioButtonKarteAufEineSeite.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonKarteAufEineSeite.Visible = CType(resources.GetObject("RadioButtonKarteAufEineSeite.Visible"), Boolean)
        '
        'NumericUpDownAnzahl
        '
        Me.NumericUpDownAnzahl.AccessibleDescription = resources.GetString("NumericUpDownAnzahl.AccessibleDescription")
        Me.NumericUpDownAnzahl.AccessibleName = resources.GetString("NumericUpDownAnzahl.AccessibleName")
        Me.NumericUpDownAnzahl.Anchor = CType(resources.GetObject("NumericUpDownAnzahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl.Dock = CType(resources.GetObject("NumericUpDownAnzahl.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownAnzahl.Enabled = CType(resources.GetObject("NumericUpDownAnzahl.Enabled"), Boolean)
        Me.NumericUpDownAnzahl.Font = CType(resources.GetObject("NumericUpDownAnzahl.Font"), System.Drawing.Font)
        Me.NumericUpDownAnzahl.ImeMode = CType(resources.GetObject("NumericUpDownAnzahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownAnzahl.Location = CType(resources.GetObject("NumericUpDownAnzahl.Location"), System.Drawing.Point)
        Me.NumericUpDownAnzahl.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownAnzahl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownAnzahl.Name = "NumericUpDownAnzahl"
        Me.NumericUpDownAnzahl.RightToLeft = CType(resources.GetObject("NumericUpDownAnzahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownAnzahl.Size = CType(resources.GetObject("NumericUpDownAnzahl.Size"), System.Drawing.Size)
        Me.NumericUpDownAnzahl.TabIndex = CType(resources.GetObject("NumericUpDownAnzahl.TabIndex"), Integer)
        Me.NumericUpDownAnzahl.TextAlign = CType(resources.GetObject("NumericUpDownAnzahl.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownAnzahl.ThousandsSeparator = CType(resources.GetObject("NumericUpDownAnzahl.ThousandsSeparator"), Boolean)
        Me.NumericUpDownAnzahl.UpDownAlign = CType(resources.GetObject("NumericUpDownAnzahl.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownAnzahl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownAnzahl.Visible = CType(resources.GetObject("NumericUpDownAnzahl.Visible"), Boolean)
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
        'GroupBoxTab
        '
        Me.GroupBoxTab.AccessibleDescription = resources.GetString("GroupBoxTab.AccessibleDescription")
        Me.GroupBoxTab.AccessibleName = resources.GetString("GroupBoxTab.AccessibleName")
        Me.GroupBoxTab.Anchor = CType(resources.GetObject("GroupBoxTab.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTab.BackgroundImage = CType(resources.GetObject("GroupBoxTab.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxTab.Controls.Add(Me.PictureBoxTab)
        Me.GroupBoxTab.Controls.Add(Me.TextBoxTab)
        Me.GroupBoxTab.Controls.Add(Me.Label2)
        Me.GroupBoxTab.Controls.Add(Me.NumericUpDownTab)
        Me.GroupBoxTab.Controls.Add(Me.CheckBoxTab)
        Me.GroupBoxTab.Dock = CType(resources.GetObject("GroupBoxTab.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxTab.Enabled = CType(resources.GetObject("GroupBoxTab.Enabled"), Boolean)
        Me.GroupBoxTab.Font = CType(resources.GetObject("GroupBoxTab.Font"), System.Drawing.Font)
        Me.GroupBoxTab.ImeMode = CType(resources.GetObject("GroupBoxTab.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxTab.Location = CType(resources.GetObject("GroupBoxTab.Location"), System.Drawing.Point)
        Me.GroupBoxTab.Name = "GroupBoxTab"
        Me.GroupBoxTab.RightToLeft = CType(resources.GetObject("GroupBoxTab.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxTab.Size = CType(resources.GetObject("GroupBoxTab.Size"), System.Drawing.Size)
        Me.GroupBoxTab.TabIndex = CType(resources.GetObject("GroupBoxTab.TabIndex"), Integer)
        Me.GroupBoxTab.TabStop = False
        Me.GroupBoxTab.Text = resources.GetString("GroupBoxTab.Text")
        Me.GroupBoxTab.Visible = CType(resources.GetObject("GroupBoxTab.Visible"), Boolean)
        '
        'PictureBoxTab
        '
        Me.PictureBoxTab.AccessibleDescription = resources.GetString("PictureBoxTab.AccessibleDescription")
        Me.PictureBoxTab.AccessibleName = resources.GetString("PictureBoxTab.AccessibleName")
        Me.PictureBoxTab.Anchor = CType(resources.GetObject("PictureBoxTab.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTab.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTab.BackgroundImage = CType(resources.GetObject("PictureBoxTab.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTab.Dock = CType(resources.GetObject("PictureBoxTab.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTab.Enabled = CType(resources.GetObject("PictureBoxTab.Enabled"), Boolean)
        Me.PictureBoxTab.Font = CType(resources.GetObject("PictureBoxTab.Font"), System.Drawing.Font)
        Me.PictureBoxTab.Image = CType(resources.GetObject("PictureBoxTab.Image"), System.Drawing.Image)
        Me.PictureBoxTab.ImeMode = CType(resources.GetObject("PictureBoxTab.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTab.Location = CType(resources.GetObject("PictureBoxTab.Location"), System.Drawing.Point)
        Me.PictureBoxTab.Name = "PictureBoxTab"
        Me.PictureBoxTab.RightToLeft = CType(resources.GetObject("PictureBoxTab.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBoxTab.Size = CType(resources.GetObject("PictureBoxTab.Size"), System.Drawing.Size)
        Me.PictureBoxTab.SizeMode = CType(resources.GetObject("PictureBoxTab.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTab.TabIndex = CType(resources.GetObject("PictureBoxTab.TabIndex"), Integer)
        Me.PictureBoxTab.TabStop = False
        Me.PictureBoxTab.Text = resources.GetString("PictureBoxTab.Text")
        Me.PictureBoxTab.Visible = CType(resources.GetObject("PictureBoxTab.Visible"), Boolean)
        '
        'TextBoxTab
        '
        Me.TextBoxTab.AccessibleDescription = resources.GetString("TextBoxTab.AccessibleDescription")
        Me.TextBoxTab.AccessibleName = resources.GetString("TextBoxTab.AccessibleName")
        Me.TextBoxTab.Anchor = CType(resources.GetObject("TextBoxTab.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTab.AutoSize = CType(resources.GetObject("TextBoxTab.AutoSize"), Boolean)
        Me.TextBoxTab.BackgroundImage = CType(resources.GetObject("TextBoxTab.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxTab.Dock = CType(resources.GetObject("TextBoxTab.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxTab.Enabled = CType(resources.GetObject("TextBoxTab.Enabled"), Boolean)
        Me.TextBoxTab.Font = CType(resources.GetObject("TextBoxTab.Font"), System.Drawing.Font)
        Me.TextBoxTab.ImeMode = CType(resources.GetObject("TextBoxTab.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxTab.Location = CType(resources.GetObject("TextBoxTab.Location"), System.Drawing.Point)
        Me.TextBoxTab.MaxLength = CType(resources.GetObject("TextBoxTab.MaxLength"), Integer)
        Me.TextBoxTab.Multiline = CType(resources.GetObject("TextBoxTab.Multiline"), Boolean)
        Me.TextBoxTab.Name = "TextBoxTab"
        Me.TextBoxTab.PasswordChar = CType(resources.GetObject("TextBoxTab.PasswordChar"), Char)
        Me.TextBoxTab.RightToLeft = CType(resources.GetObject("TextBoxTab.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxTab.ScrollBars = CType(resources.GetObject("TextBoxTab.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxTab.Size = CType(resources.GetObject("TextBoxTab.Size"), System.Drawing.Size)
        Me.TextBoxTab.TabIndex = CType(resources.GetObject("TextBoxTab.TabIndex"), Integer)
        Me.TextBoxTab.Text = resources.GetString("TextBoxTab.Text")
        Me.TextBoxTab.TextAlign = CType(resources.GetObject("TextBoxTab.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxTab.Visible = CType(resources.GetObject("TextBoxTab.Visible"), Boolean)
        Me.TextBoxTab.WordWrap = CType(resources.GetObject("TextBoxTab.WordWrap"), Boolean)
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
        'NumericUpDownTab
        '
        Me.NumericUpDownTab.AccessibleDescription = resources.GetString("NumericUpDownTab.AccessibleDescription")
        Me.NumericUpDownTab.AccessibleName = resources.GetString("NumericUpDownTab.AccessibleName")
        Me.NumericUpDownTab.Anchor = CType(resources.GetObject("NumericUpDownTab.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTab.Dock = CType(resources.GetObject("NumericUpDownTab.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTab.Enabled = CType(resources.GetObject("NumericUpDownTab.Enabled"), Boolean)
        Me.NumericUpDownTab.Font = CType(resources.GetObject("NumericUpDownTab.Font"), System.Drawing.Font)
        Me.NumericUpDownTab.ImeMode = CType(resources.GetObject("NumericUpDownTab.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTab.Location = CType(resources.GetObject("NumericUpDownTab.Location"), System.Drawing.Point)
        Me.NumericUpDownTab.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownTab.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownTab.Name = "NumericUpDownTab"
        Me.NumericUpDownTab.RightToLeft = CType(resources.GetObject("NumericUpDownTab.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTab.Size = CType(resources.GetObject("NumericUpDownTab.Size"), System.Drawing.Size)
        Me.NumericUpDownTab.TabIndex = CType(resources.GetObject("NumericUpDownTab.TabIndex"), Integer)
        Me.NumericUpDownTab.TextAlign = CType(resources.GetObject("NumericUpDownTab.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTab.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTab.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTab.UpDownAlign = CType(resources.GetObject("NumericUpDownTab.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTab.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownTab.Visible = CType(resources.GetObject("NumericUpDownTab.Visible"), Boolean)
        '
        'CheckBoxTab
        '
        Me.CheckBoxTab.AccessibleDescription = resources.GetString("CheckBoxTab.AccessibleDescription")
        Me.CheckBoxTab.AccessibleName = resources.GetString("CheckBoxTab.AccessibleName")
        Me.CheckBoxTab.Anchor = CType(resources.GetObject("CheckBoxTab.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTab.Appearance = CType(resources.GetObject("CheckBoxTab.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTab.BackgroundImage = CType(resources.GetObject("CheckBoxTab.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTab.CheckAlign = CType(resources.GetObject("CheckBoxTab.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTab.Dock = CType(resources.GetObject("CheckBoxTab.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTab.Enabled = CType(resources.GetObject("CheckBoxTab.Enabled"), Boolean)
        Me.CheckBoxTab.FlatStyle = CType(resources.GetObject("CheckBoxTab.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTab.Font = CType(resources.GetObject("CheckBoxTab.Font"), System.Drawing.Font)
        Me.CheckBoxTab.Image = CType(resources.GetObject("CheckBoxTab.Image"), System.Drawing.Image)
        Me.CheckBoxTab.ImageAlign = CType(resources.GetObject("CheckBoxTab.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTab.ImageIndex = CType(resources.GetObject("CheckBoxTab.ImageIndex"), Integer)
        Me.CheckBoxTab.ImeMode = CType(resources.GetObject("CheckBoxTab.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTab.Location = CType(resources.GetObject("CheckBoxTab.Location"), System.Drawing.Point)
        Me.CheckBoxTab.Name = "CheckBoxTab"
        Me.CheckBoxTab.RightToLeft = CType(resources.GetObject("CheckBoxTab.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTab.Size = CType(resources.GetObject("CheckBoxTab.Size"), System.Drawing.Size)
        Me.CheckBoxTab.TabIndex = CType(resources.GetObject("CheckBoxTab.TabIndex"), Integer)
        Me.CheckBoxTab.Text = resources.GetString("CheckBoxTab.Text")
        Me.CheckBoxTab.TextAlign = CType(resources.GetObject("CheckBoxTab.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTab.Visible = CType(resources.GetObject("CheckBoxTab.Visible"), Boolean)
        '
        'CheckBoxKnickmarken
        '
        Me.CheckBoxKnickmarken.AccessibleDescription = resources.GetString("CheckBoxKnickmarken.AccessibleDescription")
        Me.CheckBoxKnickmarken.AccessibleName = resources.GetString("CheckBoxKnickmarken.AccessibleName")
        Me.CheckBoxKnickmarken.Anchor = CType(resources.GetObject("CheckBoxKnickmarken.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxKnickmarken.Appearance = CType(resources.GetObject("CheckBoxKnickmarken.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxKnickmarken.BackgroundImage = CType(resources.GetObject("CheckBoxKnickmarken.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxKnickmarken.CheckAlign = CType(resources.GetObject("CheckBoxKnickmarken.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKnickmarken.Dock = CType(resources.GetObject("CheckBoxKnickmarken.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxKnickmarken.Enabled = CType(resources.GetObject("CheckBoxKnickmarken.Enabled"), Boolean)
        Me.CheckBoxKnickmarken.FlatStyle = CType(resources.GetObject("CheckBoxKnickmarken.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxKnickmarken.Font = CType(resources.GetObject("CheckBoxKnickmarken.Font"), System.Drawing.Font)
        Me.CheckBoxKnickmarken.Image = CType(resources.GetObject("CheckBoxKnickmarken.Image"), System.Drawing.Image)
        Me.CheckBoxKnickmarken.ImageAlign = CType(resources.GetObject("CheckBoxKnickmarken.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKnickmarken.ImageIndex = CType(resources.GetObject("CheckBoxKnickmarken.ImageIndex"), Integer)
        Me.CheckBoxKnickmarken.ImeMode = CType(resources.GetObject("CheckBoxKnickmarken.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxKnickmarken.Location = CType(resources.GetObject("CheckBoxKnickmarken.Location"), System.Drawing.Point)
        Me.CheckBoxKnickmarken.Name = "CheckBoxKnickmarken"
        Me.CheckBoxKnickmarken.RightToLeft = CType(resources.GetObject("CheckBoxKnickmarken.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxKnickmarken.Size = CType(resources.GetObject("CheckBoxKnickmarken.Size"), System.Drawing.Size)
        Me.CheckBoxKnickmarken.TabIndex = CType(resources.GetObject("CheckBoxKnickmarken.TabIndex"), Integer)
        Me.CheckBoxKnickmarken.Text = resources.GetString("CheckBoxKnickmarken.Text")
        Me.CheckBoxKnickmarken.TextAlign = CType(resources.GetObject("CheckBoxKnickmarken.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxKnickmarken.Visible = CType(resources.GetObject("CheckBoxKnickmarken.Visible"), Boolean)
        '
        'CheckBoxSchnittmarkten
        '
        Me.CheckBoxSchnittmarkten.AccessibleDescription = resources.GetString("CheckBoxSchnittmarkten.AccessibleDescription")
        Me.CheckBoxSchnittmarkten.AccessibleName = resources.GetString("CheckBoxSchnittmarkten.AccessibleName")
        Me.CheckBoxSchnittmarkten.Anchor = CType(resources.GetObject("CheckBoxSchnittmarkten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSchnittmarkten.Appearance = CType(resources.GetObject("CheckBoxSchnittmarkten.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxSchnittmarkten.BackgroundImage = CType(resources.GetObject("CheckBoxSchnittmarkten.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxSchnittmarkten.CheckAlign = CType(resources.GetObject("CheckBoxSchnittmarkten.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchnittmarkten.Dock = CType(resources.GetObject("CheckBoxSchnittmarkten.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxSchnittmarkten.Enabled = CType(resources.GetObject("CheckBoxSchnittmarkten.Enabled"), Boolean)
        Me.CheckBoxSchnittmarkten.FlatStyle = CType(resources.GetObject("CheckBoxSchnittmarkten.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxSchnittmarkten.Font = CType(resources.GetObject("CheckBoxSchnittmarkten.Font"), System.Drawing.Font)
        Me.CheckBoxSchnittmarkten.Image = CType(resources.GetObject("CheckBoxSchnittmarkten.Image"), System.Drawing.Image)
        Me.CheckBoxSchnittmarkten.ImageAlign = CType(resources.GetObject("CheckBoxSchnittmarkten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchnittmarkten.ImageIndex = CType(resources.GetObject("CheckBoxSchnittmarkten.ImageIndex"), Integer)
        Me.CheckBoxSchnittmarkten.ImeMode = CType(resources.GetObject("CheckBoxSchnittmarkten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxSchnittmarkten.Location = CType(resources.GetObject("CheckBoxSchnittmarkten.Location"), System.Drawing.Point)
        Me.CheckBoxSchnittmarkten.Name = "CheckBoxSchnittmarkten"
        Me.CheckBoxSchnittmarkten.RightToLeft = CType(resources.GetObject("CheckBoxSchnittmarkten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxSchnittmarkten.Size = CType(resources.GetObject("CheckBoxSchnittmarkten.Size"), System.Drawing.Size)
        Me.CheckBoxSchnittmarkten.TabIndex = CType(resources.GetObject("CheckBoxSchnittmarkten.TabIndex"), Integer)
        Me.CheckBoxSchnittmarkten.Text = resources.GetString("CheckBoxSchnittmarkten.Text")
        Me.CheckBoxSchnittmarkten.TextAlign = CType(resources.GetObject("CheckBoxSchnittmarkten.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxSchnittmarkten.Visible = CType(resources.GetObject("CheckBoxSchnittmarkten.Visible"), Boolean)
        '
        'GroupBoxDatabase
        '
        Me.GroupBoxDatabase.AccessibleDescription = resources.GetString("GroupBoxDatabase.AccessibleDescription")
        Me.GroupBoxDatabase.AccessibleName = resources.GetString("GroupBoxDatabase.AccessibleName")
        Me.GroupBoxDatabase.Anchor = CType(resources.GetObject("GroupBoxDatabase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDatabase.BackgroundImage = CType(resources.GetObject("GroupBoxDatabase.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDatabase.Controls.Add(Me.GroupBox6)
        Me.GroupBoxDatabase.Controls.Add(Me.RadioButtonDataFilter)
        Me.GroupBoxDatabase.Controls.Add(Me.Label14)
        Me.GroupBoxDatabase.Controls.Add(Me.RadioButtonDataAll)
        Me.GroupBoxDatabase.Controls.Add(Me.NumericUpDownDataTo)
        Me.GroupBoxDatabase.Controls.Add(Me.Label6)
        Me.GroupBoxDatabase.Controls.Add(Me.RadioButtonDataFromTo)
        Me.GroupBoxDatabase.Controls.Add(Me.NumericUpDownDataFrom)
        Me.GroupBoxDatabase.Controls.Add(Me.ComboBoxFilter)
        Me.GroupBoxDatabase.Controls.Add(Me.TextBoxFilterString)
        Me.GroupBoxDatabase.Controls.Add(Me.Label4)
        Me.GroupBoxDatabase.Controls.Add(Me.RadioButtonDataId)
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
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = resources.GetString("GroupBox6.AccessibleDescription")
        Me.GroupBox6.AccessibleName = resources.GetString("GroupBox6.AccessibleName")
        Me.GroupBox6.Anchor = CType(resources.GetObject("GroupBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.Controls.Add(Me.ComboBoxSort)
        Me.GroupBox6.Dock = CType(resources.GetObject("GroupBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox6.Enabled = CType(resources.GetObject("GroupBox6.Enabled"), Boolean)
        Me.GroupBox6.Font = CType(resources.GetObject("GroupBox6.Font"), System.Drawing.Font)
        Me.GroupBox6.ImeMode = CType(resources.GetObject("GroupBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox6.Location = CType(resources.GetObject("GroupBox6.Location"), System.Drawing.Point)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = CType(resources.GetObject("GroupBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox6.Size = CType(resources.GetObject("GroupBox6.Size"), System.Drawing.Size)
        Me.GroupBox6.TabIndex = CType(resources.GetObject("GroupBox6.TabIndex"), Integer)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = resources.GetString("GroupBox6.Text")
        Me.GroupBox6.Visible = CType(resources.GetObject("GroupBox6.Visible"), Boolean)
        '
        'ComboBoxSort
        '
        Me.ComboBoxSort.AccessibleDescription = resources.GetString("ComboBoxSort.AccessibleDescription")
        Me.ComboBoxSort.AccessibleName = resources.GetString("ComboBoxSort.AccessibleName")
        Me.ComboBoxSort.Anchor = CType(resources.GetObject("ComboBoxSort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxSort.BackgroundImage = CType(resources.GetObject("ComboBoxSort.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxSort.Dock = CType(resources.GetObject("ComboBoxSort.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSort.Enabled = CType(resources.GetObject("ComboBoxSort.Enabled"), Boolean)
        Me.ComboBoxSort.Font = CType(resources.GetObject("ComboBoxSort.Font"), System.Drawing.Font)
        Me.ComboBoxSort.ImeMode = CType(resources.GetObject("ComboBoxSort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxSort.IntegralHeight = CType(resources.GetObject("ComboBoxSort.IntegralHeight"), Boolean)
        Me.ComboBoxSort.ItemHeight = CType(resources.GetObject("ComboBoxSort.ItemHeight"), Integer)
        Me.ComboBoxSort.Location = CType(resources.GetObject("ComboBoxSort.Location"), System.Drawing.Point)
        Me.ComboBoxSort.MaxDropDownItems = CType(resources.GetObject("ComboBoxSort.MaxDropDownItems"), Integer)
        Me.ComboBoxSort.MaxLength = CType(resources.GetObject("ComboBoxSort.MaxLength"), Integer)
        Me.ComboBoxSort.Name = "ComboBoxSort"
        Me.ComboBoxSort.RightToLeft = CType(resources.GetObject("ComboBoxSort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxSort.Size = CType(resources.GetObject("ComboBoxSort.Size"), System.Drawing.Size)
        Me.ComboBoxSort.TabIndex = CType(resources.GetObject("ComboBoxSort.TabIndex"), Integer)
        Me.ComboBoxSort.Text = resources.GetString("ComboBoxSort.Text")
        Me.ComboBoxSort.Visible = CType(resources.GetObject("ComboBoxSort.Visible"), Boolean)
        '
        'RadioButtonDataFilter
        '
        Me.RadioButtonDataFilter.AccessibleDescription = resources.GetString("RadioButtonDataFilter.AccessibleDescription")
        Me.RadioButtonDataFilter.AccessibleName = resources.GetString("RadioButtonDataFilter.AccessibleName")
        Me.RadioButtonDataFilter.Anchor = CType(resources.GetObject("RadioButtonDataFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonDataFilter.Appearance = CType(resources.GetObject("RadioButtonDataFilter.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonDataFilter.BackgroundImage = CType(resources.GetObject("RadioButtonDataFilter.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonDataFilter.CheckAlign = CType(resources.GetObject("RadioButtonDataFilter.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataFilter.Dock = CType(resources.GetObject("RadioButtonDataFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonDataFilter.Enabled = CType(resources.GetObject("RadioButtonDataFilter.Enabled"), Boolean)
        Me.RadioButtonDataFilter.FlatStyle = CType(resources.GetObject("RadioButtonDataFilter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonDataFilter.Font = CType(resources.GetObject("RadioButtonDataFilter.Font"), System.Drawing.Font)
        Me.RadioButtonDataFilter.Image = CType(resources.GetObject("RadioButtonDataFilter.Image"), System.Drawing.Image)
        Me.RadioButtonDataFilter.ImageAlign = CType(resources.GetObject("RadioButtonDataFilter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataFilter.ImageIndex = CType(resources.GetObject("RadioButtonDataFilter.ImageIndex"), Integer)
        Me.RadioButtonDataFilter.ImeMode = CType(resources.GetObject("RadioButtonDataFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonDataFilter.Location = CType(resources.GetObject("RadioButtonDataFilter.Location"), System.Drawing.Point)
        Me.RadioButtonDataFilter.Name = "RadioButtonDataFilter"
        Me.RadioButtonDataFilter.RightToLeft = CType(resources.GetObject("RadioButtonDataFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonDataFilter.Size = CType(resources.GetObject("RadioButtonDataFilter.Size"), System.Drawing.Size)
        Me.RadioButtonDataFilter.TabIndex = CType(resources.GetObject("RadioButtonDataFilter.TabIndex"), Integer)
        Me.RadioButtonDataFilter.Text = resources.GetString("RadioButtonDataFilter.Text")
        Me.RadioButtonDataFilter.TextAlign = CType(resources.GetObject("RadioButtonDataFilter.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataFilter.Visible = CType(resources.GetObject("RadioButtonDataFilter.Visible"), Boolean)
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
        'RadioButtonDataAll
        '
        Me.RadioButtonDataAll.AccessibleDescription = resources.GetString("RadioButtonDataAll.AccessibleDescription")
        Me.RadioButtonDataAll.AccessibleName = resources.GetString("RadioButtonDataAll.AccessibleName")
        Me.RadioButtonDataAll.Anchor = CType(resources.GetObject("RadioButtonDataAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonDataAll.Appearance = CType(resources.GetObject("RadioButtonDataAll.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonDataAll.BackgroundImage = CType(resources.GetObject("RadioButtonDataAll.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonDataAll.CheckAlign = CType(resources.GetObject("RadioButtonDataAll.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataAll.Dock = CType(resources.GetObject("RadioButtonDataAll.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonDataAll.Enabled = CType(resources.GetObject("RadioButtonDataAll.Enabled"), Boolean)
        Me.RadioButtonDataAll.FlatStyle = CType(resources.GetObject("RadioButtonDataAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonDataAll.Font = CType(resources.GetObject("RadioButtonDataAll.Font"), System.Drawing.Font)
        Me.RadioButtonDataAll.Image = CType(resources.GetObject("RadioButtonDataAll.Image"), System.Drawing.Image)
        Me.RadioButtonDataAll.ImageAlign = CType(resources.GetObject("RadioButtonDataAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataAll.ImageIndex = CType(resources.GetObject("RadioButtonDataAll.ImageIndex"), Integer)
        Me.RadioButtonDataAll.ImeMode = CType(resources.GetObject("RadioButtonDataAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonDataAll.Location = CType(resources.GetObject("RadioButtonDataAll.Location"), System.Drawing.Point)
        Me.RadioButtonDataAll.Name = "RadioButtonDataAll"
        Me.RadioButtonDataAll.RightToLeft = CType(resources.GetObject("RadioButtonDataAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonDataAll.Size = CType(resources.GetObject("RadioButtonDataAll.Size"), System.Drawing.Size)
        Me.RadioButtonDataAll.TabIndex = CType(resources.GetObject("RadioButtonDataAll.TabIndex"), Integer)
        Me.RadioButtonDataAll.Text = resources.GetString("RadioButtonDataAll.Text")
        Me.RadioButtonDataAll.TextAlign = CType(resources.GetObject("RadioButtonDataAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataAll.Visible = CType(resources.GetObject("RadioButtonDataAll.Visible"), Boolean)
        '
        'NumericUpDownDataTo
        '
        Me.NumericUpDownDataTo.AccessibleDescription = resources.GetString("NumericUpDownDataTo.AccessibleDescription")
        Me.NumericUpDownDataTo.AccessibleName = resources.GetString("NumericUpDownDataTo.AccessibleName")
        Me.NumericUpDownDataTo.Anchor = CType(resources.GetObject("NumericUpDownDataTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownDataTo.Dock = CType(resources.GetObject("NumericUpDownDataTo.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownDataTo.Enabled = CType(resources.GetObject("NumericUpDownDataTo.Enabled"), Boolean)
        Me.NumericUpDownDataTo.Font = CType(resources.GetObject("NumericUpDownDataTo.Font"), System.Drawing.Font)
        Me.NumericUpDownDataTo.ImeMode = CType(resources.GetObject("NumericUpDownDataTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownDataTo.Location = CType(resources.GetObject("NumericUpDownDataTo.Location"), System.Drawing.Point)
        Me.NumericUpDownDataTo.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownDataTo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDataTo.Name = "NumericUpDownDataTo"
        Me.NumericUpDownDataTo.RightToLeft = CType(resources.GetObject("NumericUpDownDataTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownDataTo.Size = CType(resources.GetObject("NumericUpDownDataTo.Size"), System.Drawing.Size)
        Me.NumericUpDownDataTo.TabIndex = CType(resources.GetObject("NumericUpDownDataTo.TabIndex"), Integer)
        Me.NumericUpDownDataTo.TextAlign = CType(resources.GetObject("NumericUpDownDataTo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownDataTo.ThousandsSeparator = CType(resources.GetObject("NumericUpDownDataTo.ThousandsSeparator"), Boolean)
        Me.NumericUpDownDataTo.UpDownAlign = CType(resources.GetObject("NumericUpDownDataTo.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownDataTo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDataTo.Visible = CType(resources.GetObject("NumericUpDownDataTo.Visible"), Boolean)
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
        'RadioButtonDataFromTo
        '
        Me.RadioButtonDataFromTo.AccessibleDescription = resources.GetString("RadioButtonDataFromTo.AccessibleDescription")
        Me.RadioButtonDataFromTo.AccessibleName = resources.GetString("RadioButtonDataFromTo.AccessibleName")
        Me.RadioButtonDataFromTo.Anchor = CType(resources.GetObject("RadioButtonDataFromTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonDataFromTo.Appearance = CType(resources.GetObject("RadioButtonDataFromTo.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonDataFromTo.BackgroundImage = CType(resources.GetObject("RadioButtonDataFromTo.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonDataFromTo.CheckAlign = CType(resources.GetObject("RadioButtonDataFromTo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataFromTo.Checked = True
        Me.RadioButtonDataFromTo.Dock = CType(resources.GetObject("RadioButtonDataFromTo.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonDataFromTo.Enabled = CType(resources.GetObject("RadioButtonDataFromTo.Enabled"), Boolean)
        Me.RadioButtonDataFromTo.FlatStyle = CType(resources.GetObject("RadioButtonDataFromTo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonDataFromTo.Font = CType(resources.GetObject("RadioButtonDataFromTo.Font"), System.Drawing.Font)
        Me.RadioButtonDataFromTo.Image = CType(resources.GetObject("RadioButtonDataFromTo.Image"), System.Drawing.Image)
        Me.RadioButtonDataFromTo.ImageAlign = CType(resources.GetObject("RadioButtonDataFromTo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataFromTo.ImageIndex = CType(resources.GetObject("RadioButtonDataFromTo.ImageIndex"), Integer)
        Me.RadioButtonDataFromTo.ImeMode = CType(resources.GetObject("RadioButtonDataFromTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonDataFromTo.Location = CType(resources.GetObject("RadioButtonDataFromTo.Location"), System.Drawing.Point)
        Me.RadioButtonDataFromTo.Name = "RadioButtonDataFromTo"
        Me.RadioButtonDataFromTo.RightToLeft = CType(resources.GetObject("RadioButtonDataFromTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonDataFromTo.Size = CType(resources.GetObject("RadioButtonDataFromTo.Size"), System.Drawing.Size)
        Me.RadioButtonDataFromTo.TabIndex = CType(resources.GetObject("RadioButtonDataFromTo.TabIndex"), Integer)
        Me.RadioButtonDataFromTo.TabStop = True
        Me.RadioButtonDataFromTo.Text = resources.GetString("RadioButtonDataFromTo.Text")
        Me.RadioButtonDataFromTo.TextAlign = CType(resources.GetObject("RadioButtonDataFromTo.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataFromTo.Visible = CType(resources.GetObject("RadioButtonDataFromTo.Visible"), Boolean)
        '
        'NumericUpDownDataFrom
        '
        Me.NumericUpDownDataFrom.AccessibleDescription = resources.GetString("NumericUpDownDataFrom.AccessibleDescription")
        Me.NumericUpDownDataFrom.AccessibleName = resources.GetString("NumericUpDownDataFrom.AccessibleName")
        Me.NumericUpDownDataFrom.Anchor = CType(resources.GetObject("NumericUpDownDataFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownDataFrom.Dock = CType(resources.GetObject("NumericUpDownDataFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownDataFrom.Enabled = CType(resources.GetObject("NumericUpDownDataFrom.Enabled"), Boolean)
        Me.NumericUpDownDataFrom.Font = CType(resources.GetObject("NumericUpDownDataFrom.Font"), System.Drawing.Font)
        Me.NumericUpDownDataFrom.ImeMode = CType(resources.GetObject("NumericUpDownDataFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownDataFrom.Location = CType(resources.GetObject("NumericUpDownDataFrom.Location"), System.Drawing.Point)
        Me.NumericUpDownDataFrom.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownDataFrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDataFrom.Name = "NumericUpDownDataFrom"
        Me.NumericUpDownDataFrom.RightToLeft = CType(resources.GetObject("NumericUpDownDataFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownDataFrom.Size = CType(resources.GetObject("NumericUpDownDataFrom.Size"), System.Drawing.Size)
        Me.NumericUpDownDataFrom.TabIndex = CType(resources.GetObject("NumericUpDownDataFrom.TabIndex"), Integer)
        Me.NumericUpDownDataFrom.TextAlign = CType(resources.GetObject("NumericUpDownDataFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownDataFrom.ThousandsSeparator = CType(resources.GetObject("NumericUpDownDataFrom.ThousandsSeparator"), Boolean)
        Me.NumericUpDownDataFrom.UpDownAlign = CType(resources.GetObject("NumericUpDownDataFrom.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownDataFrom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDataFrom.Visible = CType(resources.GetObject("NumericUpDownDataFrom.Visible"), Boolean)
        '
        'ComboBoxFilter
        '
        Me.ComboBoxFilter.AccessibleDescription = resources.GetString("ComboBoxFilter.AccessibleDescription")
        Me.ComboBoxFilter.AccessibleName = resources.GetString("ComboBoxFilter.AccessibleName")
        Me.ComboBoxFilter.Anchor = CType(resources.GetObject("ComboBoxFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxFilter.BackgroundImage = CType(resources.GetObject("ComboBoxFilter.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxFilter.Dock = CType(resources.GetObject("ComboBoxFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFilter.Enabled = CType(resources.GetObject("ComboBoxFilter.Enabled"), Boolean)
        Me.ComboBoxFilter.Font = CType(resources.GetObject("ComboBoxFilter.Font"), System.Drawing.Font)
        Me.ComboBoxFilter.ImeMode = CType(resources.GetObject("ComboBoxFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxFilter.IntegralHeight = CType(resources.GetObject("ComboBoxFilter.IntegralHeight"), Boolean)
        Me.ComboBoxFilter.ItemHeight = CType(resources.GetObject("ComboBoxFilter.ItemHeight"), Integer)
        Me.ComboBoxFilter.Location = CType(resources.GetObject("ComboBoxFilter.Location"), System.Drawing.Point)
        Me.ComboBoxFilter.MaxDropDownItems = CType(resources.GetObject("ComboBoxFilter.MaxDropDownItems"), Integer)
        Me.ComboBoxFilter.MaxLength = CType(resources.GetObject("ComboBoxFilter.MaxLength"), Integer)
        Me.ComboBoxFilter.Name = "ComboBoxFilter"
        Me.ComboBoxFilter.RightToLeft = CType(resources.GetObject("ComboBoxFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBoxFilter.Size = CType(resources.GetObject("ComboBoxFilter.Size"), System.Drawing.Size)
        Me.ComboBoxFilter.TabIndex = CType(resources.GetObject("ComboBoxFilter.TabIndex"), Integer)
        Me.ComboBoxFilter.Text = resources.GetString("ComboBoxFilter.Text")
        Me.ComboBoxFilter.Visible = CType(resources.GetObject("ComboBoxFilter.Visible"), Boolean)
        '
        'TextBoxFilterString
        '
        Me.TextBoxFilterString.AccessibleDescription = resources.GetString("TextBoxFilterString.AccessibleDescription")
        Me.TextBoxFilterString.AccessibleName = resources.GetString("TextBoxFilterString.AccessibleName")
        Me.TextBoxFilterString.Anchor = CType(resources.GetObject("TextBoxFilterString.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFilterString.AutoSize = CType(resources.GetObject("TextBoxFilterString.AutoSize"), Boolean)
        Me.TextBoxFilterString.BackgroundImage = CType(resources.GetObject("TextBoxFilterString.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxFilterString.Dock = CType(resources.GetObject("TextBoxFilterString.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxFilterString.Enabled = CType(resources.GetObject("TextBoxFilterString.Enabled"), Boolean)
        Me.TextBoxFilterString.Font = CType(resources.GetObject("TextBoxFilterString.Font"), System.Drawing.Font)
        Me.TextBoxFilterString.ImeMode = CType(resources.GetObject("TextBoxFilterString.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxFilterString.Location = CType(resources.GetObject("TextBoxFilterString.Location"), System.Drawing.Point)
        Me.TextBoxFilterString.MaxLength = CType(resources.GetObject("TextBoxFilterString.MaxLength"), Integer)
        Me.TextBoxFilterString.Multiline = CType(resources.GetObject("TextBoxFilterString.Multiline"), Boolean)
        Me.TextBoxFilterString.Name = "TextBoxFilterString"
        Me.TextBoxFilterString.PasswordChar = CType(resources.GetObject("TextBoxFilterString.PasswordChar"), Char)
        Me.TextBoxFilterString.RightToLeft = CType(resources.GetObject("TextBoxFilterString.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxFilterString.ScrollBars = CType(resources.GetObject("TextBoxFilterString.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxFilterString.Size = CType(resources.GetObject("TextBoxFilterString.Size"), System.Drawing.Size)
        Me.TextBoxFilterString.TabIndex = CType(resources.GetObject("TextBoxFilterString.TabIndex"), Integer)
        Me.TextBoxFilterString.Text = resources.GetString("TextBoxFilterString.Text")
        Me.TextBoxFilterString.TextAlign = CType(resources.GetObject("TextBoxFilterString.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxFilterString.Visible = CType(resources.GetObject("TextBoxFilterString.Visible"), Boolean)
        Me.TextBoxFilterString.WordWrap = CType(resources.GetObject("TextBoxFilterString.WordWrap"), Boolean)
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
        'RadioButtonDataId
        '
        Me.RadioButtonDataId.AccessibleDescription = resources.GetString("RadioButtonDataId.AccessibleDescription")
        Me.RadioButtonDataId.AccessibleName = resources.GetString("RadioButtonDataId.AccessibleName")
        Me.RadioButtonDataId.Anchor = CType(resources.GetObject("RadioButtonDataId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonDataId.Appearance = CType(resources.GetObject("RadioButtonDataId.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButtonDataId.BackgroundImage = CType(resources.GetObject("RadioButtonDataId.BackgroundImage"), System.Drawing.Image)
        Me.RadioButtonDataId.CheckAlign = CType(resources.GetObject("RadioButtonDataId.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataId.Dock = CType(resources.GetObject("RadioButtonDataId.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButtonDataId.Enabled = CType(resources.GetObject("RadioButtonDataId.Enabled"), Boolean)
        Me.RadioButtonDataId.FlatStyle = CType(resources.GetObject("RadioButtonDataId.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButtonDataId.Font = CType(resources.GetObject("RadioButtonDataId.Font"), System.Drawing.Font)
        Me.RadioButtonDataId.Image = CType(resources.GetObject("RadioButtonDataId.Image"), System.Drawing.Image)
        Me.RadioButtonDataId.ImageAlign = CType(resources.GetObject("RadioButtonDataId.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataId.ImageIndex = CType(resources.GetObject("RadioButtonDataId.ImageIndex"), Integer)
        Me.RadioButtonDataId.ImeMode = CType(resources.GetObject("RadioButtonDataId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButtonDataId.Location = CType(resources.GetObject("RadioButtonDataId.Location"), System.Drawing.Point)
        Me.RadioButtonDataId.Name = "RadioButtonDataId"
        Me.RadioButtonDataId.RightToLeft = CType(resources.GetObject("RadioButtonDataId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButtonDataId.Size = CType(resources.GetObject("RadioButtonDataId.Size"), System.Drawing.Size)
        Me.RadioButtonDataId.TabIndex = CType(resources.GetObject("RadioButtonDataId.TabIndex"), Integer)
        Me.RadioButtonDataId.Text = resources.GetString("RadioButtonDataId.Text")
        Me.RadioButtonDataId.TextAlign = CType(resources.GetObject("RadioButtonDataId.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButtonDataId.Visible = CType(resources.GetObject("RadioButtonDataId.Visible"), Boolean)
        '
        'GroupBoxLines
        '
        Me.GroupBoxLines.AccessibleDescription = resources.GetString("GroupBoxLines.AccessibleDescription")
        Me.GroupBoxLines.AccessibleName = resources.GetString("GroupBoxLines.AccessibleName")
        Me.GroupBoxLines.Anchor = CType(resources.GetObject("GroupBoxLines.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxLines.BackgroundImage = CType(resources.GetObject("GroupBoxLines.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxLines.Controls.Add(Me.CheckBoxSchnittmarkten)
        Me.GroupBoxLines.Controls.Add(Me.CheckBoxKnickmarken)
        Me.GroupBoxLines.Dock = CType(resources.GetObject("GroupBoxLines.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxLines.Enabled = CType(resources.GetObject("GroupBoxLines.Enabled"), Boolean)
        Me.GroupBoxLines.Font = CType(resources.GetObject("GroupBoxLines.Font"), System.Drawing.Font)
        Me.GroupBoxLines.ImeMode = CType(resources.GetObject("GroupBoxLines.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxLines.Location = CType(resources.GetObject("GroupBoxLines.Location"), System.Drawing.Point)
        Me.GroupBoxLines.Name = "GroupBoxLines"
        Me.GroupBoxLines.RightToLeft = CType(resources.GetObject("GroupBoxLines.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBoxLines.Size = CType(resources.GetObject("GroupBoxLines.Size"), System.Drawing.Size)
        Me.GroupBoxLines.TabIndex = CType(resources.GetObject("GroupBoxLines.TabIndex"), Integer)
        Me.GroupBoxLines.TabStop = False
        Me.GroupBoxLines.Text = resources.GetString("GroupBoxLines.Text")
        Me.GroupBoxLines.Visible = CType(resources.GetObject("GroupBoxLines.Visible"), Boolean)
        '
        'DataViewDatabase
        '
        Me.DataViewDatabase.AllowDelete = False
        Me.DataViewDatabase.AllowEdit = False
        Me.DataViewDatabase.AllowNew = False
        '
        'FrmDruck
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
        Me.Controls.Add(Me.GroupBoxLines)
        Me.Controls.Add(Me.GroupBoxDatabase)
        Me.Controls.Add(Me.GroupBoxKarte)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.FrmDrucken)
        Me.Controls.Add(Me.ButtonDruckvorschau)
        Me.Controls.Add(Me.ButtonDrucken)
        Me.Controls.Add(Me.ButtonJustierdruck)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmDruck"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.NumericUpDownX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.NumericUpDownPosy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPosx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBoxKarte.ResumeLayout(False)
        CType(Me.NumericUpDownSerielnumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFirstCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSideCard.ResumeLayout(False)
        Me.GroupBoxSide.ResumeLayout(False)
        CType(Me.NumericUpDownAnzahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTab.ResumeLayout(False)
        CType(Me.NumericUpDownTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDatabase.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.NumericUpDownDataTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDataFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxLines.ResumeLayout(False)
        CType(Me.DataViewDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
 
End Class
