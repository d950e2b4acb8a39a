#Region "Start, Data identifiers, Synchronous Connectors, Serialisation, Common variables Declarations"
Imports System.Data.OleDb
Imports System.Resources
Imports System.Security.Cryptography
Imports System.Text
Imports System.Data.SqlClient
Imports System.Web.Mail
#Region "Plugin Includes"
Imports CALVILIN.Plugin.Interface
Imports CALVILIN.Funky.Utilities.Array
Imports System.Xml          '---   22Jan2020, Ver 1.0.2067, This is for XML Read and Write
#End Region
#End Region

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Window Management"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Me.GroupBoxDataAllignment.Anchor = CType(resources.GetObject("GroupBoxDataAllignment.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDataAllignment.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDataAllignment.BackgroundImage = CType(resources.GetObject("GroupBoxDataAllignment.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDataAllignment.Controls.Add(Me.LinkLabelDataHide)
        Me.GroupBoxDataAllignment.Controls.Add(Me.LinkLabelDataView)
        Me.GroupBoxDataAllignment.Controls.Add(Me.PanelTextDesign)
        Me.GroupBoxDataAllignment.Controls.Add(Me.LinkLabelDataAlign)
        Me.GroupBoxDataAllignment.Dock = CType(resources.GetObject("GroupBoxDataAllignment.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxDataAllignment.Enabled = CType(resources.GetObject("GroupBoxDataAllignment.Enabled"), Boolean)
        Me.GroupBoxDataAllignment.Font = CType(resources.GetObject("GroupBoxDataAllignment.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxDataAllignment, resources.GetString("GroupBoxDataAllignment.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxDataAllignment, CType(resources.GetObject("GroupBoxDataAllignment.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBoxDataAllignment, resources.GetString("GroupBoxDataAllignment.HelpString"))
        Me.GroupBoxDataAllignment.ImeMode = CType(resources.GetObject("GroupBoxDataAllignment.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxDataAllignment.Location = CType(resources.GetObject("GroupBoxDataAllignment.Location"), System.Drawing.Point)
        Me.GroupBoxDataAllignment.Name = "GroupBoxDataAllignment"
        Me.GroupBoxDataAllignment.RightToLeft = CType(resources.GetObject("GroupBoxDataAllignment.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.GroupBoxDataAllignment, CType(resources.GetObject("GroupBoxDataAllignment.ShowHelp"), Boolean))
        Me.GroupBoxDataAllignment.Size = CType(resources.GetObject("GroupBoxDataAllignment.Size"), System.Drawing.Size)
        Me.GroupBoxDataAllignment.TabIndex = CType(resources.GetObject("GroupBoxDataAllignment.TabIndex"), Integer)
        Me.GroupBoxDataAllignment.TabStop = False
        Me.GroupBoxDataAllignment.Text = resources.GetString("GroupBoxDataAllignment.Text")
        Me.GroupBoxDataAllignment.Visible = CType(resources.GetObject("GroupBoxDataAllignment.Visible"), Boolean)
        '
        'LinkLabelDataHide
        '
        Me.LinkLabelDataHide.AccessibleDescription = resources.GetString("LinkLabelDataHide.AccessibleDescription")
        Me.LinkLabelDataHide.AccessibleName = resources.GetString("LinkLabelDataHide.AccessibleName")
        Me.LinkLabelDataHide.Anchor = CType(resources.GetObject("LinkLabelDataHide.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelDataHide.AutoSize = CType(resources.GetObject("LinkLabelDataHide.AutoSize"), Boolean)
        Me.LinkLabelDataHide.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelDataHide.Dock = CType(resources.GetObject("LinkLabelDataHide.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelDataHide.Enabled = CType(resources.GetObject("LinkLabelDataHide.Enabled"), Boolean)
        Me.LinkLabelDataHide.Font = CType(resources.GetObject("LinkLabelDataHide.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelDataHide, resources.GetString("LinkLabelDataHide.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelDataHide, CType(resources.GetObject("LinkLabelDataHide.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelDataHide, resources.GetString("LinkLabelDataHide.HelpString"))
        Me.LinkLabelDataHide.Image = CType(resources.GetObject("LinkLabelDataHide.Image"), System.Drawing.Image)
        Me.LinkLabelDataHide.ImageAlign = CType(resources.GetObject("LinkLabelDataHide.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDataHide.ImageIndex = CType(resources.GetObject("LinkLabelDataHide.ImageIndex"), Integer)
        Me.LinkLabelDataHide.ImeMode = CType(resources.GetObject("LinkLabelDataHide.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelDataHide.LinkArea = CType(resources.GetObject("LinkLabelDataHide.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelDataHide.Location = CType(resources.GetObject("LinkLabelDataHide.Location"), System.Drawing.Point)
        Me.LinkLabelDataHide.Name = "LinkLabelDataHide"
        Me.LinkLabelDataHide.RightToLeft = CType(resources.GetObject("LinkLabelDataHide.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelDataHide, CType(resources.GetObject("LinkLabelDataHide.ShowHelp"), Boolean))
        Me.LinkLabelDataHide.Size = CType(resources.GetObject("LinkLabelDataHide.Size"), System.Drawing.Size)
        Me.LinkLabelDataHide.TabIndex = CType(resources.GetObject("LinkLabelDataHide.TabIndex"), Integer)
        Me.LinkLabelDataHide.TabStop = True
        Me.LinkLabelDataHide.Text = resources.GetString("LinkLabelDataHide.Text")
        Me.LinkLabelDataHide.TextAlign = CType(resources.GetObject("LinkLabelDataHide.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDataHide.Visible = CType(resources.GetObject("LinkLabelDataHide.Visible"), Boolean)
        '
        'LinkLabelDataView
        '
        Me.LinkLabelDataView.AccessibleDescription = resources.GetString("LinkLabelDataView.AccessibleDescription")
        Me.LinkLabelDataView.AccessibleName = resources.GetString("LinkLabelDataView.AccessibleName")
        Me.LinkLabelDataView.Anchor = CType(resources.GetObject("LinkLabelDataView.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelDataView.AutoSize = CType(resources.GetObject("LinkLabelDataView.AutoSize"), Boolean)
        Me.LinkLabelDataView.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelDataView.Dock = CType(resources.GetObject("LinkLabelDataView.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelDataView.Enabled = CType(resources.GetObject("LinkLabelDataView.Enabled"), Boolean)
        Me.LinkLabelDataView.Font = CType(resources.GetObject("LinkLabelDataView.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelDataView, resources.GetString("LinkLabelDataView.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelDataView, CType(resources.GetObject("LinkLabelDataView.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelDataView, resources.GetString("LinkLabelDataView.HelpString"))
        Me.LinkLabelDataView.Image = CType(resources.GetObject("LinkLabelDataView.Image"), System.Drawing.Image)
        Me.LinkLabelDataView.ImageAlign = CType(resources.GetObject("LinkLabelDataView.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDataView.ImageIndex = CType(resources.GetObject("LinkLabelDataView.ImageIndex"), Integer)
        Me.LinkLabelDataView.ImeMode = CType(resources.GetObject("LinkLabelDataView.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelDataView.LinkArea = CType(resources.GetObject("LinkLabelDataView.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelDataView.Location = CType(resources.GetObject("LinkLabelDataView.Location"), System.Drawing.Point)
        Me.LinkLabelDataView.Name = "LinkLabelDataView"
        Me.LinkLabelDataView.RightToLeft = CType(resources.GetObject("LinkLabelDataView.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelDataView, CType(resources.GetObject("LinkLabelDataView.ShowHelp"), Boolean))
        Me.LinkLabelDataView.Size = CType(resources.GetObject("LinkLabelDataView.Size"), System.Drawing.Size)
        Me.LinkLabelDataView.TabIndex = CType(resources.GetObject("LinkLabelDataView.TabIndex"), Integer)
        Me.LinkLabelDataView.TabStop = True
        Me.LinkLabelDataView.Text = resources.GetString("LinkLabelDataView.Text")
        Me.LinkLabelDataView.TextAlign = CType(resources.GetObject("LinkLabelDataView.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDataView.Visible = CType(resources.GetObject("LinkLabelDataView.Visible"), Boolean)
        '
        'PanelTextDesign
        '
        Me.PanelTextDesign.AccessibleDescription = resources.GetString("PanelTextDesign.AccessibleDescription")
        Me.PanelTextDesign.AccessibleName = resources.GetString("PanelTextDesign.AccessibleName")
        Me.PanelTextDesign.Anchor = CType(resources.GetObject("PanelTextDesign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelTextDesign.AutoScroll = CType(resources.GetObject("PanelTextDesign.AutoScroll"), Boolean)
        Me.PanelTextDesign.AutoScrollMargin = CType(resources.GetObject("PanelTextDesign.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelTextDesign.AutoScrollMinSize = CType(resources.GetObject("PanelTextDesign.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelTextDesign.BackgroundImage = CType(resources.GetObject("PanelTextDesign.BackgroundImage"), System.Drawing.Image)
        Me.PanelTextDesign.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTextDesign.Controls.Add(Me.PictureBoxTextDesign)
        Me.PanelTextDesign.Dock = CType(resources.GetObject("PanelTextDesign.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelTextDesign.Enabled = CType(resources.GetObject("PanelTextDesign.Enabled"), Boolean)
        Me.PanelTextDesign.Font = CType(resources.GetObject("PanelTextDesign.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PanelTextDesign, resources.GetString("PanelTextDesign.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PanelTextDesign, CType(resources.GetObject("PanelTextDesign.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PanelTextDesign, resources.GetString("PanelTextDesign.HelpString"))
        Me.PanelTextDesign.ImeMode = CType(resources.GetObject("PanelTextDesign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelTextDesign.Location = CType(resources.GetObject("PanelTextDesign.Location"), System.Drawing.Point)
        Me.PanelTextDesign.Name = "PanelTextDesign"
        Me.PanelTextDesign.RightToLeft = CType(resources.GetObject("PanelTextDesign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PanelTextDesign, CType(resources.GetObject("PanelTextDesign.ShowHelp"), Boolean))
        Me.PanelTextDesign.Size = CType(resources.GetObject("PanelTextDesign.Size"), System.Drawing.Size)
        Me.PanelTextDesign.TabIndex = CType(resources.GetObject("PanelTextDesign.TabIndex"), Integer)
        Me.PanelTextDesign.Text = resources.GetString("PanelTextDesign.Text")
        Me.PanelTextDesign.Visible = CType(resources.GetObject("PanelTextDesign.Visible"), Boolean)
        '
        'PictureBoxTextDesign
        '
        Me.PictureBoxTextDesign.AccessibleDescription = resources.GetString("PictureBoxTextDesign.AccessibleDescription")
        Me.PictureBoxTextDesign.AccessibleName = resources.GetString("PictureBoxTextDesign.AccessibleName")
        Me.PictureBoxTextDesign.Anchor = CType(resources.GetObject("PictureBoxTextDesign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTextDesign.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBoxTextDesign.BackgroundImage = CType(resources.GetObject("PictureBoxTextDesign.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTextDesign.Dock = CType(resources.GetObject("PictureBoxTextDesign.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxTextDesign.Enabled = CType(resources.GetObject("PictureBoxTextDesign.Enabled"), Boolean)
        Me.PictureBoxTextDesign.Font = CType(resources.GetObject("PictureBoxTextDesign.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PictureBoxTextDesign, resources.GetString("PictureBoxTextDesign.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PictureBoxTextDesign, CType(resources.GetObject("PictureBoxTextDesign.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PictureBoxTextDesign, resources.GetString("PictureBoxTextDesign.HelpString"))
        Me.PictureBoxTextDesign.Image = CType(resources.GetObject("PictureBoxTextDesign.Image"), System.Drawing.Image)
        Me.PictureBoxTextDesign.ImeMode = CType(resources.GetObject("PictureBoxTextDesign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxTextDesign.Location = CType(resources.GetObject("PictureBoxTextDesign.Location"), System.Drawing.Point)
        Me.PictureBoxTextDesign.Name = "PictureBoxTextDesign"
        Me.PictureBoxTextDesign.RightToLeft = CType(resources.GetObject("PictureBoxTextDesign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PictureBoxTextDesign, CType(resources.GetObject("PictureBoxTextDesign.ShowHelp"), Boolean))
        Me.PictureBoxTextDesign.Size = CType(resources.GetObject("PictureBoxTextDesign.Size"), System.Drawing.Size)
        Me.PictureBoxTextDesign.SizeMode = CType(resources.GetObject("PictureBoxTextDesign.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxTextDesign.TabIndex = CType(resources.GetObject("PictureBoxTextDesign.TabIndex"), Integer)
        Me.PictureBoxTextDesign.TabStop = False
        Me.PictureBoxTextDesign.Text = resources.GetString("PictureBoxTextDesign.Text")
        Me.PictureBoxTextDesign.Visible = CType(resources.GetObject("PictureBoxTextDesign.Visible"), Boolean)
        '
        'LinkLabelDataAlign
        '
        Me.LinkLabelDataAlign.AccessibleDescription = resources.GetString("LinkLabelDataAlign.AccessibleDescription")
        Me.LinkLabelDataAlign.AccessibleName = resources.GetString("LinkLabelDataAlign.AccessibleName")
        Me.LinkLabelDataAlign.Anchor = CType(resources.GetObject("LinkLabelDataAlign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelDataAlign.AutoSize = CType(resources.GetObject("LinkLabelDataAlign.AutoSize"), Boolean)
        Me.LinkLabelDataAlign.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelDataAlign.Dock = CType(resources.GetObject("LinkLabelDataAlign.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelDataAlign.Enabled = CType(resources.GetObject("LinkLabelDataAlign.Enabled"), Boolean)
        Me.LinkLabelDataAlign.Font = CType(resources.GetObject("LinkLabelDataAlign.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelDataAlign, resources.GetString("LinkLabelDataAlign.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelDataAlign, CType(resources.GetObject("LinkLabelDataAlign.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelDataAlign, resources.GetString("LinkLabelDataAlign.HelpString"))
        Me.LinkLabelDataAlign.Image = CType(resources.GetObject("LinkLabelDataAlign.Image"), System.Drawing.Image)
        Me.LinkLabelDataAlign.ImageAlign = CType(resources.GetObject("LinkLabelDataAlign.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDataAlign.ImageIndex = CType(resources.GetObject("LinkLabelDataAlign.ImageIndex"), Integer)
        Me.LinkLabelDataAlign.ImeMode = CType(resources.GetObject("LinkLabelDataAlign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelDataAlign.LinkArea = CType(resources.GetObject("LinkLabelDataAlign.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelDataAlign.Location = CType(resources.GetObject("LinkLabelDataAlign.Location"), System.Drawing.Point)
        Me.LinkLabelDataAlign.Name = "LinkLabelDataAlign"
        Me.LinkLabelDataAlign.RightToLeft = CType(resources.GetObject("LinkLabelDataAlign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelDataAlign, CType(resources.GetObject("LinkLabelDataAlign.ShowHelp"), Boolean))
        Me.LinkLabelDataAlign.Size = CType(resources.GetObject("LinkLabelDataAlign.Size"), System.Drawing.Size)
        Me.LinkLabelDataAlign.TabIndex = CType(resources.GetObject("LinkLabelDataAlign.TabIndex"), Integer)
        Me.LinkLabelDataAlign.TabStop = True
        Me.LinkLabelDataAlign.Text = resources.GetString("LinkLabelDataAlign.Text")
        Me.LinkLabelDataAlign.TextAlign = CType(resources.GetObject("LinkLabelDataAlign.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDataAlign.Visible = CType(resources.GetObject("LinkLabelDataAlign.Visible"), Boolean)
        '
        'TextBoxData32
        '
        Me.TextBoxData32.AcceptsReturn = True
        Me.TextBoxData32.AccessibleDescription = resources.GetString("TextBoxData32.AccessibleDescription")
        Me.TextBoxData32.AccessibleName = resources.GetString("TextBoxData32.AccessibleName")
        Me.TextBoxData32.Anchor = CType(resources.GetObject("TextBoxData32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxData32.AutoSize = CType(resources.GetObject("TextBoxData32.AutoSize"), Boolean)
        Me.TextBoxData32.BackgroundImage = CType(resources.GetObject("TextBoxData32.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxData32.Dock = CType(resources.GetObject("TextBoxData32.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxData32.Enabled = CType(resources.GetObject("TextBoxData32.Enabled"), Boolean)
        Me.TextBoxData32.Font = CType(resources.GetObject("TextBoxData32.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxData32, resources.GetString("TextBoxData32.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxData32, CType(resources.GetObject("TextBoxData32.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxData32, resources.GetString("TextBoxData32.HelpString"))
        Me.TextBoxData32.ImeMode = CType(resources.GetObject("TextBoxData32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxData32.Location = CType(resources.GetObject("TextBoxData32.Location"), System.Drawing.Point)
        Me.TextBoxData32.MaxLength = CType(resources.GetObject("TextBoxData32.MaxLength"), Integer)
        Me.TextBoxData32.Multiline = CType(resources.GetObject("TextBoxData32.Multiline"), Boolean)
        Me.TextBoxData32.Name = "TextBoxData32"
        Me.TextBoxData32.PasswordChar = CType(resources.GetObject("TextBoxData32.PasswordChar"), Char)
        Me.TextBoxData32.RightToLeft = CType(resources.GetObject("TextBoxData32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxData32.ScrollBars = CType(resources.GetObject("TextBoxData32.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxData32, CType(resources.GetObject("TextBoxData32.ShowHelp"), Boolean))
        Me.TextBoxData32.Size = CType(resources.GetObject("TextBoxData32.Size"), System.Drawing.Size)
        Me.TextBoxData32.TabIndex = CType(resources.GetObject("TextBoxData32.TabIndex"), Integer)
        Me.TextBoxData32.Text = resources.GetString("TextBoxData32.Text")
        Me.TextBoxData32.TextAlign = CType(resources.GetObject("TextBoxData32.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxData32.Visible = CType(resources.GetObject("TextBoxData32.Visible"), Boolean)
        Me.TextBoxData32.WordWrap = CType(resources.GetObject("TextBoxData32.WordWrap"), Boolean)
        '
        'LabelData32
        '
        Me.LabelData32.AccessibleDescription = resources.GetString("LabelData32.AccessibleDescription")
        Me.LabelData32.AccessibleName = resources.GetString("LabelData32.AccessibleName")
        Me.LabelData32.Anchor = CType(resources.GetObject("LabelData32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelData32.AutoSize = CType(resources.GetObject("LabelData32.AutoSize"), Boolean)
        Me.LabelData32.Dock = CType(resources.GetObject("LabelData32.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelData32.Enabled = CType(resources.GetObject("LabelData32.Enabled"), Boolean)
        Me.LabelData32.Font = CType(resources.GetObject("LabelData32.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LabelData32, resources.GetString("LabelData32.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LabelData32, CType(resources.GetObject("LabelData32.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LabelData32, resources.GetString("LabelData32.HelpString"))
        Me.LabelData32.Image = CType(resources.GetObject("LabelData32.Image"), System.Drawing.Image)
        Me.LabelData32.ImageAlign = CType(resources.GetObject("LabelData32.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelData32.ImageIndex = CType(resources.GetObject("LabelData32.ImageIndex"), Integer)
        Me.LabelData32.ImeMode = CType(resources.GetObject("LabelData32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelData32.Location = CType(resources.GetObject("LabelData32.Location"), System.Drawing.Point)
        Me.LabelData32.Name = "LabelData32"
        Me.LabelData32.RightToLeft = CType(resources.GetObject("LabelData32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LabelData32, CType(resources.GetObject("LabelData32.ShowHelp"), Boolean))
        Me.LabelData32.Size = CType(resources.GetObject("LabelData32.Size"), System.Drawing.Size)
        Me.LabelData32.TabIndex = CType(resources.GetObject("LabelData32.TabIndex"), Integer)
        Me.LabelData32.Text = resources.GetString("LabelData32.Text")
        Me.LabelData32.TextAlign = CType(resources.GetObject("LabelData32.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelData32.Visible = CType(resources.GetObject("LabelData32.Visible"), Boolean)
        '
        'TextBoxData31
        '
        Me.TextBoxData31.AcceptsReturn = True
        Me.TextBoxData31.AccessibleDescription = resources.GetString("TextBoxData31.AccessibleDescription")
        Me.TextBoxData31.AccessibleName = resources.GetString("TextBoxData31.AccessibleName")
        Me.TextBoxData31.Anchor = CType(resources.GetObject("TextBoxData31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxData31.AutoSize = CType(resources.GetObject("TextBoxData31.AutoSize"), Boolean)
        Me.TextBoxData31.BackgroundImage = CType(resources.GetObject("TextBoxData31.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxData31.Dock = CType(resources.GetObject("TextBoxData31.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxData31.Enabled = CType(resources.GetObject("TextBoxData31.Enabled"), Boolean)
        Me.TextBoxData31.Font = CType(resources.GetObject("TextBoxData31.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxData31, resources.GetString("TextBoxData31.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxData31, CType(resources.GetObject("TextBoxData31.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxData31, resources.GetString("TextBoxData31.HelpString"))
        Me.TextBoxData31.ImeMode = CType(resources.GetObject("TextBoxData31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxData31.Location = CType(resources.GetObject("TextBoxData31.Location"), System.Drawing.Point)
        Me.TextBoxData31.MaxLength = CType(resources.GetObject("TextBoxData31.MaxLength"), Integer)
        Me.TextBoxData31.Multiline = CType(resources.GetObject("TextBoxData31.Multiline"), Boolean)
        Me.TextBoxData31.Name = "TextBoxData31"
        Me.TextBoxData31.PasswordChar = CType(resources.GetObject("TextBoxData31.PasswordChar"), Char)
        Me.TextBoxData31.RightToLeft = CType(resources.GetObject("TextBoxData31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxData31.ScrollBars = CType(resources.GetObject("TextBoxData31.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxData31, CType(resources.GetObject("TextBoxData31.ShowHelp"), Boolean))
        Me.TextBoxData31.Size = CType(resources.GetObject("TextBoxData31.Size"), System.Drawing.Size)
        Me.TextBoxData31.TabIndex = CType(resources.GetObject("TextBoxData31.TabIndex"), Integer)
        Me.TextBoxData31.Text = resources.GetString("TextBoxData31.Text")
        Me.TextBoxData31.TextAlign = CType(resources.GetObject("TextBoxData31.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxData31.Visible = CType(resources.GetObject("TextBoxData31.Visible"), Boolean)
        Me.TextBoxData31.WordWrap = CType(resources.GetObject("TextBoxData31.WordWrap"), Boolean)
        '
        'LabelData31
        '
        Me.LabelData31.AccessibleDescription = resources.GetString("LabelData31.AccessibleDescription")
        Me.LabelData31.AccessibleName = resources.GetString("LabelData31.AccessibleName")
        Me.LabelData31.Anchor = CType(resources.GetObject("LabelData31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelData31.AutoSize = CType(resources.GetObject("LabelData31.AutoSize"), Boolean)
        Me.LabelData31.Dock = CType(resources.GetObject("LabelData31.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelData31.Enabled = CType(resources.GetObject("LabelData31.Enabled"), Boolean)
        Me.LabelData31.Font = CType(resources.GetObject("LabelData31.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LabelData31, resources.GetString("LabelData31.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LabelData31, CType(resources.GetObject("LabelData31.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LabelData31, resources.GetString("LabelData31.HelpString"))
        Me.LabelData31.Image = CType(resources.GetObject("LabelData31.Image"), System.Drawing.Image)
        Me.LabelData31.ImageAlign = CType(resources.GetObject("LabelData31.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelData31.ImageIndex = CType(resources.GetObject("LabelData31.ImageIndex"), Integer)
        Me.LabelData31.ImeMode = CType(resources.GetObject("LabelData31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelData31.Location = CType(resources.GetObject("LabelData31.Location"), System.Drawing.Point)
        Me.LabelData31.Name = "LabelData31"
        Me.LabelData31.RightToLeft = CType(resources.GetObject("LabelData31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LabelData31, CType(resources.GetObject("LabelData31.ShowHelp"), Boolean))
        Me.LabelData31.Size = CType(resources.GetObject("LabelData31.Size"), System.Drawing.Size)
        Me.LabelData31.TabIndex = CType(resources.GetObject("LabelData31.TabIndex"), Integer)
        Me.LabelData31.Text = resources.GetString("LabelData31.Text")
        Me.LabelData31.TextAlign = CType(resources.GetObject("LabelData31.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelData31.Visible = CType(resources.GetObject("LabelData31.Visible"), Boolean)
        '
        'TextBoxData30
        '
        Me.TextBoxData30.AccessibleDescription = resources.GetString("TextBoxData30.AccessibleDescription")
        Me.TextBoxData30.AccessibleName = resources.GetString("TextBoxData30.AccessibleName")
        Me.TextBoxData30.Anchor = CType(resources.GetObject("TextBoxData30.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxData30.AutoSize = CType(resources.GetObject("TextBoxData30.AutoSize"), Boolean)
        Me.TextBoxData30.BackgroundImage = CType(resources.GetObject("TextBoxData30.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxData30.Dock = CType(resources.GetObject("TextBoxData30.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxData30.Enabled = CType(resources.GetObject("TextBoxData30.Enabled"), Boolean)
        Me.TextBoxData30.Font = CType(resources.GetObject("TextBoxData30.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxData30, resources.GetString("TextBoxData30.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxData30, CType(resources.GetObject("TextBoxData30.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxData30, resources.GetString("TextBoxData30.HelpString"))
        Me.TextBoxData30.ImeMode = CType(resources.GetObject("TextBoxData30.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxData30.Location = CType(resources.GetObject("TextBoxData30.Location"), System.Drawing.Point)
        Me.TextBoxData30.MaxLength = CType(resources.GetObject("TextBoxData30.MaxLength"), Integer)
        Me.TextBoxData30.Multiline = CType(resources.GetObject("TextBoxData30.Multiline"), Boolean)
        Me.TextBoxData30.Name = "TextBoxData30"
        Me.TextBoxData30.PasswordChar = CType(resources.GetObject("TextBoxData30.PasswordChar"), Char)
        Me.TextBoxData30.RightToLeft = CType(resources.GetObject("TextBoxData30.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxData30.ScrollBars = CType(resources.GetObject("TextBoxData30.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxData30, CType(resources.GetObject("TextBoxData30.ShowHelp"), Boolean))
        Me.TextBoxData30.Size = CType(resources.GetObject("TextBoxData30.Size"), System.Drawing.Size)
        Me.TextBoxData30.TabIndex = CType(resources.GetObject("TextBoxData30.TabIndex"), Integer)
        Me.TextBoxData30.Text = resources.GetString("TextBoxData30.Text")
        Me.TextBoxData30.TextAlign = CType(resources.GetObject("TextBoxData30.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxData30.Visible = CType(resources.GetObject("TextBoxData30.Visible"), Boolean)
        Me.TextBoxData30.WordWrap = CType(resources.GetObject("TextBoxData30.WordWrap"), Boolean)
        '
        'LabelData30
        '
        Me.LabelData30.AccessibleDescription = resources.GetString("LabelData30.AccessibleDescription")
        Me.LabelData30.AccessibleName = resources.GetString("LabelData30.AccessibleName")
        Me.LabelData30.Anchor = CType(resources.GetObject("LabelData30.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelData30.AutoSize = CType(resources.GetObject("LabelData30.AutoSize"), Boolean)
        Me.LabelData30.Dock = CType(resources.GetObject("LabelData30.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelData30.Enabled = CType(resources.GetObject("LabelData30.Enabled"), Boolean)
        Me.LabelData30.Font = CType(resources.GetObject("LabelData30.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LabelData30, resources.GetString("LabelData30.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LabelData30, CType(resources.GetObject("LabelData30.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LabelData30, resources.GetString("LabelData30.HelpString"))
        Me.LabelData30.Image = CType(resources.GetObject("LabelData30.Image"), System.Drawing.Image)
        Me.LabelData30.ImageAlign = CType(resources.GetObject("LabelData30.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelData30.ImageIndex = CType(resources.GetObject("LabelData30.ImageIndex"), Integer)
        Me.LabelData30.ImeMode = CType(resources.GetObject("LabelData30.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelData30.Location = CType(resources.GetObject("LabelData30.Location"), System.Drawing.Point)
        Me.LabelData30.Name = "LabelData30"
        Me.LabelData30.RightToLeft = CType(resources.GetObject("LabelData30.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LabelData30, CType(resources.GetObject("LabelData30.ShowHelp"), Boolean))
        Me.LabelData30.Size = CType(resources.GetObject("LabelData30.Size"), System.Drawing.Size)
        Me.LabelData30.TabIndex = CType(resources.GetObject("LabelData30.TabIndex"), Integer)
        Me.LabelData30.Text = resources.GetString("LabelData30.Text")
        Me.LabelData30.TextAlign = CType(resources.GetObject("LabelData30.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelData30.Visible = CType(resources.GetObject("LabelData30.Visible"), Boolean)
        '
        'TextBoxData29
        '
        Me.TextBoxData29.AccessibleDescription = resources.GetString("TextBoxData29.AccessibleDescription")
        Me.TextBoxData29.AccessibleName = resources.GetString("TextBoxData29.AccessibleName")
        Me.TextBoxData29.Anchor = CType(resources.GetObject("TextBoxData29.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxData29.AutoSize = CType(resources.GetObject("TextBoxData29.AutoSize"), Boolean)
        Me.TextBoxData29.BackgroundImage = CType(resources.GetObject("TextBoxData29.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxData29.Dock = CType(resources.GetObject("TextBoxData29.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxData29.Enabled = CType(resources.GetObject("TextBoxData29.Enabled"), Boolean)
        Me.TextBoxData29.Font = CType(resources.GetObject("TextBoxData29.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxData29, resources.GetString("TextBoxData29.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBoxData29, CType(resources.GetObject("TextBoxData29.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBoxData29, resources.GetString("TextBoxData29.HelpString"))
        Me.TextBoxData29.ImeMode = CType(resources.GetObject("TextBoxData29.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxData29.Location = CType(resources.GetObject("TextBoxData29.Location"), System.Drawing.Point)
        Me.TextBoxData29.MaxLength = CType(resources.GetObject("TextBoxData29.MaxLength"), Integer)
        Me.TextBoxData29.Multiline = CType(resources.GetObject("TextBoxData29.Multiline"), Boolean)
        Me.TextBoxData29.Name = "TextBoxData29"
        Me.TextBoxData29.PasswordChar = CType(resources.GetObject("TextBoxData29.PasswordChar"), Char)
        Me.TextBoxData29.RightToLeft = CType(resources.GetObject("TextBoxData29.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxData29.ScrollBars = CType(resources.GetObject("TextBoxData29.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.TextBoxData29, CType(resources.GetObject("TextBoxData29.ShowHelp"), Boolean))
        Me.TextBoxData29.Size = CType(resources.GetObject("TextBoxData29.Size"), System.Drawing.Size)
        Me.TextBoxData29.TabIndex = CType(resources.GetObject("TextBoxData29.TabIndex"), Integer)
        Me.TextBoxData29.Text = resources.GetString("TextBoxData29.Text")
        Me.TextBoxData29.TextAlign = CType(resources.GetObject("TextBoxData29.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBoxData29.Visible = CType(resources.GetObject("TextBoxData29.Visible"), Boolean)
        Me.TextBoxData29.WordWrap = CType(resources.GetObject("TextBoxData29.WordWrap"), Boolean)
        '
        'LabelData29
        '
        Me.LabelData29.AccessibleDescription = resources.GetString("LabelData29.AccessibleDescription")
        Me.LabelData29.AccessibleName = resources.GetString("LabelData29.AccessibleName")
        Me.LabelData29.Anchor = CType(resources.GetObject("LabelData29.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelData29.AutoSize = CType(resources.GetObject("LabelData29.AutoSize"), Boolean)
        Me.LabelData29.Dock = CType(resources.GetObject("LabelData29.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelData29.Enabled = CType(resources.GetObject("LabelData29.Enabled"), Boolean)
        Me.LabelData29.Font = CType(resources.GetObject("LabelData29.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LabelData29, resources.GetString("LabelData29.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LabelData29, CType(resources.GetObject("LabelData29.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LabelData29, resources.GetString("LabelData29.HelpString"))
        Me.LabelData29.Image = CType(resources.GetObject("LabelData29.Image"), System.Drawing.Image)
        Me.LabelData29.ImageAlign = CType(resources.GetObject("LabelData29.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelData29.ImageIndex = CType(resources.GetObject("LabelData29.ImageIndex"), Integer)
        Me.LabelData29.ImeMode = CType(resources.GetObject("LabelData29.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelData29.Location = CType(resources.GetObject("LabelData29.Location"), System.Drawing.Point)
        Me.LabelData29.Name = "LabelData29"
        Me.LabelData29.RightToLeft = CType(resources.GetObject("LabelData29.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LabelData29, CType(resources.GetObject("LabelData29.ShowHelp"), Boolean))
        Me.LabelData29.Size = CType(resources.GetObject("LabelData29.Size"), System.Drawing.Size)
        Me.LabelData29.TabIndex = CType(resources.GetObject("LabelData29.TabIndex"), Integer)
        Me.LabelData29.Text = resources.GetString("LabelData29.Text")
        Me.LabelData29.TextAlign = CType(resources.GetObject("LabelData29.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelData29.Visible = CType(resources.GetObject("LabelData29.Visible"), Boolean)
        '
        'TextBoxData28
        '
        Me.TextBoxData28.AccessibleDescription = resources.GetString("TextBoxData28.AccessibleDescription")
        Me.TextBoxData28.AccessibleName = resources.GetString("TextBoxData28.AccessibleName")
        Me.TextBoxData28.Anchor = CType(resources.GetObject("TextBoxData28.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxData28.AutoSize = CType(resources.GetObject("TextBoxData28.AutoSize"), Boolean)
        Me.TextBoxData28.BackgroundImage = CType(resources.GetObject("TextBoxData28.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxData28.Dock = CType(resources.GetObject("TextBoxData28.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxData28.Enabled = CType(resources.GetObject("TextBoxData28.Enabled"), Boolean)
        Me.TextBoxData28.Font = CType(resources.GetObject("TextBoxData28.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TextBoxData28, resources.GetString("TextBoxData28.HelpKeyword"))

    End Sub
#End Region

End Class
