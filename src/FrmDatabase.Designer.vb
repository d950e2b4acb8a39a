Partial Public Class FrmDatabase
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ' Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents DataGridDatabase As System.Windows.Forms.DataGrid
    Friend WithEvents DataViewDatabase As System.Data.DataView
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmDatabase))
        Me.DataGridDatabase = New System.Windows.Forms.DataGrid()
        Me.DataViewDatabase = New System.Data.DataView()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemLoad = New System.Windows.Forms.MenuItem()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItemImport = New System.Windows.Forms.MenuItem()
        Me.MenuItemExport = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItemClear = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItemExit = New System.Windows.Forms.MenuItem()
        Me.MenuItemDataCaption = New System.Windows.Forms.MenuItem()
        Me.MenuItemDataCaptionEdit = New System.Windows.Forms.MenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DataGridDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridDatabase
        '
        Me.DataGridDatabase.AccessibleDescription = resources.GetString("DataGridDatabase.AccessibleDescription")
        Me.DataGridDatabase.AccessibleName = resources.GetString("DataGridDatabase.AccessibleName")
        Me.DataGridDatabase.Anchor = CType(resources.GetObject("DataGridDatabase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DataGridDatabase.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridDatabase.BackgroundColor = System.Drawing.Color.LightSlateGray
        Me.DataGridDatabase.BackgroundImage = CType(resources.GetObject("DataGridDatabase.BackgroundImage"), System.Drawing.Image)
        Me.DataGridDatabase.CaptionBackColor = System.Drawing.Color.RoyalBlue
        Me.DataGridDatabase.CaptionFont = CType(resources.GetObject("DataGridDatabase.CaptionFont"), System.Drawing.Font)
        Me.DataGridDatabase.CaptionText = resources.GetString("DataGridDatabase.CaptionText")
        Me.DataGridDatabase.CaptionVisible = False
        Me.DataGridDatabase.DataMember = ""
        Me.DataGridDatabase.DataSource = Me.DataViewDatabase
        Me.DataGridDatabase.Dock = CType(resources.GetObject("DataGridDatabase.Dock"), System.Windows.Forms.DockStyle)
        Me.DataGridDatabase.Enabled = CType(resources.GetObject("DataGridDatabase.Enabled"), Boolean)
        Me.DataGridDatabase.Font = CType(resources.GetObject("DataGridDatabase.Font"), System.Drawing.Font)
        Me.DataGridDatabase.GridLineColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.DataGridDatabase.HeaderBackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.DataGridDatabase.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDatabase.ImeMode = CType(resources.GetObject("DataGridDatabase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DataGridDatabase.Location = CType(resources.GetObject("DataGridDatabase.Location"), System.Drawing.Point)
        Me.DataGridDatabase.Name = "DataGridDatabase"
        Me.DataGridDatabase.RightToLeft = CType(resources.GetObject("DataGridDatabase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DataGridDatabase.Size = CType(resources.GetObject("DataGridDatabase.Size"), System.Drawing.Size)
        Me.DataGridDatabase.TabIndex = CType(resources.GetObject("DataGridDatabase.TabIndex"), Integer)
        Me.DataGridDatabase.Visible = CType(resources.GetObject("DataGridDatabase.Visible"), Boolean)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFile, Me.MenuItemDataCaption})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItemFile
        '
        Me.MenuItemFile.Enabled = CType(resources.GetObject("MenuItemFile.Enabled"), Boolean)
        Me.MenuItemFile.Index = 0
        Me.MenuItemFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemLoad, Me.MenuItemSave, Me.MenuItemImport, Me.MenuItemExport, Me.MenuItem1, Me.MenuItemClear, Me.MenuItem5, Me.MenuItemExit})
        Me.MenuItemFile.Shortcut = CType(resources.GetObject("MenuItemFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemFile.ShowShortcut = CType(resources.GetObject("MenuItemFile.ShowShortcut"), Boolean)
        Me.MenuItemFile.Text = resources.GetString("MenuItemFile.Text")
        Me.MenuItemFile.Visible = CType(resources.GetObject("MenuItemFile.Visible"), Boolean)
        '
        'MenuItemLoad
        '
        Me.MenuItemLoad.Enabled = CType(resources.GetObject("MenuItemLoad.Enabled"), Boolean)
        Me.MenuItemLoad.Index = 0
        Me.MenuItemLoad.Shortcut = CType(resources.GetObject("MenuItemLoad.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemLoad.ShowShortcut = CType(resources.GetObject("MenuItemLoad.ShowShortcut"), Boolean)
        Me.MenuItemLoad.Text = resources.GetString("MenuItemLoad.Text")
        Me.MenuItemLoad.Visible = CType(resources.GetObject("MenuItemLoad.Visible"), Boolean)
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Enabled = CType(resources.GetObject("MenuItemSave.Enabled"), Boolean)
        Me.MenuItemSave.Index = 1
        Me.MenuItemSave.Shortcut = CType(resources.GetObject("MenuItemSave.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSave.ShowShortcut = CType(resources.GetObject("MenuItemSave.ShowShortcut"), Boolean)
        Me.MenuItemSave.Text = resources.GetString("MenuItemSave.Text")
        Me.MenuItemSave.Visible = CType(resources.GetObject("MenuItemSave.Visible"), Boolean)
        '
        'MenuItemImport
        '
        Me.MenuItemImport.Enabled = CType(resources.GetObject("MenuItemImport.Enabled"), Boolean)
        Me.MenuItemImport.Index = 2
        Me.MenuItemImport.Shortcut = CType(resources.GetObject("MenuItemImport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemImport.ShowShortcut = CType(resources.GetObject("MenuItemImport.ShowShortcut"), Boolean)
        Me.MenuItemImport.Text = resources.GetString("MenuItemImport.Text")
        Me.MenuItemImport.Visible = CType(resources.GetObject("MenuItemImport.Visible"), Boolean)
        '
        'MenuItemExport
        '
        Me.MenuItemExport.Enabled = CType(resources.GetObject("MenuItemExport.Enabled"), Boolean)
        Me.MenuItemExport.Index = 3
        Me.MenuItemExport.Shortcut = CType(resources.GetObject("MenuItemExport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemExport.ShowShortcut = CType(resources.GetObject("MenuItemExport.ShowShortcut"), Boolean)
        Me.MenuItemExport.Text = resources.GetString("MenuItemExport.Text")
        Me.MenuItemExport.Visible = CType(resources.GetObject("MenuItemExport.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 4
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItemClear
        '
        Me.MenuItemClear.Enabled = CType(resources.GetObject("MenuItemClear.Enabled"), Boolean)
        Me.MenuItemClear.Index = 5
        Me.MenuItemClear.Shortcut = CType(resources.GetObject("MenuItemClear.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemClear.ShowShortcut = CType(resources.GetObject("MenuItemClear.ShowShortcut"), Boolean)
        Me.MenuItemClear.Text = resources.GetString("MenuItemClear.Text")
        Me.MenuItemClear.Visible = CType(resources.GetObject("MenuItemClear.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 6
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Enabled = CType(resources.GetObject("MenuItemExit.Enabled"), Boolean)
        Me.MenuItemExit.Index = 7
        Me.MenuItemExit.Shortcut = CType(resources.GetObject("MenuItemExit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemExit.ShowShortcut = CType(resources.GetObject("MenuItemExit.ShowShortcut"), Boolean)
        Me.MenuItemExit.Text = resources.GetString("MenuItemExit.Text")
        Me.MenuItemExit.Visible = CType(resources.GetObject("MenuItemExit.Visible"), Boolean)
        '
        'MenuItemDataCaption
        '
        Me.MenuItemDataCaption.Enabled = CType(resources.GetObject("MenuItemDataCaption.Enabled"), Boolean)
        Me.MenuItemDataCaption.Index = 1
        Me.MenuItemDataCaption.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemDataCaptionEdit})
        Me.MenuItemDataCaption.Shortcut = CType(resources.GetObject("MenuItemDataCaption.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDataCaption.ShowShortcut = CType(resources.GetObject("MenuItemDataCaption.ShowShortcut"), Boolean)
        Me.MenuItemDataCaption.Text = resources.GetString("MenuItemDataCaption.Text")
        Me.MenuItemDataCaption.Visible = CType(resources.GetObject("MenuItemDataCaption.Visible"), Boolean)
        '
        'MenuItemDataCaptionEdit
        '
        Me.MenuItemDataCaptionEdit.Enabled = CType(resources.GetObject("MenuItemDataCaptionEdit.Enabled"), Boolean)
        Me.MenuItemDataCaptionEdit.Index = 0
        Me.MenuItemDataCaptionEdit.Shortcut = CType(resources.GetObject("MenuItemDataCaptionEdit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDataCaptionEdit.ShowShortcut = CType(resources.GetObject("MenuItemDataCaptionEdit.ShowShortcut"), Boolean)
        Me.MenuItemDataCaptionEdit.Text = resources.GetString("MenuItemDataCaptionEdit.Text")
        Me.MenuItemDataCaptionEdit.Visible = CType(resources.GetObject("MenuItemDataCaptionEdit.Visible"), Boolean)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = resources.GetString("SaveFileDialog1.Filter")
        Me.SaveFileDialog1.Title = resources.GetString("SaveFileDialog1.Title")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = resources.GetString("OpenFileDialog1.Filter")
        Me.OpenFileDialog1.Title = resources.GetString("OpenFileDialog1.Title")
        '
        'FrmDatabase
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.DataGridDatabase)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmDatabase"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.DataGridDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDataCaptionEdit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemImport As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDataCaption As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuItemClear As System.Windows.Forms.MenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItemFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExport As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLoad As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExit As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
End Class
