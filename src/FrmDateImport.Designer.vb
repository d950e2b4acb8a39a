<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmDateImport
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
    Friend WithEvents ListBoxImport As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxDatabase As System.Windows.Forms.ListBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
    Friend WithEvents CheckBoxCaption As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmDateImport))
        Me.ListBoxImport = New System.Windows.Forms.ListBox
        Me.ListBoxDatabase = New System.Windows.Forms.ListBox
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.CheckBoxCaption = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ListBoxImport
        '
        Me.ListBoxImport.AccessibleDescription = resources.GetString("ListBoxImport.AccessibleDescription")
        Me.ListBoxImport.AccessibleName = resources.GetString("ListBoxImport.AccessibleName")
        Me.ListBoxImport.Anchor = CType(resources.GetObject("ListBoxImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxImport.BackgroundImage = CType(resources.GetObject("ListBoxImport.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxImport.ColumnWidth = CType(resources.GetObject("ListBoxImport.ColumnWidth"), Integer)
        Me.ListBoxImport.Dock = CType(resources.GetObject("ListBoxImport.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxImport.Enabled = CType(resources.GetObject("ListBoxImport.Enabled"), Boolean)
        Me.ListBoxImport.Font = CType(resources.GetObject("ListBoxImport.Font"), System.Drawing.Font)
        Me.ListBoxImport.HorizontalExtent = CType(resources.GetObject("ListBoxImport.HorizontalExtent"), Integer)
        Me.ListBoxImport.HorizontalScrollbar = CType(resources.GetObject("ListBoxImport.HorizontalScrollbar"), Boolean)
        Me.ListBoxImport.ImeMode = CType(resources.GetObject("ListBoxImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxImport.IntegralHeight = CType(resources.GetObject("ListBoxImport.IntegralHeight"), Boolean)
        Me.ListBoxImport.ItemHeight = CType(resources.GetObject("ListBoxImport.ItemHeight"), Integer)
        Me.ListBoxImport.Location = CType(resources.GetObject("ListBoxImport.Location"), System.Drawing.Point)
        Me.ListBoxImport.Name = "ListBoxImport"
        Me.ListBoxImport.RightToLeft = CType(resources.GetObject("ListBoxImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxImport.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxImport.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxImport.Size = CType(resources.GetObject("ListBoxImport.Size"), System.Drawing.Size)
        Me.ListBoxImport.TabIndex = CType(resources.GetObject("ListBoxImport.TabIndex"), Integer)
        Me.ListBoxImport.Visible = CType(resources.GetObject("ListBoxImport.Visible"), Boolean)
        '
        'ListBoxDatabase
        '
        Me.ListBoxDatabase.AccessibleDescription = resources.GetString("ListBoxDatabase.AccessibleDescription")
        Me.ListBoxDatabase.AccessibleName = resources.GetString("ListBoxDatabase.AccessibleName")
        Me.ListBoxDatabase.Anchor = CType(resources.GetObject("ListBoxDatabase.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxDatabase.BackgroundImage = CType(resources.GetObject("ListBoxDatabase.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxDatabase.ColumnWidth = CType(resources.GetObject("ListBoxDatabase.ColumnWidth"), Integer)
        Me.ListBoxDatabase.Dock = CType(resources.GetObject("ListBoxDatabase.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxDatabase.Enabled = CType(resources.GetObject("ListBoxDatabase.Enabled"), Boolean)
        Me.ListBoxDatabase.Font = CType(resources.GetObject("ListBoxDatabase.Font"), System.Drawing.Font)
        Me.ListBoxDatabase.HorizontalExtent = CType(resources.GetObject("ListBoxDatabase.HorizontalExtent"), Integer)
        Me.ListBoxDatabase.HorizontalScrollbar = CType(resources.GetObject("ListBoxDatabase.HorizontalScrollbar"), Boolean)
        Me.ListBoxDatabase.ImeMode = CType(resources.GetObject("ListBoxDatabase.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxDatabase.IntegralHeight = CType(resources.GetObject("ListBoxDatabase.IntegralHeight"), Boolean)
        Me.ListBoxDatabase.ItemHeight = CType(resources.GetObject("ListBoxDatabase.ItemHeight"), Integer)
        Me.ListBoxDatabase.Location = CType(resources.GetObject("ListBoxDatabase.Location"), System.Drawing.Point)
        Me.ListBoxDatabase.Name = "ListBoxDatabase"
        Me.ListBoxDatabase.RightToLeft = CType(resources.GetObject("ListBoxDatabase.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxDatabase.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxDatabase.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxDatabase.Size = CType(resources.GetObject("ListBoxDatabase.Size"), System.Drawing.Size)
        Me.ListBoxDatabase.TabIndex = CType(resources.GetObject("ListBoxDatabase.TabIndex"), Integer)
        Me.ListBoxDatabase.Visible = CType(resources.GetObject("ListBoxDatabase.Visible"), Boolean)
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
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.AccessibleDescription = resources.GetString("ButtonAbbruch.AccessibleDescription")
        Me.ButtonAbbruch.AccessibleName = resources.GetString("ButtonAbbruch.AccessibleName")
        Me.ButtonAbbruch.Anchor = CType(resources.GetObject("ButtonAbbruch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonAbbruch.BackgroundImage = CType(resources.GetObject("ButtonAbbruch.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'CheckBoxCaption
        '
        Me.CheckBoxCaption.AccessibleDescription = resources.GetString("CheckBoxCaption.AccessibleDescription")
        Me.CheckBoxCaption.AccessibleName = resources.GetString("CheckBoxCaption.AccessibleName")
        Me.CheckBoxCaption.Anchor = CType(resources.GetObject("CheckBoxCaption.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxCaption.Appearance = CType(resources.GetObject("CheckBoxCaption.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxCaption.BackgroundImage = CType(resources.GetObject("CheckBoxCaption.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxCaption.CheckAlign = CType(resources.GetObject("CheckBoxCaption.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxCaption.Dock = CType(resources.GetObject("CheckBoxCaption.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxCaption.Enabled = CType(resources.GetObject("CheckBoxCaption.Enabled"), Boolean)
        Me.CheckBoxCaption.FlatStyle = CType(resources.GetObject("CheckBoxCaption.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxCaption.Font = CType(resources.GetObject("CheckBoxCaption.Font"), System.Drawing.Font)
        Me.CheckBoxCaption.Image = CType(resources.GetObject("CheckBoxCaption.Image"), System.Drawing.Image)
        Me.CheckBoxCaption.ImageAlign = CType(resources.GetObject("CheckBoxCaption.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxCaption.ImageIndex = CType(resources.GetObject("CheckBoxCaption.ImageIndex"), Integer)
        Me.CheckBoxCaption.ImeMode = CType(resources.GetObject("CheckBoxCaption.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxCaption.Location = CType(resources.GetObject("CheckBoxCaption.Location"), System.Drawing.Point)
        Me.CheckBoxCaption.Name = "CheckBoxCaption"
        Me.CheckBoxCaption.RightToLeft = CType(resources.GetObject("CheckBoxCaption.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxCaption.Size = CType(resources.GetObject("CheckBoxCaption.Size"), System.Drawing.Size)
        Me.CheckBoxCaption.TabIndex = CType(resources.GetObject("CheckBoxCaption.TabIndex"), Integer)
        Me.CheckBoxCaption.Text = resources.GetString("CheckBoxCaption.Text")
        Me.CheckBoxCaption.TextAlign = CType(resources.GetObject("CheckBoxCaption.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxCaption.Visible = CType(resources.GetObject("CheckBoxCaption.Visible"), Boolean)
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
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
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
        'FrmDateImport
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBoxCaption)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ListBoxDatabase)
        Me.Controls.Add(Me.ListBoxImport)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FrmDateImport"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
