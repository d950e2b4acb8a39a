#Region "Imports"

Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Web.Mail
Imports System.Diagnostics
Imports System.Text
Imports System.Xml.XPath
Imports Microsoft.Office.Interop
Imports System.Security.Cryptography
Imports System.Math

#End Region

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Me.ButtonAktualisieren.Font = CType(resources.GetObject("ButtonAktualisieren.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.ButtonAktualisieren, resources.GetString("ButtonAktualisieren.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.ButtonAktualisieren, CType(resources.GetObject("ButtonAktualisieren.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ButtonAktualisieren, resources.GetString("ButtonAktualisieren.HelpString"))
        Me.ButtonAktualisieren.Image = CType(resources.GetObject("ButtonAktualisieren.Image"), System.Drawing.Image)
        Me.ButtonAktualisieren.ImageAlign = CType(resources.GetObject("ButtonAktualisieren.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonAktualisieren.ImageIndex = CType(resources.GetObject("ButtonAktualisieren.ImageIndex"), Integer)
        Me.ButtonAktualisieren.ImeMode = CType(resources.GetObject("ButtonAktualisieren.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonAktualisieren.Location = CType(resources.GetObject("ButtonAktualisieren.Location"), System.Drawing.Point)
        Me.ButtonAktualisieren.Name = "ButtonAktualisieren"
        Me.ButtonAktualisieren.RightToLeft = CType(resources.GetObject("ButtonAktualisieren.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.ButtonAktualisieren, CType(resources.GetObject("ButtonAktualisieren.ShowHelp"), Boolean))
        Me.ButtonAktualisieren.Size = CType(resources.GetObject("ButtonAktualisieren.Size"), System.Drawing.Size)
        Me.ButtonAktualisieren.TabIndex = CType(resources.GetObject("ButtonAktualisieren.TabIndex"), Integer)
        Me.ButtonAktualisieren.Text = resources.GetString("ButtonAktualisieren.Text")
        Me.ButtonAktualisieren.TextAlign = CType(resources.GetObject("ButtonAktualisieren.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonAktualisieren.Visible = CType(resources.GetObject("ButtonAktualisieren.Visible"), Boolean)
        '
        'LinkLabelTermineExport
        '
        Me.LinkLabelTermineExport.AccessibleDescription = resources.GetString("LinkLabelTermineExport.AccessibleDescription")
        Me.LinkLabelTermineExport.AccessibleName = resources.GetString("LinkLabelTermineExport.AccessibleName")
        Me.LinkLabelTermineExport.Anchor = CType(resources.GetObject("LinkLabelTermineExport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelTermineExport.AutoSize = CType(resources.GetObject("LinkLabelTermineExport.AutoSize"), Boolean)
        Me.LinkLabelTermineExport.Dock = CType(resources.GetObject("LinkLabelTermineExport.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelTermineExport.Enabled = CType(resources.GetObject("LinkLabelTermineExport.Enabled"), Boolean)
        Me.LinkLabelTermineExport.Font = CType(resources.GetObject("LinkLabelTermineExport.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelTermineExport, resources.GetString("LinkLabelTermineExport.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelTermineExport, CType(resources.GetObject("LinkLabelTermineExport.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelTermineExport, resources.GetString("LinkLabelTermineExport.HelpString"))
        Me.LinkLabelTermineExport.Image = CType(resources.GetObject("LinkLabelTermineExport.Image"), System.Drawing.Image)
        Me.LinkLabelTermineExport.ImageAlign = CType(resources.GetObject("LinkLabelTermineExport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelTermineExport.ImageIndex = CType(resources.GetObject("LinkLabelTermineExport.ImageIndex"), Integer)
        Me.LinkLabelTermineExport.ImeMode = CType(resources.GetObject("LinkLabelTermineExport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelTermineExport.LinkArea = CType(resources.GetObject("LinkLabelTermineExport.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelTermineExport.Location = CType(resources.GetObject("LinkLabelTermineExport.Location"), System.Drawing.Point)
        Me.LinkLabelTermineExport.Name = "LinkLabelTermineExport"
        Me.LinkLabelTermineExport.RightToLeft = CType(resources.GetObject("LinkLabelTermineExport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelTermineExport, CType(resources.GetObject("LinkLabelTermineExport.ShowHelp"), Boolean))
        Me.LinkLabelTermineExport.Size = CType(resources.GetObject("LinkLabelTermineExport.Size"), System.Drawing.Size)
        Me.LinkLabelTermineExport.TabIndex = CType(resources.GetObject("LinkLabelTermineExport.TabIndex"), Integer)
        Me.LinkLabelTermineExport.TabStop = True
        Me.LinkLabelTermineExport.Text = resources.GetString("LinkLabelTermineExport.Text")
        Me.LinkLabelTermineExport.TextAlign = CType(resources.GetObject("LinkLabelTermineExport.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelTermineExport.Visible = CType(resources.GetObject("LinkLabelTermineExport.Visible"), Boolean)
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
        Me.HelpProvider1.SetHelpKeyword(Me.Label8, resources.GetString("Label8.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label8, CType(resources.GetObject("Label8.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label8, resources.GetString("Label8.HelpString"))
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'CheckBoxTerminfarbe
        '
        Me.CheckBoxTerminfarbe.AccessibleDescription = resources.GetString("CheckBoxTerminfarbe.AccessibleDescription")
        Me.CheckBoxTerminfarbe.AccessibleName = resources.GetString("CheckBoxTerminfarbe.AccessibleName")
        Me.CheckBoxTerminfarbe.Anchor = CType(resources.GetObject("CheckBoxTerminfarbe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTerminfarbe.Appearance = CType(resources.GetObject("CheckBoxTerminfarbe.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxTerminfarbe.BackgroundImage = CType(resources.GetObject("CheckBoxTerminfarbe.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxTerminfarbe.CheckAlign = CType(resources.GetObject("CheckBoxTerminfarbe.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTerminfarbe.Dock = CType(resources.GetObject("CheckBoxTerminfarbe.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxTerminfarbe.Enabled = CType(resources.GetObject("CheckBoxTerminfarbe.Enabled"), Boolean)
        Me.CheckBoxTerminfarbe.FlatStyle = CType(resources.GetObject("CheckBoxTerminfarbe.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxTerminfarbe.Font = CType(resources.GetObject("CheckBoxTerminfarbe.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.CheckBoxTerminfarbe, resources.GetString("CheckBoxTerminfarbe.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckBoxTerminfarbe, CType(resources.GetObject("CheckBoxTerminfarbe.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckBoxTerminfarbe, resources.GetString("CheckBoxTerminfarbe.HelpString"))
        Me.CheckBoxTerminfarbe.Image = CType(resources.GetObject("CheckBoxTerminfarbe.Image"), System.Drawing.Image)
        Me.CheckBoxTerminfarbe.ImageAlign = CType(resources.GetObject("CheckBoxTerminfarbe.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTerminfarbe.ImageIndex = CType(resources.GetObject("CheckBoxTerminfarbe.ImageIndex"), Integer)
        Me.CheckBoxTerminfarbe.ImeMode = CType(resources.GetObject("CheckBoxTerminfarbe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxTerminfarbe.Location = CType(resources.GetObject("CheckBoxTerminfarbe.Location"), System.Drawing.Point)
        Me.CheckBoxTerminfarbe.Name = "CheckBoxTerminfarbe"
        Me.CheckBoxTerminfarbe.RightToLeft = CType(resources.GetObject("CheckBoxTerminfarbe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxTerminfarbe, CType(resources.GetObject("CheckBoxTerminfarbe.ShowHelp"), Boolean))
        Me.CheckBoxTerminfarbe.Size = CType(resources.GetObject("CheckBoxTerminfarbe.Size"), System.Drawing.Size)
        Me.CheckBoxTerminfarbe.TabIndex = CType(resources.GetObject("CheckBoxTerminfarbe.TabIndex"), Integer)
        Me.CheckBoxTerminfarbe.Text = resources.GetString("CheckBoxTerminfarbe.Text")
        Me.CheckBoxTerminfarbe.TextAlign = CType(resources.GetObject("CheckBoxTerminfarbe.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxTerminfarbe.Visible = CType(resources.GetObject("CheckBoxTerminfarbe.Visible"), Boolean)
        '
        'PictureBoxTerminfarbe
        '
        Me.PictureBoxTerminfarbe.AccessibleDescription = resources.GetString("PictureBoxTerminfarbe.AccessibleDescription")
        Me.PictureBoxTerminfarbe.AccessibleName = resources.GetString("PictureBoxTerminfarbe.AccessibleName")
        Me.PictureBoxTerminfarbe.Anchor = CType(resources.GetObject("PictureBoxTerminfarbe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTerminfarbe.BackgroundImage = CType(resources.GetObject("PictureBoxTerminfarbe.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTerminfarbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxTerminfarbe.Dock = CType(resources.GetObject("PictureBoxTerminfarbe.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTerminfarbe.Enabled = CType(resources.GetObject("PictureBoxTerminfarbe.Enabled"), Boolean)
        Me.PictureBoxTerminfarbe.Font = CType(resources.GetObject("PictureBoxTerminfarbe.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PictureBoxTerminfarbe, resources.GetString("PictureBoxTerminfarbe.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PictureBoxTerminfarbe, CType(resources.GetObject("PictureBoxTerminfarbe.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PictureBoxTerminfarbe, resources.GetString("PictureBoxTerminfarbe.HelpString"))
        Me.PictureBoxTerminfarbe.Image = CType(resources.GetObject("PictureBoxTerminfarbe.Image"), System.Drawing.Image)
        Me.PictureBoxTerminfarbe.ImeMode = CType(resources.GetObject("PictureBoxTerminfarbe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTerminfarbe.Location = CType(resources.GetObject("PictureBoxTerminfarbe.Location"), System.Drawing.Point)
        Me.PictureBoxTerminfarbe.Name = "PictureBoxTerminfarbe"
        Me.PictureBoxTerminfarbe.RightToLeft = CType(resources.GetObject("PictureBoxTerminfarbe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PictureBoxTerminfarbe, CType(resources.GetObject("PictureBoxTerminfarbe.ShowHelp"), Boolean))
        Me.PictureBoxTerminfarbe.Size = CType(resources.GetObject("PictureBoxTerminfarbe.Size"), System.Drawing.Size)
        Me.PictureBoxTerminfarbe.SizeMode = CType(resources.GetObject("PictureBoxTerminfarbe.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTerminfarbe.TabIndex = CType(resources.GetObject("PictureBoxTerminfarbe.TabIndex"), Integer)
        Me.PictureBoxTerminfarbe.TabStop = False
        Me.PictureBoxTerminfarbe.Text = resources.GetString("PictureBoxTerminfarbe.Text")
        Me.PictureBoxTerminfarbe.Visible = CType(resources.GetObject("PictureBoxTerminfarbe.Visible"), Boolean)
        '
        'TextBoxTerminText
        '
        Me.TextBoxTerminText.AccessibleDescription = resources.GetString("TextBoxTerminText.AccessibleDescription")
        Me.TextBoxTerminText.AccessibleName = resources.GetString("TextBoxTerminText.AccessibleName")
        Me.TextBoxTerminText.Anchor = CType(resources.GetObject("TextBoxTerminText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTerminText.AutoSize = CType(resources.GetObject("TextBoxTerminText.AutoSize"), Boolean)
        Me.TextBoxTerminText.BackgroundImage = CType(resources.GetObject("TextBoxTerminText.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxTerminText.Dock = CType(resources.GetObject("TextBoxTerminText.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxTerminText.Enabled = CType(resources.GetObject("TextBoxTerminText.Enabled"), Boolean)
        Me.TextBoxTerminText.Font = CType(resources.GetObject("TextBoxTerminText.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxTerminText, resources.GetString("TextBoxTerminText.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxTerminText, CType(resources.GetObject("TextBoxTerminText.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxTerminText, resources.GetString("TextBoxTerminText.HelpString"))
        Me.TextBoxTerminText.ImeMode = CType(resources.GetObject("TextBoxTerminText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxTerminText.Location = CType(resources.GetObject("TextBoxTerminText.Location"), System.Drawing.Point)
        Me.TextBoxTerminText.MaxLength = CType(resources.GetObject("TextBoxTerminText.MaxLength"), Integer)
        Me.TextBoxTerminText.Multiline = CType(resources.GetObject("TextBoxTerminText.Multiline"), Boolean)
        Me.TextBoxTerminText.Name = "TextBoxTerminText"
        Me.TextBoxTerminText.PasswordChar = CType(resources.GetObject("TextBoxTerminText.PasswordChar"), Char)
        Me.TextBoxTerminText.RightToLeft = CType(resources.GetObject("TextBoxTerminText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxTerminText.ScrollBars = CType(resources.GetObject("TextBoxTerminText.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxTerminText, CType(resources.GetObject("TextBoxTerminText.ShowHelp"), Boolean))
        Me.TextBoxTerminText.Size = CType(resources.GetObject("TextBoxTerminText.Size"), System.Drawing.Size)
        Me.TextBoxTerminText.TabIndex = CType(resources.GetObject("TextBoxTerminText.TabIndex"), Integer)
        Me.TextBoxTerminText.Text = resources.GetString("TextBoxTerminText.Text")
        Me.TextBoxTerminText.TextAlign = CType(resources.GetObject("TextBoxTerminText.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxTerminText.Visible = CType(resources.GetObject("TextBoxTerminText.Visible"), Boolean)
        Me.TextBoxTerminText.WordWrap = CType(resources.GetObject("TextBoxTerminText.WordWrap"), Boolean)
        '
        'ListBoxTerminDatum
        '
        Me.ListBoxTerminDatum.AccessibleDescription = resources.GetString("ListBoxTerminDatum.AccessibleDescription")
        Me.ListBoxTerminDatum.AccessibleName = resources.GetString("ListBoxTerminDatum.AccessibleName")
        Me.ListBoxTerminDatum.Anchor = CType(resources.GetObject("ListBoxTerminDatum.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxTerminDatum.BackgroundImage = CType(resources.GetObject("ListBoxTerminDatum.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxTerminDatum.ColumnWidth = CType(resources.GetObject("ListBoxTerminDatum.ColumnWidth"), Integer)
        Me.ListBoxTerminDatum.Dock = CType(resources.GetObject("ListBoxTerminDatum.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxTerminDatum.Enabled = CType(resources.GetObject("ListBoxTerminDatum.Enabled"), Boolean)
        Me.ListBoxTerminDatum.Font = CType(resources.GetObject("ListBoxTerminDatum.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.ListBoxTerminDatum, resources.GetString("ListBoxTerminDatum.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.ListBoxTerminDatum, CType(resources.GetObject("ListBoxTerminDatum.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ListBoxTerminDatum, resources.GetString("ListBoxTerminDatum.HelpString"))
        Me.ListBoxTerminDatum.HorizontalExtent = CType(resources.GetObject("ListBoxTerminDatum.HorizontalExtent"), Integer)
        Me.ListBoxTerminDatum.HorizontalScrollbar = CType(resources.GetObject("ListBoxTerminDatum.HorizontalScrollbar"), Boolean)
        Me.ListBoxTerminDatum.ImeMode = CType(resources.GetObject("ListBoxTerminDatum.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxTerminDatum.IntegralHeight = CType(resources.GetObject("ListBoxTerminDatum.IntegralHeight"), Boolean)
        Me.ListBoxTerminDatum.ItemHeight = CType(resources.GetObject("ListBoxTerminDatum.ItemHeight"), Integer)
        Me.ListBoxTerminDatum.Location = CType(resources.GetObject("ListBoxTerminDatum.Location"), System.Drawing.Point)
        Me.ListBoxTerminDatum.Name = "ListBoxTerminDatum"
        Me.ListBoxTerminDatum.RightToLeft = CType(resources.GetObject("ListBoxTerminDatum.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxTerminDatum.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxTerminDatum.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxTerminDatum.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.HelpProvider1.SetShowHelp(Me.ListBoxTerminDatum, CType(resources.GetObject("ListBoxTerminDatum.ShowHelp"), Boolean))
        Me.ListBoxTerminDatum.Size = CType(resources.GetObject("ListBoxTerminDatum.Size"), System.Drawing.Size)
        Me.ListBoxTerminDatum.TabIndex = CType(resources.GetObject("ListBoxTerminDatum.TabIndex"), Integer)
        Me.ListBoxTerminDatum.Visible = CType(resources.GetObject("ListBoxTerminDatum.Visible"), Boolean)
        '
        'LinkLabelTermineImport
        '
        Me.LinkLabelTermineImport.AccessibleDescription = resources.GetString("LinkLabelTermineImport.AccessibleDescription")
        Me.LinkLabelTermineImport.AccessibleName = resources.GetString("LinkLabelTermineImport.AccessibleName")
        Me.LinkLabelTermineImport.Anchor = CType(resources.GetObject("LinkLabelTermineImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelTermineImport.AutoSize = CType(resources.GetObject("LinkLabelTermineImport.AutoSize"), Boolean)
        Me.LinkLabelTermineImport.Dock = CType(resources.GetObject("LinkLabelTermineImport.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelTermineImport.Enabled = CType(resources.GetObject("LinkLabelTermineImport.Enabled"), Boolean)
        Me.LinkLabelTermineImport.Font = CType(resources.GetObject("LinkLabelTermineImport.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelTermineImport, resources.GetString("LinkLabelTermineImport.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelTermineImport, CType(resources.GetObject("LinkLabelTermineImport.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelTermineImport, resources.GetString("LinkLabelTermineImport.HelpString"))
        Me.LinkLabelTermineImport.Image = CType(resources.GetObject("LinkLabelTermineImport.Image"), System.Drawing.Image)
        Me.LinkLabelTermineImport.ImageAlign = CType(resources.GetObject("LinkLabelTermineImport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelTermineImport.ImageIndex = CType(resources.GetObject("LinkLabelTermineImport.ImageIndex"), Integer)
        Me.LinkLabelTermineImport.ImeMode = CType(resources.GetObject("LinkLabelTermineImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelTermineImport.LinkArea = CType(resources.GetObject("LinkLabelTermineImport.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelTermineImport.Location = CType(resources.GetObject("LinkLabelTermineImport.Location"), System.Drawing.Point)
        Me.LinkLabelTermineImport.Name = "LinkLabelTermineImport"
        Me.LinkLabelTermineImport.RightToLeft = CType(resources.GetObject("LinkLabelTermineImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelTermineImport, CType(resources.GetObject("LinkLabelTermineImport.ShowHelp"), Boolean))
        Me.LinkLabelTermineImport.Size = CType(resources.GetObject("LinkLabelTermineImport.Size"), System.Drawing.Size)
        Me.LinkLabelTermineImport.TabIndex = CType(resources.GetObject("LinkLabelTermineImport.TabIndex"), Integer)
        Me.LinkLabelTermineImport.TabStop = True
        Me.LinkLabelTermineImport.Text = resources.GetString("LinkLabelTermineImport.Text")
        Me.LinkLabelTermineImport.TextAlign = CType(resources.GetObject("LinkLabelTermineImport.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelTermineImport.Visible = CType(resources.GetObject("LinkLabelTermineImport.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.PictureBoxTitle)
        Me.GroupBox1.Controls.Add(Me.TextBoxTitle)
        Me.GroupBox1.Controls.Add(Me.TextBoxYear)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.LinkLabelHolidays)
        Me.GroupBox1.Controls.Add(Me.CheckBoxHolidays)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBox1, resources.GetString("GroupBox1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox1, CType(resources.GetObject("GroupBox1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBox1, resources.GetString("GroupBox1.HelpString"))
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'PictureBoxTitle
        '
        Me.PictureBoxTitle.AccessibleDescription = resources.GetString("PictureBoxTitle.AccessibleDescription")
        Me.PictureBoxTitle.AccessibleName = resources.GetString("PictureBoxTitle.AccessibleName")
        Me.PictureBoxTitle.Anchor = CType(resources.GetObject("PictureBoxTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTitle.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTitle.BackgroundImage = CType(resources.GetObject("PictureBoxTitle.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTitle.Dock = CType(resources.GetObject("PictureBoxTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTitle.Enabled = CType(resources.GetObject("PictureBoxTitle.Enabled"), Boolean)
        Me.PictureBoxTitle.Font = CType(resources.GetObject("PictureBoxTitle.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PictureBoxTitle, resources.GetString("PictureBoxTitle.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PictureBoxTitle, CType(resources.GetObject("PictureBoxTitle.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PictureBoxTitle, resources.GetString("PictureBoxTitle.HelpString"))
        Me.PictureBoxTitle.Image = CType(resources.GetObject("PictureBoxTitle.Image"), System.Drawing.Image)
        Me.PictureBoxTitle.ImeMode = CType(resources.GetObject("PictureBoxTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTitle.Location = CType(resources.GetObject("PictureBoxTitle.Location"), System.Drawing.Point)
        Me.PictureBoxTitle.Name = "PictureBoxTitle"
        Me.PictureBoxTitle.RightToLeft = CType(resources.GetObject("PictureBoxTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PictureBoxTitle, CType(resources.GetObject("PictureBoxTitle.ShowHelp"), Boolean))
        Me.PictureBoxTitle.Size = CType(resources.GetObject("PictureBoxTitle.Size"), System.Drawing.Size)
        Me.PictureBoxTitle.SizeMode = CType(resources.GetObject("PictureBoxTitle.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTitle.TabIndex = CType(resources.GetObject("PictureBoxTitle.TabIndex"), Integer)
        Me.PictureBoxTitle.TabStop = False
        Me.PictureBoxTitle.Text = resources.GetString("PictureBoxTitle.Text")
        Me.PictureBoxTitle.Visible = CType(resources.GetObject("PictureBoxTitle.Visible"), Boolean)
        '
        'TextBoxTitle
        '
        Me.TextBoxTitle.AccessibleDescription = resources.GetString("TextBoxTitle.AccessibleDescription")
        Me.TextBoxTitle.AccessibleName = resources.GetString("TextBoxTitle.AccessibleName")
        Me.TextBoxTitle.Anchor = CType(resources.GetObject("TextBoxTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTitle.AutoSize = CType(resources.GetObject("TextBoxTitle.AutoSize"), Boolean)
        Me.TextBoxTitle.BackgroundImage = CType(resources.GetObject("TextBoxTitle.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxTitle.Dock = CType(resources.GetObject("TextBoxTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxTitle.Enabled = CType(resources.GetObject("TextBoxTitle.Enabled"), Boolean)
        Me.TextBoxTitle.Font = CType(resources.GetObject("TextBoxTitle.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxTitle, resources.GetString("TextBoxTitle.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxTitle, CType(resources.GetObject("TextBoxTitle.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxTitle, resources.GetString("TextBoxTitle.HelpString"))
        Me.TextBoxTitle.ImeMode = CType(resources.GetObject("TextBoxTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxTitle.Location = CType(resources.GetObject("TextBoxTitle.Location"), System.Drawing.Point)
        Me.TextBoxTitle.MaxLength = CType(resources.GetObject("TextBoxTitle.MaxLength"), Integer)
        Me.TextBoxTitle.Multiline = CType(resources.GetObject("TextBoxTitle.Multiline"), Boolean)
        Me.TextBoxTitle.Name = "TextBoxTitle"
        Me.TextBoxTitle.PasswordChar = CType(resources.GetObject("TextBoxTitle.PasswordChar"), Char)
        Me.TextBoxTitle.RightToLeft = CType(resources.GetObject("TextBoxTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxTitle.ScrollBars = CType(resources.GetObject("TextBoxTitle.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxTitle, CType(resources.GetObject("TextBoxTitle.ShowHelp"), Boolean))
        Me.TextBoxTitle.Size = CType(resources.GetObject("TextBoxTitle.Size"), System.Drawing.Size)
        Me.TextBoxTitle.TabIndex = CType(resources.GetObject("TextBoxTitle.TabIndex"), Integer)
        Me.TextBoxTitle.Text = resources.GetString("TextBoxTitle.Text")
        Me.TextBoxTitle.TextAlign = CType(resources.GetObject("TextBoxTitle.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxTitle.Visible = CType(resources.GetObject("TextBoxTitle.Visible"), Boolean)
        Me.TextBoxTitle.WordWrap = CType(resources.GetObject("TextBoxTitle.WordWrap"), Boolean)
        '
        'TextBoxYear
        '
        Me.TextBoxYear.AccessibleDescription = resources.GetString("TextBoxYear.AccessibleDescription")
        Me.TextBoxYear.AccessibleName = resources.GetString("TextBoxYear.AccessibleName")
        Me.TextBoxYear.Anchor = CType(resources.GetObject("TextBoxYear.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxYear.AutoSize = CType(resources.GetObject("TextBoxYear.AutoSize"), Boolean)
        Me.TextBoxYear.BackgroundImage = CType(resources.GetObject("TextBoxYear.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxYear.Dock = CType(resources.GetObject("TextBoxYear.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxYear.Enabled = CType(resources.GetObject("TextBoxYear.Enabled"), Boolean)
        Me.TextBoxYear.Font = CType(resources.GetObject("TextBoxYear.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxYear, resources.GetString("TextBoxYear.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxYear, CType(resources.GetObject("TextBoxYear.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxYear, resources.GetString("TextBoxYear.HelpString"))
        Me.TextBoxYear.ImeMode = CType(resources.GetObject("TextBoxYear.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxYear.Location = CType(resources.GetObject("TextBoxYear.Location"), System.Drawing.Point)
        Me.TextBoxYear.MaxLength = CType(resources.GetObject("TextBoxYear.MaxLength"), Integer)
        Me.TextBoxYear.Multiline = CType(resources.GetObject("TextBoxYear.Multiline"), Boolean)
        Me.TextBoxYear.Name = "TextBoxYear"
        Me.TextBoxYear.PasswordChar = CType(resources.GetObject("TextBoxYear.PasswordChar"), Char)
        Me.TextBoxYear.RightToLeft = CType(resources.GetObject("TextBoxYear.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxYear.ScrollBars = CType(resources.GetObject("TextBoxYear.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxYear, CType(resources.GetObject("TextBoxYear.ShowHelp"), Boolean))
        Me.TextBoxYear.Size = CType(resources.GetObject("TextBoxYear.Size"), System.Drawing.Size)
        Me.TextBoxYear.TabIndex = CType(resources.GetObject("TextBoxYear.TabIndex"), Integer)
        Me.TextBoxYear.Text = resources.GetString("TextBoxYear.Text")
        Me.TextBoxYear.TextAlign = CType(resources.GetObject("TextBoxYear.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxYear.Visible = CType(resources.GetObject("TextBoxYear.Visible"), Boolean)
        Me.TextBoxYear.WordWrap = CType(resources.GetObject("TextBoxYear.WordWrap"), Boolean)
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
        Me.HelpProvider1.SetHelpKeyword(Me.Label5, resources.GetString("Label5.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label5, CType(resources.GetObject("Label5.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label5, resources.GetString("Label5.HelpString"))
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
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
        Me.HelpProvider1.SetHelpKeyword(Me.Label6, resources.GetString("Label6.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label6, CType(resources.GetObject("Label6.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label6, resources.GetString("Label6.HelpString"))
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'LinkLabelHolidays
        '
        Me.LinkLabelHolidays.AccessibleDescription = resources.GetString("LinkLabelHolidays.AccessibleDescription")
        Me.LinkLabelHolidays.AccessibleName = resources.GetString("LinkLabelHolidays.AccessibleName")
        Me.LinkLabelHolidays.Anchor = CType(resources.GetObject("LinkLabelHolidays.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelHolidays.AutoSize = CType(resources.GetObject("LinkLabelHolidays.AutoSize"), Boolean)
        Me.LinkLabelHolidays.Dock = CType(resources.GetObject("LinkLabelHolidays.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelHolidays.Enabled = CType(resources.GetObject("LinkLabelHolidays.Enabled"), Boolean)
        Me.LinkLabelHolidays.Font = CType(resources.GetObject("LinkLabelHolidays.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelHolidays, resources.GetString("LinkLabelHolidays.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelHolidays, CType(resources.GetObject("LinkLabelHolidays.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelHolidays, resources.GetString("LinkLabelHolidays.HelpString"))
        Me.LinkLabelHolidays.Image = CType(resources.GetObject("LinkLabelHolidays.Image"), System.Drawing.Image)
        Me.LinkLabelHolidays.ImageAlign = CType(resources.GetObject("LinkLabelHolidays.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelHolidays.ImageIndex = CType(resources.GetObject("LinkLabelHolidays.ImageIndex"), Integer)
        Me.LinkLabelHolidays.ImeMode = CType(resources.GetObject("LinkLabelHolidays.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelHolidays.LinkArea = CType(resources.GetObject("LinkLabelHolidays.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelHolidays.Location = CType(resources.GetObject("LinkLabelHolidays.Location"), System.Drawing.Point)
    End Sub

#End Region

End Class
