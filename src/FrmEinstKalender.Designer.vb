<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEinstKalender
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmEinstKalender))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBoxTermOrHoliday = New System.Windows.Forms.CheckBox
        Me.CheckBoxYearAfterMonth = New System.Windows.Forms.CheckBox
        Me.NumericUpDownLenWeekday = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxMonthafterDate = New System.Windows.Forms.CheckBox
        Me.CheckBoxMontagStart = New System.Windows.Forms.CheckBox
        Me.CheckBoxPoint = New System.Windows.Forms.CheckBox
        Me.NumericUpDownTextSpace = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericUpDownTermRows = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBoxBlankFrames = New System.Windows.Forms.CheckBox
        Me.CheckBoxTerminUnterDatum = New System.Windows.Forms.CheckBox
        Me.CheckBoxWochentagUnterDatum = New System.Windows.Forms.CheckBox
        Me.CheckBoxDatumObenNachUnten = New System.Windows.Forms.CheckBox
        Me.NumericUpDownKalDateSpalten = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.NumericUpDownKalMonatY = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.NumericUpDownKalMonatX = New System.Windows.Forms.NumericUpDown
        Me.LabelMonthColums = New System.Windows.Forms.Label
        Me.NumericUpDownKalMonatStart = New System.Windows.Forms.NumericUpDown
        Me.LabelFirstMonth = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDownLenWeekday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTextSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTermRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKalDateSpalten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKalMonatY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKalMonatX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKalMonatStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.CheckBoxTermOrHoliday)
        Me.GroupBox5.Controls.Add(Me.CheckBoxYearAfterMonth)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownLenWeekday)
        Me.GroupBox5.Controls.Add(Me.CheckBoxMonthafterDate)
        Me.GroupBox5.Controls.Add(Me.CheckBoxMontagStart)
        Me.GroupBox5.Controls.Add(Me.CheckBoxPoint)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownTextSpace)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownTermRows)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.CheckBoxBlankFrames)
        Me.GroupBox5.Controls.Add(Me.CheckBoxTerminUnterDatum)
        Me.GroupBox5.Controls.Add(Me.CheckBoxWochentagUnterDatum)
        Me.GroupBox5.Controls.Add(Me.CheckBoxDatumObenNachUnten)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownKalDateSpalten)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownKalMonatY)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownKalMonatX)
        Me.GroupBox5.Controls.Add(Me.LabelMonthColums)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownKalMonatStart)
        Me.GroupBox5.Controls.Add(Me.LabelFirstMonth)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Hand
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
        'CheckBoxTermOrHoliday
        '
        Me.CheckBoxTermOrHoliday.AccessibleDescription = resources.GetString("CheckBoxTermOrHoliday.AccessibleDescription")
        Me.CheckBoxTermOrHoliday.AccessibleName = resources.GetString("CheckBoxTermOrHoliday.AccessibleName")
        Me.CheckBoxTermOrHoliday.Anchor = CType(resources.GetObject("CheckBoxTermOrHoliday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTermOrHoliday.Appearance = CType(resources.GetObject("CheckBoxTermOrHoliday.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTermOrHoliday.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxTermOrHoliday.BackgroundImage = CType(resources.GetObject("CheckBoxTermOrHoliday.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTermOrHoliday.CheckAlign = CType(resources.GetObject("CheckBoxTermOrHoliday.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTermOrHoliday.Dock = CType(resources.GetObject("CheckBoxTermOrHoliday.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTermOrHoliday.Enabled = CType(resources.GetObject("CheckBoxTermOrHoliday.Enabled"), Boolean)
        Me.CheckBoxTermOrHoliday.FlatStyle = CType(resources.GetObject("CheckBoxTermOrHoliday.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTermOrHoliday.Font = CType(resources.GetObject("CheckBoxTermOrHoliday.Font"), System.Drawing.Font)
        Me.CheckBoxTermOrHoliday.Image = CType(resources.GetObject("CheckBoxTermOrHoliday.Image"), System.Drawing.Image)
        Me.CheckBoxTermOrHoliday.ImageAlign = CType(resources.GetObject("CheckBoxTermOrHoliday.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTermOrHoliday.ImageIndex = CType(resources.GetObject("CheckBoxTermOrHoliday.ImageIndex"), Integer)
        Me.CheckBoxTermOrHoliday.ImeMode = CType(resources.GetObject("CheckBoxTermOrHoliday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTermOrHoliday.Location = CType(resources.GetObject("CheckBoxTermOrHoliday.Location"), System.Drawing.Point)
        Me.CheckBoxTermOrHoliday.Name = "CheckBoxTermOrHoliday"
        Me.CheckBoxTermOrHoliday.RightToLeft = CType(resources.GetObject("CheckBoxTermOrHoliday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTermOrHoliday.Size = CType(resources.GetObject("CheckBoxTermOrHoliday.Size"), System.Drawing.Size)
        Me.CheckBoxTermOrHoliday.TabIndex = CType(resources.GetObject("CheckBoxTermOrHoliday.TabIndex"), Integer)
        Me.CheckBoxTermOrHoliday.Text = resources.GetString("CheckBoxTermOrHoliday.Text")
        Me.CheckBoxTermOrHoliday.TextAlign = CType(resources.GetObject("CheckBoxTermOrHoliday.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTermOrHoliday.Visible = CType(resources.GetObject("CheckBoxTermOrHoliday.Visible"), Boolean)
        '
        'CheckBoxYearAfterMonth
        '
        Me.CheckBoxYearAfterMonth.AccessibleDescription = resources.GetString("CheckBoxYearAfterMonth.AccessibleDescription")
        Me.CheckBoxYearAfterMonth.AccessibleName = resources.GetString("CheckBoxYearAfterMonth.AccessibleName")
        Me.CheckBoxYearAfterMonth.Anchor = CType(resources.GetObject("CheckBoxYearAfterMonth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYearAfterMonth.Appearance = CType(resources.GetObject("CheckBoxYearAfterMonth.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxYearAfterMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxYearAfterMonth.BackgroundImage = CType(resources.GetObject("CheckBoxYearAfterMonth.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxYearAfterMonth.CheckAlign = CType(resources.GetObject("CheckBoxYearAfterMonth.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxYearAfterMonth.Dock = CType(resources.GetObject("CheckBoxYearAfterMonth.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxYearAfterMonth.Enabled = CType(resources.GetObject("CheckBoxYearAfterMonth.Enabled"), Boolean)
        Me.CheckBoxYearAfterMonth.FlatStyle = CType(resources.GetObject("CheckBoxYearAfterMonth.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxYearAfterMonth.Font = CType(resources.GetObject("CheckBoxYearAfterMonth.Font"), System.Drawing.Font)
        Me.CheckBoxYearAfterMonth.Image = CType(resources.GetObject("CheckBoxYearAfterMonth.Image"), System.Drawing.Image)
        Me.CheckBoxYearAfterMonth.ImageAlign = CType(resources.GetObject("CheckBoxYearAfterMonth.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxYearAfterMonth.ImageIndex = CType(resources.GetObject("CheckBoxYearAfterMonth.ImageIndex"), Integer)
        Me.CheckBoxYearAfterMonth.ImeMode = CType(resources.GetObject("CheckBoxYearAfterMonth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxYearAfterMonth.Location = CType(resources.GetObject("CheckBoxYearAfterMonth.Location"), System.Drawing.Point)
        Me.CheckBoxYearAfterMonth.Name = "CheckBoxYearAfterMonth"
        Me.CheckBoxYearAfterMonth.RightToLeft = CType(resources.GetObject("CheckBoxYearAfterMonth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxYearAfterMonth.Size = CType(resources.GetObject("CheckBoxYearAfterMonth.Size"), System.Drawing.Size)
        Me.CheckBoxYearAfterMonth.TabIndex = CType(resources.GetObject("CheckBoxYearAfterMonth.TabIndex"), Integer)
        Me.CheckBoxYearAfterMonth.Text = resources.GetString("CheckBoxYearAfterMonth.Text")
        Me.CheckBoxYearAfterMonth.TextAlign = CType(resources.GetObject("CheckBoxYearAfterMonth.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxYearAfterMonth.Visible = CType(resources.GetObject("CheckBoxYearAfterMonth.Visible"), Boolean)
        '
        'NumericUpDownLenWeekday
        '
        Me.NumericUpDownLenWeekday.AccessibleDescription = resources.GetString("NumericUpDownLenWeekday.AccessibleDescription")
        Me.NumericUpDownLenWeekday.AccessibleName = resources.GetString("NumericUpDownLenWeekday.AccessibleName")
        Me.NumericUpDownLenWeekday.Anchor = CType(resources.GetObject("NumericUpDownLenWeekday.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownLenWeekday.Dock = CType(resources.GetObject("NumericUpDownLenWeekday.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownLenWeekday.Enabled = CType(resources.GetObject("NumericUpDownLenWeekday.Enabled"), Boolean)
        Me.NumericUpDownLenWeekday.Font = CType(resources.GetObject("NumericUpDownLenWeekday.Font"), System.Drawing.Font)
        Me.NumericUpDownLenWeekday.ImeMode = CType(resources.GetObject("NumericUpDownLenWeekday.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownLenWeekday.Location = CType(resources.GetObject("NumericUpDownLenWeekday.Location"), System.Drawing.Point)
        Me.NumericUpDownLenWeekday.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownLenWeekday.Name = "NumericUpDownLenWeekday"
        Me.NumericUpDownLenWeekday.RightToLeft = CType(resources.GetObject("NumericUpDownLenWeekday.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownLenWeekday.Size = CType(resources.GetObject("NumericUpDownLenWeekday.Size"), System.Drawing.Size)
        Me.NumericUpDownLenWeekday.TabIndex = CType(resources.GetObject("NumericUpDownLenWeekday.TabIndex"), Integer)
        Me.NumericUpDownLenWeekday.TextAlign = CType(resources.GetObject("NumericUpDownLenWeekday.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownLenWeekday.ThousandsSeparator = CType(resources.GetObject("NumericUpDownLenWeekday.ThousandsSeparator"), Boolean)
        Me.NumericUpDownLenWeekday.UpDownAlign = CType(resources.GetObject("NumericUpDownLenWeekday.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownLenWeekday.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownLenWeekday.Visible = CType(resources.GetObject("NumericUpDownLenWeekday.Visible"), Boolean)
        '
        'CheckBoxMonthafterDate
        '
        Me.CheckBoxMonthafterDate.AccessibleDescription = resources.GetString("CheckBoxMonthafterDate.AccessibleDescription")
        Me.CheckBoxMonthafterDate.AccessibleName = resources.GetString("CheckBoxMonthafterDate.AccessibleName")
        Me.CheckBoxMonthafterDate.Anchor = CType(resources.GetObject("CheckBoxMonthafterDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMonthafterDate.Appearance = CType(resources.GetObject("CheckBoxMonthafterDate.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxMonthafterDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxMonthafterDate.BackgroundImage = CType(resources.GetObject("CheckBoxMonthafterDate.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxMonthafterDate.CheckAlign = CType(resources.GetObject("CheckBoxMonthafterDate.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMonthafterDate.Dock = CType(resources.GetObject("CheckBoxMonthafterDate.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxMonthafterDate.Enabled = CType(resources.GetObject("CheckBoxMonthafterDate.Enabled"), Boolean)
        Me.CheckBoxMonthafterDate.FlatStyle = CType(resources.GetObject("CheckBoxMonthafterDate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxMonthafterDate.Font = CType(resources.GetObject("CheckBoxMonthafterDate.Font"), System.Drawing.Font)
        Me.CheckBoxMonthafterDate.Image = CType(resources.GetObject("CheckBoxMonthafterDate.Image"), System.Drawing.Image)
        Me.CheckBoxMonthafterDate.ImageAlign = CType(resources.GetObject("CheckBoxMonthafterDate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMonthafterDate.ImageIndex = CType(resources.GetObject("CheckBoxMonthafterDate.ImageIndex"), Integer)
        Me.CheckBoxMonthafterDate.ImeMode = CType(resources.GetObject("CheckBoxMonthafterDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxMonthafterDate.Location = CType(resources.GetObject("CheckBoxMonthafterDate.Location"), System.Drawing.Point)
        Me.CheckBoxMonthafterDate.Name = "CheckBoxMonthafterDate"
        Me.CheckBoxMonthafterDate.RightToLeft = CType(resources.GetObject("CheckBoxMonthafterDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxMonthafterDate.Size = CType(resources.GetObject("CheckBoxMonthafterDate.Size"), System.Drawing.Size)
        Me.CheckBoxMonthafterDate.TabIndex = CType(resources.GetObject("CheckBoxMonthafterDate.TabIndex"), Integer)
        Me.CheckBoxMonthafterDate.Text = resources.GetString("CheckBoxMonthafterDate.Text")
        Me.CheckBoxMonthafterDate.TextAlign = CType(resources.GetObject("CheckBoxMonthafterDate.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMonthafterDate.Visible = CType(resources.GetObject("CheckBoxMonthafterDate.Visible"), Boolean)
        '
        'CheckBoxMontagStart
        '
        Me.CheckBoxMontagStart.AccessibleDescription = resources.GetString("CheckBoxMontagStart.AccessibleDescription")
        Me.CheckBoxMontagStart.AccessibleName = resources.GetString("CheckBoxMontagStart.AccessibleName")
        Me.CheckBoxMontagStart.Anchor = CType(resources.GetObject("CheckBoxMontagStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMontagStart.Appearance = CType(resources.GetObject("CheckBoxMontagStart.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxMontagStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxMontagStart.BackgroundImage = CType(resources.GetObject("CheckBoxMontagStart.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxMontagStart.CheckAlign = CType(resources.GetObject("CheckBoxMontagStart.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMontagStart.Dock = CType(resources.GetObject("CheckBoxMontagStart.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxMontagStart.Enabled = CType(resources.GetObject("CheckBoxMontagStart.Enabled"), Boolean)
        Me.CheckBoxMontagStart.FlatStyle = CType(resources.GetObject("CheckBoxMontagStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxMontagStart.Font = CType(resources.GetObject("CheckBoxMontagStart.Font"), System.Drawing.Font)
        Me.CheckBoxMontagStart.Image = CType(resources.GetObject("CheckBoxMontagStart.Image"), System.Drawing.Image)
        Me.CheckBoxMontagStart.ImageAlign = CType(resources.GetObject("CheckBoxMontagStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMontagStart.ImageIndex = CType(resources.GetObject("CheckBoxMontagStart.ImageIndex"), Integer)
        Me.CheckBoxMontagStart.ImeMode = CType(resources.GetObject("CheckBoxMontagStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxMontagStart.Location = CType(resources.GetObject("CheckBoxMontagStart.Location"), System.Drawing.Point)
        Me.CheckBoxMontagStart.Name = "CheckBoxMontagStart"
        Me.CheckBoxMontagStart.RightToLeft = CType(resources.GetObject("CheckBoxMontagStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxMontagStart.Size = CType(resources.GetObject("CheckBoxMontagStart.Size"), System.Drawing.Size)
        Me.CheckBoxMontagStart.TabIndex = CType(resources.GetObject("CheckBoxMontagStart.TabIndex"), Integer)
        Me.CheckBoxMontagStart.Text = resources.GetString("CheckBoxMontagStart.Text")
        Me.CheckBoxMontagStart.TextAlign = CType(resources.GetObject("CheckBoxMontagStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxMontagStart.Visible = CType(resources.GetObject("CheckBoxMontagStart.Visible"), Boolean)
        '
        'CheckBoxPoint
        '
        Me.CheckBoxPoint.AccessibleDescription = resources.GetString("CheckBoxPoint.AccessibleDescription")
        Me.CheckBoxPoint.AccessibleName = resources.GetString("CheckBoxPoint.AccessibleName")
        Me.CheckBoxPoint.Anchor = CType(resources.GetObject("CheckBoxPoint.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxPoint.Appearance = CType(resources.GetObject("CheckBoxPoint.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxPoint.BackgroundImage = CType(resources.GetObject("CheckBoxPoint.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxPoint.CheckAlign = CType(resources.GetObject("CheckBoxPoint.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxPoint.Dock = CType(resources.GetObject("CheckBoxPoint.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxPoint.Enabled = CType(resources.GetObject("CheckBoxPoint.Enabled"), Boolean)
        Me.CheckBoxPoint.FlatStyle = CType(resources.GetObject("CheckBoxPoint.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxPoint.Font = CType(resources.GetObject("CheckBoxPoint.Font"), System.Drawing.Font)
        Me.CheckBoxPoint.Image = CType(resources.GetObject("CheckBoxPoint.Image"), System.Drawing.Image)
        Me.CheckBoxPoint.ImageAlign = CType(resources.GetObject("CheckBoxPoint.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxPoint.ImageIndex = CType(resources.GetObject("CheckBoxPoint.ImageIndex"), Integer)
        Me.CheckBoxPoint.ImeMode = CType(resources.GetObject("CheckBoxPoint.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxPoint.Location = CType(resources.GetObject("CheckBoxPoint.Location"), System.Drawing.Point)
        Me.CheckBoxPoint.Name = "CheckBoxPoint"
        Me.CheckBoxPoint.RightToLeft = CType(resources.GetObject("CheckBoxPoint.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxPoint.Size = CType(resources.GetObject("CheckBoxPoint.Size"), System.Drawing.Size)
        Me.CheckBoxPoint.TabIndex = CType(resources.GetObject("CheckBoxPoint.TabIndex"), Integer)
        Me.CheckBoxPoint.Text = resources.GetString("CheckBoxPoint.Text")
        Me.CheckBoxPoint.TextAlign = CType(resources.GetObject("CheckBoxPoint.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxPoint.Visible = CType(resources.GetObject("CheckBoxPoint.Visible"), Boolean)
        '
        'NumericUpDownTextSpace
        '
        Me.NumericUpDownTextSpace.AccessibleDescription = resources.GetString("NumericUpDownTextSpace.AccessibleDescription")
        Me.NumericUpDownTextSpace.AccessibleName = resources.GetString("NumericUpDownTextSpace.AccessibleName")
        Me.NumericUpDownTextSpace.Anchor = CType(resources.GetObject("NumericUpDownTextSpace.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTextSpace.DecimalPlaces = 2
        Me.NumericUpDownTextSpace.Dock = CType(resources.GetObject("NumericUpDownTextSpace.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTextSpace.Enabled = CType(resources.GetObject("NumericUpDownTextSpace.Enabled"), Boolean)
        Me.NumericUpDownTextSpace.Font = CType(resources.GetObject("NumericUpDownTextSpace.Font"), System.Drawing.Font)
        Me.NumericUpDownTextSpace.ImeMode = CType(resources.GetObject("NumericUpDownTextSpace.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTextSpace.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownTextSpace.Location = CType(resources.GetObject("NumericUpDownTextSpace.Location"), System.Drawing.Point)
        Me.NumericUpDownTextSpace.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownTextSpace.Name = "NumericUpDownTextSpace"
        Me.NumericUpDownTextSpace.RightToLeft = CType(resources.GetObject("NumericUpDownTextSpace.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTextSpace.Size = CType(resources.GetObject("NumericUpDownTextSpace.Size"), System.Drawing.Size)
        Me.NumericUpDownTextSpace.TabIndex = CType(resources.GetObject("NumericUpDownTextSpace.TabIndex"), Integer)
        Me.NumericUpDownTextSpace.TextAlign = CType(resources.GetObject("NumericUpDownTextSpace.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTextSpace.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTextSpace.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTextSpace.UpDownAlign = CType(resources.GetObject("NumericUpDownTextSpace.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTextSpace.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownTextSpace.Visible = CType(resources.GetObject("NumericUpDownTextSpace.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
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
        'NumericUpDownTermRows
        '
        Me.NumericUpDownTermRows.AccessibleDescription = resources.GetString("NumericUpDownTermRows.AccessibleDescription")
        Me.NumericUpDownTermRows.AccessibleName = resources.GetString("NumericUpDownTermRows.AccessibleName")
        Me.NumericUpDownTermRows.Anchor = CType(resources.GetObject("NumericUpDownTermRows.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTermRows.Dock = CType(resources.GetObject("NumericUpDownTermRows.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownTermRows.Enabled = CType(resources.GetObject("NumericUpDownTermRows.Enabled"), Boolean)
        Me.NumericUpDownTermRows.Font = CType(resources.GetObject("NumericUpDownTermRows.Font"), System.Drawing.Font)
        Me.NumericUpDownTermRows.ImeMode = CType(resources.GetObject("NumericUpDownTermRows.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownTermRows.Location = CType(resources.GetObject("NumericUpDownTermRows.Location"), System.Drawing.Point)
        Me.NumericUpDownTermRows.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownTermRows.Name = "NumericUpDownTermRows"
        Me.NumericUpDownTermRows.RightToLeft = CType(resources.GetObject("NumericUpDownTermRows.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownTermRows.Size = CType(resources.GetObject("NumericUpDownTermRows.Size"), System.Drawing.Size)
        Me.NumericUpDownTermRows.TabIndex = CType(resources.GetObject("NumericUpDownTermRows.TabIndex"), Integer)
        Me.NumericUpDownTermRows.TextAlign = CType(resources.GetObject("NumericUpDownTermRows.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownTermRows.ThousandsSeparator = CType(resources.GetObject("NumericUpDownTermRows.ThousandsSeparator"), Boolean)
        Me.NumericUpDownTermRows.UpDownAlign = CType(resources.GetObject("NumericUpDownTermRows.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownTermRows.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownTermRows.Visible = CType(resources.GetObject("NumericUpDownTermRows.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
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
        'CheckBoxBlankFrames
        '
        Me.CheckBoxBlankFrames.AccessibleDescription = resources.GetString("CheckBoxBlankFrames.AccessibleDescription")
        Me.CheckBoxBlankFrames.AccessibleName = resources.GetString("CheckBoxBlankFrames.AccessibleName")
        Me.CheckBoxBlankFrames.Anchor = CType(resources.GetObject("CheckBoxBlankFrames.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBlankFrames.Appearance = CType(resources.GetObject("CheckBoxBlankFrames.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxBlankFrames.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxBlankFrames.BackgroundImage = CType(resources.GetObject("CheckBoxBlankFrames.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxBlankFrames.CheckAlign = CType(resources.GetObject("CheckBoxBlankFrames.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBlankFrames.Dock = CType(resources.GetObject("CheckBoxBlankFrames.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxBlankFrames.Enabled = CType(resources.GetObject("CheckBoxBlankFrames.Enabled"), Boolean)
        Me.CheckBoxBlankFrames.FlatStyle = CType(resources.GetObject("CheckBoxBlankFrames.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxBlankFrames.Font = CType(resources.GetObject("CheckBoxBlankFrames.Font"), System.Drawing.Font)
        Me.CheckBoxBlankFrames.Image = CType(resources.GetObject("CheckBoxBlankFrames.Image"), System.Drawing.Image)
        Me.CheckBoxBlankFrames.ImageAlign = CType(resources.GetObject("CheckBoxBlankFrames.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBlankFrames.ImageIndex = CType(resources.GetObject("CheckBoxBlankFrames.ImageIndex"), Integer)
        Me.CheckBoxBlankFrames.ImeMode = CType(resources.GetObject("CheckBoxBlankFrames.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxBlankFrames.Location = CType(resources.GetObject("CheckBoxBlankFrames.Location"), System.Drawing.Point)
        Me.CheckBoxBlankFrames.Name = "CheckBoxBlankFrames"
        Me.CheckBoxBlankFrames.RightToLeft = CType(resources.GetObject("CheckBoxBlankFrames.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxBlankFrames.Size = CType(resources.GetObject("CheckBoxBlankFrames.Size"), System.Drawing.Size)
        Me.CheckBoxBlankFrames.TabIndex = CType(resources.GetObject("CheckBoxBlankFrames.TabIndex"), Integer)
        Me.CheckBoxBlankFrames.Text = resources.GetString("CheckBoxBlankFrames.Text")
        Me.CheckBoxBlankFrames.TextAlign = CType(resources.GetObject("CheckBoxBlankFrames.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBlankFrames.Visible = CType(resources.GetObject("CheckBoxBlankFrames.Visible"), Boolean)
        '
        'CheckBoxTerminUnterDatum
        '
        Me.CheckBoxTerminUnterDatum.AccessibleDescription = resources.GetString("CheckBoxTerminUnterDatum.AccessibleDescription")
        Me.CheckBoxTerminUnterDatum.AccessibleName = resources.GetString("CheckBoxTerminUnterDatum.AccessibleName")
        Me.CheckBoxTerminUnterDatum.Anchor = CType(resources.GetObject("CheckBoxTerminUnterDatum.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTerminUnterDatum.Appearance = CType(resources.GetObject("CheckBoxTerminUnterDatum.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTerminUnterDatum.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxTerminUnterDatum.BackgroundImage = CType(resources.GetObject("CheckBoxTerminUnterDatum.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTerminUnterDatum.CheckAlign = CType(resources.GetObject("CheckBoxTerminUnterDatum.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTerminUnterDatum.Dock = CType(resources.GetObject("CheckBoxTerminUnterDatum.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTerminUnterDatum.Enabled = CType(resources.GetObject("CheckBoxTerminUnterDatum.Enabled"), Boolean)
        Me.CheckBoxTerminUnterDatum.FlatStyle = CType(resources.GetObject("CheckBoxTerminUnterDatum.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTerminUnterDatum.Font = CType(resources.GetObject("CheckBoxTerminUnterDatum.Font"), System.Drawing.Font)
        Me.CheckBoxTerminUnterDatum.Image = CType(resources.GetObject("CheckBoxTerminUnterDatum.Image"), System.Drawing.Image)
        Me.CheckBoxTerminUnterDatum.ImageAlign = CType(resources.GetObject("CheckBoxTerminUnterDatum.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTerminUnterDatum.ImageIndex = CType(resources.GetObject("CheckBoxTerminUnterDatum.ImageIndex"), Integer)
        Me.CheckBoxTerminUnterDatum.ImeMode = CType(resources.GetObject("CheckBoxTerminUnterDatum.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTerminUnterDatum.Location = CType(resources.GetObject("CheckBoxTerminUnterDatum.Location"), System.Drawing.Point)
        Me.CheckBoxTerminUnterDatum.Name = "CheckBoxTerminUnterDatum"
        Me.CheckBoxTerminUnterDatum.RightToLeft = CType(resources.GetObject("CheckBoxTerminUnterDatum.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxTerminUnterDatum.Size = CType(resources.GetObject("CheckBoxTerminUnterDatum.Size"), System.Drawing.Size)
        Me.CheckBoxTerminUnterDatum.TabIndex = CType(resources.GetObject("CheckBoxTerminUnterDatum.TabIndex"), Integer)
        Me.CheckBoxTerminUnterDatum.Text = resources.GetString("CheckBoxTerminUnterDatum.Text")
        Me.CheckBoxTerminUnterDatum.TextAlign = CType(resources.GetObject("CheckBoxTerminUnterDatum.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTerminUnterDatum.Visible = CType(resources.GetObject("CheckBoxTerminUnterDatum.Visible"), Boolean)
        '
        'CheckBoxWochentagUnterDatum
        '
        Me.CheckBoxWochentagUnterDatum.AccessibleDescription = resources.GetString("CheckBoxWochentagUnterDatum.AccessibleDescription")
        Me.CheckBoxWochentagUnterDatum.AccessibleName = resources.GetString("CheckBoxWochentagUnterDatum.AccessibleName")
        Me.CheckBoxWochentagUnterDatum.Anchor = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWochentagUnterDatum.Appearance = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxWochentagUnterDatum.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxWochentagUnterDatum.BackgroundImage = CType(resources.GetObject("CheckBoxWochentagUnterDatum.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxWochentagUnterDatum.CheckAlign = CType(resources.GetObject("CheckBoxWochentagUnterDatum.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWochentagUnterDatum.Dock = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxWochentagUnterDatum.Enabled = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Enabled"), Boolean)
        Me.CheckBoxWochentagUnterDatum.FlatStyle = CType(resources.GetObject("CheckBoxWochentagUnterDatum.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxWochentagUnterDatum.Font = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Font"), System.Drawing.Font)
        Me.CheckBoxWochentagUnterDatum.Image = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Image"), System.Drawing.Image)
        Me.CheckBoxWochentagUnterDatum.ImageAlign = CType(resources.GetObject("CheckBoxWochentagUnterDatum.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWochentagUnterDatum.ImageIndex = CType(resources.GetObject("CheckBoxWochentagUnterDatum.ImageIndex"), Integer)
        Me.CheckBoxWochentagUnterDatum.ImeMode = CType(resources.GetObject("CheckBoxWochentagUnterDatum.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxWochentagUnterDatum.Location = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Location"), System.Drawing.Point)
        Me.CheckBoxWochentagUnterDatum.Name = "CheckBoxWochentagUnterDatum"
        Me.CheckBoxWochentagUnterDatum.RightToLeft = CType(resources.GetObject("CheckBoxWochentagUnterDatum.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxWochentagUnterDatum.Size = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Size"), System.Drawing.Size)
        Me.CheckBoxWochentagUnterDatum.TabIndex = CType(resources.GetObject("CheckBoxWochentagUnterDatum.TabIndex"), Integer)
        Me.CheckBoxWochentagUnterDatum.Text = resources.GetString("CheckBoxWochentagUnterDatum.Text")
        Me.CheckBoxWochentagUnterDatum.TextAlign = CType(resources.GetObject("CheckBoxWochentagUnterDatum.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxWochentagUnterDatum.Visible = CType(resources.GetObject("CheckBoxWochentagUnterDatum.Visible"), Boolean)
        '
        'CheckBoxDatumObenNachUnten
        '
        Me.CheckBoxDatumObenNachUnten.AccessibleDescription = resources.GetString("CheckBoxDatumObenNachUnten.AccessibleDescription")
        Me.CheckBoxDatumObenNachUnten.AccessibleName = resources.GetString("CheckBoxDatumObenNachUnten.AccessibleName")
        Me.CheckBoxDatumObenNachUnten.Anchor = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDatumObenNachUnten.Appearance = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxDatumObenNachUnten.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CheckBoxDatumObenNachUnten.BackgroundImage = CType(resources.GetObject("CheckBoxDatumObenNachUnten.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxDatumObenNachUnten.CheckAlign = CType(resources.GetObject("CheckBoxDatumObenNachUnten.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDatumObenNachUnten.Dock = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxDatumObenNachUnten.Enabled = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Enabled"), Boolean)
        Me.CheckBoxDatumObenNachUnten.FlatStyle = CType(resources.GetObject("CheckBoxDatumObenNachUnten.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxDatumObenNachUnten.Font = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Font"), System.Drawing.Font)
        Me.CheckBoxDatumObenNachUnten.Image = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Image"), System.Drawing.Image)
        Me.CheckBoxDatumObenNachUnten.ImageAlign = CType(resources.GetObject("CheckBoxDatumObenNachUnten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDatumObenNachUnten.ImageIndex = CType(resources.GetObject("CheckBoxDatumObenNachUnten.ImageIndex"), Integer)
        Me.CheckBoxDatumObenNachUnten.ImeMode = CType(resources.GetObject("CheckBoxDatumObenNachUnten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxDatumObenNachUnten.Location = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Location"), System.Drawing.Point)
        Me.CheckBoxDatumObenNachUnten.Name = "CheckBoxDatumObenNachUnten"
        Me.CheckBoxDatumObenNachUnten.RightToLeft = CType(resources.GetObject("CheckBoxDatumObenNachUnten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxDatumObenNachUnten.Size = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Size"), System.Drawing.Size)
        Me.CheckBoxDatumObenNachUnten.TabIndex = CType(resources.GetObject("CheckBoxDatumObenNachUnten.TabIndex"), Integer)
        Me.CheckBoxDatumObenNachUnten.Text = resources.GetString("CheckBoxDatumObenNachUnten.Text")
        Me.CheckBoxDatumObenNachUnten.TextAlign = CType(resources.GetObject("CheckBoxDatumObenNachUnten.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDatumObenNachUnten.Visible = CType(resources.GetObject("CheckBoxDatumObenNachUnten.Visible"), Boolean)
        '
        'NumericUpDownKalDateSpalten
        '
        Me.NumericUpDownKalDateSpalten.AccessibleDescription = resources.GetString("NumericUpDownKalDateSpalten.AccessibleDescription")
        Me.NumericUpDownKalDateSpalten.AccessibleName = resources.GetString("NumericUpDownKalDateSpalten.AccessibleName")
        Me.NumericUpDownKalDateSpalten.Anchor = CType(resources.GetObject("NumericUpDownKalDateSpalten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKalDateSpalten.Dock = CType(resources.GetObject("NumericUpDownKalDateSpalten.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownKalDateSpalten.Enabled = CType(resources.GetObject("NumericUpDownKalDateSpalten.Enabled"), Boolean)
        Me.NumericUpDownKalDateSpalten.Font = CType(resources.GetObject("NumericUpDownKalDateSpalten.Font"), System.Drawing.Font)
        Me.NumericUpDownKalDateSpalten.ImeMode = CType(resources.GetObject("NumericUpDownKalDateSpalten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownKalDateSpalten.Location = CType(resources.GetObject("NumericUpDownKalDateSpalten.Location"), System.Drawing.Point)
        Me.NumericUpDownKalDateSpalten.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownKalDateSpalten.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalDateSpalten.Name = "NumericUpDownKalDateSpalten"
        Me.NumericUpDownKalDateSpalten.RightToLeft = CType(resources.GetObject("NumericUpDownKalDateSpalten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownKalDateSpalten.Size = CType(resources.GetObject("NumericUpDownKalDateSpalten.Size"), System.Drawing.Size)
        Me.NumericUpDownKalDateSpalten.TabIndex = CType(resources.GetObject("NumericUpDownKalDateSpalten.TabIndex"), Integer)
        Me.NumericUpDownKalDateSpalten.TextAlign = CType(resources.GetObject("NumericUpDownKalDateSpalten.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownKalDateSpalten.ThousandsSeparator = CType(resources.GetObject("NumericUpDownKalDateSpalten.ThousandsSeparator"), Boolean)
        Me.NumericUpDownKalDateSpalten.UpDownAlign = CType(resources.GetObject("NumericUpDownKalDateSpalten.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownKalDateSpalten.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalDateSpalten.Visible = CType(resources.GetObject("NumericUpDownKalDateSpalten.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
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
        'RadioButton2
        '
        Me.RadioButton2.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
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
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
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
        Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
        Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'NumericUpDownKalMonatY
        '
        Me.NumericUpDownKalMonatY.AccessibleDescription = resources.GetString("NumericUpDownKalMonatY.AccessibleDescription")
        Me.NumericUpDownKalMonatY.AccessibleName = resources.GetString("NumericUpDownKalMonatY.AccessibleName")
        Me.NumericUpDownKalMonatY.Anchor = CType(resources.GetObject("NumericUpDownKalMonatY.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKalMonatY.Dock = CType(resources.GetObject("NumericUpDownKalMonatY.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownKalMonatY.Enabled = CType(resources.GetObject("NumericUpDownKalMonatY.Enabled"), Boolean)
        Me.NumericUpDownKalMonatY.Font = CType(resources.GetObject("NumericUpDownKalMonatY.Font"), System.Drawing.Font)
        Me.NumericUpDownKalMonatY.ImeMode = CType(resources.GetObject("NumericUpDownKalMonatY.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownKalMonatY.Location = CType(resources.GetObject("NumericUpDownKalMonatY.Location"), System.Drawing.Point)
        Me.NumericUpDownKalMonatY.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDownKalMonatY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalMonatY.Name = "NumericUpDownKalMonatY"
        Me.NumericUpDownKalMonatY.RightToLeft = CType(resources.GetObject("NumericUpDownKalMonatY.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownKalMonatY.Size = CType(resources.GetObject("NumericUpDownKalMonatY.Size"), System.Drawing.Size)
        Me.NumericUpDownKalMonatY.TabIndex = CType(resources.GetObject("NumericUpDownKalMonatY.TabIndex"), Integer)
        Me.NumericUpDownKalMonatY.TextAlign = CType(resources.GetObject("NumericUpDownKalMonatY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownKalMonatY.ThousandsSeparator = CType(resources.GetObject("NumericUpDownKalMonatY.ThousandsSeparator"), Boolean)
        Me.NumericUpDownKalMonatY.UpDownAlign = CType(resources.GetObject("NumericUpDownKalMonatY.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownKalMonatY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalMonatY.Visible = CType(resources.GetObject("NumericUpDownKalMonatY.Visible"), Boolean)
        '
        'Label29
        '
        Me.Label29.AccessibleDescription = resources.GetString("Label29.AccessibleDescription")
        Me.Label29.AccessibleName = resources.GetString("Label29.AccessibleName")
        Me.Label29.Anchor = CType(resources.GetObject("Label29.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = CType(resources.GetObject("Label29.AutoSize"), Boolean)
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Dock = CType(resources.GetObject("Label29.Dock"), System.Windows.Forms.DockStyle)
        Me.Label29.Enabled = CType(resources.GetObject("Label29.Enabled"), Boolean)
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
        'NumericUpDownKalMonatX
        '
        Me.NumericUpDownKalMonatX.AccessibleDescription = resources.GetString("NumericUpDownKalMonatX.AccessibleDescription")
        Me.NumericUpDownKalMonatX.AccessibleName = resources.GetString("NumericUpDownKalMonatX.AccessibleName")
        Me.NumericUpDownKalMonatX.Anchor = CType(resources.GetObject("NumericUpDownKalMonatX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKalMonatX.Dock = CType(resources.GetObject("NumericUpDownKalMonatX.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownKalMonatX.Enabled = CType(resources.GetObject("NumericUpDownKalMonatX.Enabled"), Boolean)
        Me.NumericUpDownKalMonatX.Font = CType(resources.GetObject("NumericUpDownKalMonatX.Font"), System.Drawing.Font)
        Me.NumericUpDownKalMonatX.ImeMode = CType(resources.GetObject("NumericUpDownKalMonatX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownKalMonatX.Location = CType(resources.GetObject("NumericUpDownKalMonatX.Location"), System.Drawing.Point)
        Me.NumericUpDownKalMonatX.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDownKalMonatX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalMonatX.Name = "NumericUpDownKalMonatX"
        Me.NumericUpDownKalMonatX.RightToLeft = CType(resources.GetObject("NumericUpDownKalMonatX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownKalMonatX.Size = CType(resources.GetObject("NumericUpDownKalMonatX.Size"), System.Drawing.Size)
        Me.NumericUpDownKalMonatX.TabIndex = CType(resources.GetObject("NumericUpDownKalMonatX.TabIndex"), Integer)
        Me.NumericUpDownKalMonatX.TextAlign = CType(resources.GetObject("NumericUpDownKalMonatX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownKalMonatX.ThousandsSeparator = CType(resources.GetObject("NumericUpDownKalMonatX.ThousandsSeparator"), Boolean)
        Me.NumericUpDownKalMonatX.UpDownAlign = CType(resources.GetObject("NumericUpDownKalMonatX.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownKalMonatX.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalMonatX.Visible = CType(resources.GetObject("NumericUpDownKalMonatX.Visible"), Boolean)
        '
        'LabelMonthColums
        '
        Me.LabelMonthColums.AccessibleDescription = resources.GetString("LabelMonthColums.AccessibleDescription")
        Me.LabelMonthColums.AccessibleName = resources.GetString("LabelMonthColums.AccessibleName")
        Me.LabelMonthColums.Anchor = CType(resources.GetObject("LabelMonthColums.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelMonthColums.AutoSize = CType(resources.GetObject("LabelMonthColums.AutoSize"), Boolean)
        Me.LabelMonthColums.BackColor = System.Drawing.Color.Transparent
        Me.LabelMonthColums.Dock = CType(resources.GetObject("LabelMonthColums.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelMonthColums.Enabled = CType(resources.GetObject("LabelMonthColums.Enabled"), Boolean)
        Me.LabelMonthColums.Font = CType(resources.GetObject("LabelMonthColums.Font"), System.Drawing.Font)
        Me.LabelMonthColums.Image = CType(resources.GetObject("LabelMonthColums.Image"), System.Drawing.Image)
        Me.LabelMonthColums.ImageAlign = CType(resources.GetObject("LabelMonthColums.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelMonthColums.ImageIndex = CType(resources.GetObject("LabelMonthColums.ImageIndex"), Integer)
        Me.LabelMonthColums.ImeMode = CType(resources.GetObject("LabelMonthColums.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelMonthColums.Location = CType(resources.GetObject("LabelMonthColums.Location"), System.Drawing.Point)
        Me.LabelMonthColums.Name = "LabelMonthColums"
        Me.LabelMonthColums.RightToLeft = CType(resources.GetObject("LabelMonthColums.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelMonthColums.Size = CType(resources.GetObject("LabelMonthColums.Size"), System.Drawing.Size)
        Me.LabelMonthColums.TabIndex = CType(resources.GetObject("LabelMonthColums.TabIndex"), Integer)
        Me.LabelMonthColums.Text = resources.GetString("LabelMonthColums.Text")
        Me.LabelMonthColums.TextAlign = CType(resources.GetObject("LabelMonthColums.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelMonthColums.Visible = CType(resources.GetObject("LabelMonthColums.Visible"), Boolean)
        '
        'NumericUpDownKalMonatStart
        '
        Me.NumericUpDownKalMonatStart.AccessibleDescription = resources.GetString("NumericUpDownKalMonatStart.AccessibleDescription")
        Me.NumericUpDownKalMonatStart.AccessibleName = resources.GetString("NumericUpDownKalMonatStart.AccessibleName")
        Me.NumericUpDownKalMonatStart.Anchor = CType(resources.GetObject("NumericUpDownKalMonatStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKalMonatStart.Dock = CType(resources.GetObject("NumericUpDownKalMonatStart.Dock"), System.Windows.Forms.DockStyle)
        Me.NumericUpDownKalMonatStart.Enabled = CType(resources.GetObject("NumericUpDownKalMonatStart.Enabled"), Boolean)
        Me.NumericUpDownKalMonatStart.Font = CType(resources.GetObject("NumericUpDownKalMonatStart.Font"), System.Drawing.Font)
        Me.NumericUpDownKalMonatStart.ImeMode = CType(resources.GetObject("NumericUpDownKalMonatStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NumericUpDownKalMonatStart.Location = CType(resources.GetObject("NumericUpDownKalMonatStart.Location"), System.Drawing.Point)
        Me.NumericUpDownKalMonatStart.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDownKalMonatStart.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalMonatStart.Name = "NumericUpDownKalMonatStart"
        Me.NumericUpDownKalMonatStart.RightToLeft = CType(resources.GetObject("NumericUpDownKalMonatStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NumericUpDownKalMonatStart.Size = CType(resources.GetObject("NumericUpDownKalMonatStart.Size"), System.Drawing.Size)
        Me.NumericUpDownKalMonatStart.TabIndex = CType(resources.GetObject("NumericUpDownKalMonatStart.TabIndex"), Integer)
        Me.NumericUpDownKalMonatStart.TextAlign = CType(resources.GetObject("NumericUpDownKalMonatStart.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDownKalMonatStart.ThousandsSeparator = CType(resources.GetObject("NumericUpDownKalMonatStart.ThousandsSeparator"), Boolean)
        Me.NumericUpDownKalMonatStart.UpDownAlign = CType(resources.GetObject("NumericUpDownKalMonatStart.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NumericUpDownKalMonatStart.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownKalMonatStart.Visible = CType(resources.GetObject("NumericUpDownKalMonatStart.Visible"), Boolean)
        '
        'LabelFirstMonth
        '
        Me.LabelFirstMonth.AccessibleDescription = resources.GetString("LabelFirstMonth.AccessibleDescription")
        Me.LabelFirstMonth.AccessibleName = resources.GetString("LabelFirstMonth.AccessibleName")
        Me.LabelFirstMonth.Anchor = CType(resources.GetObject("LabelFirstMonth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelFirstMonth.AutoSize = CType(resources.GetObject("LabelFirstMonth.AutoSize"), Boolean)
        Me.LabelFirstMonth.BackColor = System.Drawing.Color.Transparent
        Me.LabelFirstMonth.Dock = CType(resources.GetObject("LabelFirstMonth.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelFirstMonth.Enabled = CType(resources.GetObject("LabelFirstMonth.Enabled"), Boolean)
        Me.LabelFirstMonth.Font = CType(resources.GetObject("LabelFirstMonth.Font"), System.Drawing.Font)
        Me.LabelFirstMonth.Image = CType(resources.GetObject("LabelFirstMonth.Image"), System.Drawing.Image)
        Me.LabelFirstMonth.ImageAlign = CType(resources.GetObject("LabelFirstMonth.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelFirstMonth.ImageIndex = CType(resources.GetObject("LabelFirstMonth.ImageIndex"), Integer)
        Me.LabelFirstMonth.ImeMode = CType(resources.GetObject("LabelFirstMonth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelFirstMonth.Location = CType(resources.GetObject("LabelFirstMonth.Location"), System.Drawing.Point)
        Me.LabelFirstMonth.Name = "LabelFirstMonth"
        Me.LabelFirstMonth.RightToLeft = CType(resources.GetObject("LabelFirstMonth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelFirstMonth.Size = CType(resources.GetObject("LabelFirstMonth.Size"), System.Drawing.Size)
        Me.LabelFirstMonth.TabIndex = CType(resources.GetObject("LabelFirstMonth.TabIndex"), Integer)
        Me.LabelFirstMonth.Text = resources.GetString("LabelFirstMonth.Text")
        Me.LabelFirstMonth.TextAlign = CType(resources.GetObject("LabelFirstMonth.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelFirstMonth.Visible = CType(resources.GetObject("LabelFirstMonth.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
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
        'FrmEinstKalender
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
        Me.Controls.Add(Me.GroupBox5)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmEinstKalender"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.NumericUpDownLenWeekday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTextSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTermRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKalDateSpalten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKalMonatY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKalMonatX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKalMonatStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownKalMonatY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownKalMonatX As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownKalMonatStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownKalDateSpalten As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxDatumObenNachUnten As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxWochentagUnterDatum As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTerminUnterDatum As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBlankFrames As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTermRows As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTextSpace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPoint As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMontagStart As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMonthafterDate As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMonthColums As System.Windows.Forms.Label
    Friend WithEvents LabelFirstMonth As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLenWeekday As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxYearAfterMonth As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTermOrHoliday As System.Windows.Forms.CheckBox
End Class
