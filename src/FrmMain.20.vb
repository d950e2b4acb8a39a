Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Text
Imports System.Data.OleDb

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Me.LinkLabelDesign.AccessibleName = resources.GetString("LinkLabelDesign.AccessibleName")
        Me.LinkLabelDesign.Anchor = CType(resources.GetObject("LinkLabelDesign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelDesign.AutoSize = CType(resources.GetObject("LinkLabelDesign.AutoSize"), Boolean)
        Me.LinkLabelDesign.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelDesign.Dock = CType(resources.GetObject("LinkLabelDesign.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelDesign.Enabled = CType(resources.GetObject("LinkLabelDesign.Enabled"), Boolean)
        Me.LinkLabelDesign.Font = CType(resources.GetObject("LinkLabelDesign.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelDesign, resources.GetString("LinkLabelDesign.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelDesign, CType(resources.GetObject("LinkLabelDesign.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelDesign, resources.GetString("LinkLabelDesign.HelpString"))
        Me.LinkLabelDesign.Image = CType(resources.GetObject("LinkLabelDesign.Image"), System.Drawing.Image)
        Me.LinkLabelDesign.ImageAlign = CType(resources.GetObject("LinkLabelDesign.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDesign.ImageIndex = CType(resources.GetObject("LinkLabelDesign.ImageIndex"), Integer)
        Me.LinkLabelDesign.ImeMode = CType(resources.GetObject("LinkLabelDesign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelDesign.LinkArea = CType(resources.GetObject("LinkLabelDesign.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelDesign.Location = CType(resources.GetObject("LinkLabelDesign.Location"), System.Drawing.Point)
        Me.LinkLabelDesign.Name = "LinkLabelDesign"
        Me.LinkLabelDesign.RightToLeft = CType(resources.GetObject("LinkLabelDesign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelDesign, CType(resources.GetObject("LinkLabelDesign.ShowHelp"), Boolean))
        Me.LinkLabelDesign.Size = CType(resources.GetObject("LinkLabelDesign.Size"), System.Drawing.Size)
        Me.LinkLabelDesign.TabIndex = CType(resources.GetObject("LinkLabelDesign.TabIndex"), Integer)
        Me.LinkLabelDesign.TabStop = True
        Me.LinkLabelDesign.Text = resources.GetString("LinkLabelDesign.Text")
        Me.LinkLabelDesign.TextAlign = CType(resources.GetObject("LinkLabelDesign.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelDesign.Visible = CType(resources.GetObject("LinkLabelDesign.Visible"), Boolean)
        '
        'CheckBoxDesign
        '
        Me.CheckBoxDesign.AccessibleDescription = resources.GetString("CheckBoxDesign.AccessibleDescription")
        Me.CheckBoxDesign.AccessibleName = resources.GetString("CheckBoxDesign.AccessibleName")
        Me.CheckBoxDesign.Anchor = CType(resources.GetObject("CheckBoxDesign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDesign.Appearance = CType(resources.GetObject("CheckBoxDesign.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxDesign.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDesign.BackgroundImage = CType(resources.GetObject("CheckBoxDesign.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxDesign.CheckAlign = CType(resources.GetObject("CheckBoxDesign.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDesign.Dock = CType(resources.GetObject("CheckBoxDesign.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxDesign.Enabled = CType(resources.GetObject("CheckBoxDesign.Enabled"), Boolean)
        Me.CheckBoxDesign.FlatStyle = CType(resources.GetObject("CheckBoxDesign.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxDesign.Font = CType(resources.GetObject("CheckBoxDesign.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.CheckBoxDesign, resources.GetString("CheckBoxDesign.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckBoxDesign, CType(resources.GetObject("CheckBoxDesign.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckBoxDesign, resources.GetString("CheckBoxDesign.HelpString"))
        Me.CheckBoxDesign.Image = CType(resources.GetObject("CheckBoxDesign.Image"), System.Drawing.Image)
        Me.CheckBoxDesign.ImageAlign = CType(resources.GetObject("CheckBoxDesign.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDesign.ImageIndex = CType(resources.GetObject("CheckBoxDesign.ImageIndex"), Integer)
        Me.CheckBoxDesign.ImeMode = CType(resources.GetObject("CheckBoxDesign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxDesign.Location = CType(resources.GetObject("CheckBoxDesign.Location"), System.Drawing.Point)
        Me.CheckBoxDesign.Name = "CheckBoxDesign"
        Me.CheckBoxDesign.RightToLeft = CType(resources.GetObject("CheckBoxDesign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxDesign, CType(resources.GetObject("CheckBoxDesign.ShowHelp"), Boolean))
        Me.CheckBoxDesign.Size = CType(resources.GetObject("CheckBoxDesign.Size"), System.Drawing.Size)
        Me.CheckBoxDesign.TabIndex = CType(resources.GetObject("CheckBoxDesign.TabIndex"), Integer)
        Me.CheckBoxDesign.Text = resources.GetString("CheckBoxDesign.Text")
        Me.CheckBoxDesign.TextAlign = CType(resources.GetObject("CheckBoxDesign.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxDesign.Visible = CType(resources.GetObject("CheckBoxDesign.Visible"), Boolean)
        '
        'GroupBoxVorlageClipart
        '
        Me.GroupBoxVorlageClipart.AccessibleDescription = resources.GetString("GroupBoxVorlageClipart.AccessibleDescription")
        Me.GroupBoxVorlageClipart.AccessibleName = resources.GetString("GroupBoxVorlageClipart.AccessibleName")
        Me.GroupBoxVorlageClipart.Anchor = CType(resources.GetObject("GroupBoxVorlageClipart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxVorlageClipart.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxVorlageClipart.BackgroundImage = CType(resources.GetObject("GroupBoxVorlageClipart.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxVorlageClipart.Controls.Add(Me.PanelCliparts)
        Me.GroupBoxVorlageClipart.Controls.Add(Me.LinkLabelBildBearbeiten)
        Me.GroupBoxVorlageClipart.Controls.Add(Me.LinkLabelBildLaden)
        Me.GroupBoxVorlageClipart.Controls.Add(Me.CheckBoxBildLaden)
        Me.GroupBoxVorlageClipart.Dock = CType(resources.GetObject("GroupBoxVorlageClipart.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxVorlageClipart.Enabled = CType(resources.GetObject("GroupBoxVorlageClipart.Enabled"), Boolean)
        Me.GroupBoxVorlageClipart.Font = CType(resources.GetObject("GroupBoxVorlageClipart.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxVorlageClipart, resources.GetString("GroupBoxVorlageClipart.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxVorlageClipart, CType(resources.GetObject("GroupBoxVorlageClipart.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBoxVorlageClipart, resources.GetString("GroupBoxVorlageClipart.HelpString"))
        Me.GroupBoxVorlageClipart.ImeMode = CType(resources.GetObject("GroupBoxVorlageClipart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxVorlageClipart.Location = CType(resources.GetObject("GroupBoxVorlageClipart.Location"), System.Drawing.Point)
        Me.GroupBoxVorlageClipart.Name = "GroupBoxVorlageClipart"
        Me.GroupBoxVorlageClipart.RightToLeft = CType(resources.GetObject("GroupBoxVorlageClipart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.GroupBoxVorlageClipart, CType(resources.GetObject("GroupBoxVorlageClipart.ShowHelp"), Boolean))
        Me.GroupBoxVorlageClipart.Size = CType(resources.GetObject("GroupBoxVorlageClipart.Size"), System.Drawing.Size)
        Me.GroupBoxVorlageClipart.TabIndex = CType(resources.GetObject("GroupBoxVorlageClipart.TabIndex"), Integer)
        Me.GroupBoxVorlageClipart.TabStop = False
        Me.GroupBoxVorlageClipart.Text = resources.GetString("GroupBoxVorlageClipart.Text")
        Me.GroupBoxVorlageClipart.Visible = CType(resources.GetObject("GroupBoxVorlageClipart.Visible"), Boolean)
        '
        'PanelCliparts
        '
        Me.PanelCliparts.AccessibleDescription = resources.GetString("PanelCliparts.AccessibleDescription")
        Me.PanelCliparts.AccessibleName = resources.GetString("PanelCliparts.AccessibleName")
        Me.PanelCliparts.Anchor = CType(resources.GetObject("PanelCliparts.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelCliparts.AutoScroll = CType(resources.GetObject("PanelCliparts.AutoScroll"), Boolean)
        Me.PanelCliparts.AutoScrollMargin = CType(resources.GetObject("PanelCliparts.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelCliparts.AutoScrollMinSize = CType(resources.GetObject("PanelCliparts.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelCliparts.BackgroundImage = CType(resources.GetObject("PanelCliparts.BackgroundImage"), System.Drawing.Image)
        Me.PanelCliparts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCliparts.Controls.Add(Me.PictureBoxCliparts)
        Me.PanelCliparts.Dock = CType(resources.GetObject("PanelCliparts.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelCliparts.Enabled = CType(resources.GetObject("PanelCliparts.Enabled"), Boolean)
        Me.PanelCliparts.Font = CType(resources.GetObject("PanelCliparts.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PanelCliparts, resources.GetString("PanelCliparts.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PanelCliparts, CType(resources.GetObject("PanelCliparts.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PanelCliparts, resources.GetString("PanelCliparts.HelpString"))
        Me.PanelCliparts.ImeMode = CType(resources.GetObject("PanelCliparts.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelCliparts.Location = CType(resources.GetObject("PanelCliparts.Location"), System.Drawing.Point)
        Me.PanelCliparts.Name = "PanelCliparts"
        Me.PanelCliparts.RightToLeft = CType(resources.GetObject("PanelCliparts.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PanelCliparts, CType(resources.GetObject("PanelCliparts.ShowHelp"), Boolean))
        Me.PanelCliparts.Size = CType(resources.GetObject("PanelCliparts.Size"), System.Drawing.Size)
        Me.PanelCliparts.TabIndex = CType(resources.GetObject("PanelCliparts.TabIndex"), Integer)
        Me.PanelCliparts.Text = resources.GetString("PanelCliparts.Text")
        Me.PanelCliparts.Visible = CType(resources.GetObject("PanelCliparts.Visible"), Boolean)
        '
        'PictureBoxCliparts
        '
        Me.PictureBoxCliparts.AccessibleDescription = resources.GetString("PictureBoxCliparts.AccessibleDescription")
        Me.PictureBoxCliparts.AccessibleName = resources.GetString("PictureBoxCliparts.AccessibleName")
        Me.PictureBoxCliparts.Anchor = CType(resources.GetObject("PictureBoxCliparts.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxCliparts.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBoxCliparts.BackgroundImage = CType(resources.GetObject("PictureBoxCliparts.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCliparts.Dock = CType(resources.GetObject("PictureBoxCliparts.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxCliparts.Enabled = CType(resources.GetObject("PictureBoxCliparts.Enabled"), Boolean)
        Me.PictureBoxCliparts.Font = CType(resources.GetObject("PictureBoxCliparts.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PictureBoxCliparts, resources.GetString("PictureBoxCliparts.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PictureBoxCliparts, CType(resources.GetObject("PictureBoxCliparts.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PictureBoxCliparts, resources.GetString("PictureBoxCliparts.HelpString"))
        Me.PictureBoxCliparts.Image = CType(resources.GetObject("PictureBoxCliparts.Image"), System.Drawing.Image)
        Me.PictureBoxCliparts.ImeMode = CType(resources.GetObject("PictureBoxCliparts.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxCliparts.Location = CType(resources.GetObject("PictureBoxCliparts.Location"), System.Drawing.Point)
        Me.PictureBoxCliparts.Name = "PictureBoxCliparts"
        Me.PictureBoxCliparts.RightToLeft = CType(resources.GetObject("PictureBoxCliparts.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PictureBoxCliparts, CType(resources.GetObject("PictureBoxCliparts.ShowHelp"), Boolean))
        Me.PictureBoxCliparts.Size = CType(resources.GetObject("PictureBoxCliparts.Size"), System.Drawing.Size)
        Me.PictureBoxCliparts.SizeMode = CType(resources.GetObject("PictureBoxCliparts.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxCliparts.TabIndex = CType(resources.GetObject("PictureBoxCliparts.TabIndex"), Integer)
        Me.PictureBoxCliparts.TabStop = False
        Me.PictureBoxCliparts.Text = resources.GetString("PictureBoxCliparts.Text")
        Me.PictureBoxCliparts.Visible = CType(resources.GetObject("PictureBoxCliparts.Visible"), Boolean)
        '
        'LinkLabelBildBearbeiten
        '
        Me.LinkLabelBildBearbeiten.AccessibleDescription = resources.GetString("LinkLabelBildBearbeiten.AccessibleDescription")
        Me.LinkLabelBildBearbeiten.AccessibleName = resources.GetString("LinkLabelBildBearbeiten.AccessibleName")
        Me.LinkLabelBildBearbeiten.Anchor = CType(resources.GetObject("LinkLabelBildBearbeiten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelBildBearbeiten.AutoSize = CType(resources.GetObject("LinkLabelBildBearbeiten.AutoSize"), Boolean)
        Me.LinkLabelBildBearbeiten.Dock = CType(resources.GetObject("LinkLabelBildBearbeiten.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelBildBearbeiten.Enabled = CType(resources.GetObject("LinkLabelBildBearbeiten.Enabled"), Boolean)
        Me.LinkLabelBildBearbeiten.Font = CType(resources.GetObject("LinkLabelBildBearbeiten.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelBildBearbeiten, resources.GetString("LinkLabelBildBearbeiten.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelBildBearbeiten, CType(resources.GetObject("LinkLabelBildBearbeiten.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelBildBearbeiten, resources.GetString("LinkLabelBildBearbeiten.HelpString"))
        Me.LinkLabelBildBearbeiten.Image = CType(resources.GetObject("LinkLabelBildBearbeiten.Image"), System.Drawing.Image)
        Me.LinkLabelBildBearbeiten.ImageAlign = CType(resources.GetObject("LinkLabelBildBearbeiten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelBildBearbeiten.ImageIndex = CType(resources.GetObject("LinkLabelBildBearbeiten.ImageIndex"), Integer)
        Me.LinkLabelBildBearbeiten.ImeMode = CType(resources.GetObject("LinkLabelBildBearbeiten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelBildBearbeiten.LinkArea = CType(resources.GetObject("LinkLabelBildBearbeiten.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelBildBearbeiten.Location = CType(resources.GetObject("LinkLabelBildBearbeiten.Location"), System.Drawing.Point)
        Me.LinkLabelBildBearbeiten.Name = "LinkLabelBildBearbeiten"
        Me.LinkLabelBildBearbeiten.RightToLeft = CType(resources.GetObject("LinkLabelBildBearbeiten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelBildBearbeiten, CType(resources.GetObject("LinkLabelBildBearbeiten.ShowHelp"), Boolean))
        Me.LinkLabelBildBearbeiten.Size = CType(resources.GetObject("LinkLabelBildBearbeiten.Size"), System.Drawing.Size)
        Me.LinkLabelBildBearbeiten.TabIndex = CType(resources.GetObject("LinkLabelBildBearbeiten.TabIndex"), Integer)
        Me.LinkLabelBildBearbeiten.TabStop = True
        Me.LinkLabelBildBearbeiten.Text = resources.GetString("LinkLabelBildBearbeiten.Text")
        Me.LinkLabelBildBearbeiten.TextAlign = CType(resources.GetObject("LinkLabelBildBearbeiten.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelBildBearbeiten.Visible = CType(resources.GetObject("LinkLabelBildBearbeiten.Visible"), Boolean)
        '
        'LinkLabelBildLaden
        '
        Me.LinkLabelBildLaden.AccessibleDescription = resources.GetString("LinkLabelBildLaden.AccessibleDescription")
        Me.LinkLabelBildLaden.AccessibleName = resources.GetString("LinkLabelBildLaden.AccessibleName")
        Me.LinkLabelBildLaden.Anchor = CType(resources.GetObject("LinkLabelBildLaden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelBildLaden.AutoSize = CType(resources.GetObject("LinkLabelBildLaden.AutoSize"), Boolean)
        Me.LinkLabelBildLaden.Dock = CType(resources.GetObject("LinkLabelBildLaden.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelBildLaden.Enabled = CType(resources.GetObject("LinkLabelBildLaden.Enabled"), Boolean)
        Me.LinkLabelBildLaden.Font = CType(resources.GetObject("LinkLabelBildLaden.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelBildLaden, resources.GetString("LinkLabelBildLaden.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelBildLaden, CType(resources.GetObject("LinkLabelBildLaden.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelBildLaden, resources.GetString("LinkLabelBildLaden.HelpString"))
        Me.LinkLabelBildLaden.Image = CType(resources.GetObject("LinkLabelBildLaden.Image"), System.Drawing.Image)
        Me.LinkLabelBildLaden.ImageAlign = CType(resources.GetObject("LinkLabelBildLaden.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelBildLaden.ImageIndex = CType(resources.GetObject("LinkLabelBildLaden.ImageIndex"), Integer)
        Me.LinkLabelBildLaden.ImeMode = CType(resources.GetObject("LinkLabelBildLaden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelBildLaden.LinkArea = CType(resources.GetObject("LinkLabelBildLaden.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelBildLaden.Location = CType(resources.GetObject("LinkLabelBildLaden.Location"), System.Drawing.Point)
        Me.LinkLabelBildLaden.Name = "LinkLabelBildLaden"
        Me.LinkLabelBildLaden.RightToLeft = CType(resources.GetObject("LinkLabelBildLaden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelBildLaden, CType(resources.GetObject("LinkLabelBildLaden.ShowHelp"), Boolean))
        Me.LinkLabelBildLaden.Size = CType(resources.GetObject("LinkLabelBildLaden.Size"), System.Drawing.Size)
        Me.LinkLabelBildLaden.TabIndex = CType(resources.GetObject("LinkLabelBildLaden.TabIndex"), Integer)
        Me.LinkLabelBildLaden.TabStop = True
        Me.LinkLabelBildLaden.Text = resources.GetString("LinkLabelBildLaden.Text")
        Me.LinkLabelBildLaden.TextAlign = CType(resources.GetObject("LinkLabelBildLaden.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelBildLaden.Visible = CType(resources.GetObject("LinkLabelBildLaden.Visible"), Boolean)
        '
        'CheckBoxBildLaden
        '
        Me.CheckBoxBildLaden.AccessibleDescription = resources.GetString("CheckBoxBildLaden.AccessibleDescription")
        Me.CheckBoxBildLaden.AccessibleName = resources.GetString("CheckBoxBildLaden.AccessibleName")
        Me.CheckBoxBildLaden.Anchor = CType(resources.GetObject("CheckBoxBildLaden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBildLaden.Appearance = CType(resources.GetObject("CheckBoxBildLaden.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxBildLaden.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxBildLaden.BackgroundImage = CType(resources.GetObject("CheckBoxBildLaden.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxBildLaden.CheckAlign = CType(resources.GetObject("CheckBoxBildLaden.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBildLaden.Dock = CType(resources.GetObject("CheckBoxBildLaden.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxBildLaden.Enabled = CType(resources.GetObject("CheckBoxBildLaden.Enabled"), Boolean)
        Me.CheckBoxBildLaden.FlatStyle = CType(resources.GetObject("CheckBoxBildLaden.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxBildLaden.Font = CType(resources.GetObject("CheckBoxBildLaden.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.CheckBoxBildLaden, resources.GetString("CheckBoxBildLaden.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckBoxBildLaden, CType(resources.GetObject("CheckBoxBildLaden.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckBoxBildLaden, resources.GetString("CheckBoxBildLaden.HelpString"))
        Me.CheckBoxBildLaden.Image = CType(resources.GetObject("CheckBoxBildLaden.Image"), System.Drawing.Image)
        Me.CheckBoxBildLaden.ImageAlign = CType(resources.GetObject("CheckBoxBildLaden.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBildLaden.ImageIndex = CType(resources.GetObject("CheckBoxBildLaden.ImageIndex"), Integer)
        Me.CheckBoxBildLaden.ImeMode = CType(resources.GetObject("CheckBoxBildLaden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxBildLaden.Location = CType(resources.GetObject("CheckBoxBildLaden.Location"), System.Drawing.Point)
        Me.CheckBoxBildLaden.Name = "CheckBoxBildLaden"
        Me.CheckBoxBildLaden.RightToLeft = CType(resources.GetObject("CheckBoxBildLaden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxBildLaden, CType(resources.GetObject("CheckBoxBildLaden.ShowHelp"), Boolean))
        Me.CheckBoxBildLaden.Size = CType(resources.GetObject("CheckBoxBildLaden.Size"), System.Drawing.Size)
        Me.CheckBoxBildLaden.TabIndex = CType(resources.GetObject("CheckBoxBildLaden.TabIndex"), Integer)
        Me.CheckBoxBildLaden.Text = resources.GetString("CheckBoxBildLaden.Text")
        Me.CheckBoxBildLaden.TextAlign = CType(resources.GetObject("CheckBoxBildLaden.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxBildLaden.Visible = CType(resources.GetObject("CheckBoxBildLaden.Visible"), Boolean)
        '
        'GroupBoxVorlageFrame
        '
        Me.GroupBoxVorlageFrame.AccessibleDescription = resources.GetString("GroupBoxVorlageFrame.AccessibleDescription")
        Me.GroupBoxVorlageFrame.AccessibleName = resources.GetString("GroupBoxVorlageFrame.AccessibleName")
        Me.GroupBoxVorlageFrame.Anchor = CType(resources.GetObject("GroupBoxVorlageFrame.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxVorlageFrame.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxVorlageFrame.BackgroundImage = CType(resources.GetObject("GroupBoxVorlageFrame.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxVorlageFrame.Controls.Add(Me.PanelFrame)
        Me.GroupBoxVorlageFrame.Controls.Add(Me.LinkLabelRahmenBearbeiten)
        Me.GroupBoxVorlageFrame.Controls.Add(Me.CheckBoxRahmenAnzeigen)
        Me.GroupBoxVorlageFrame.Dock = CType(resources.GetObject("GroupBoxVorlageFrame.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxVorlageFrame.Enabled = CType(resources.GetObject("GroupBoxVorlageFrame.Enabled"), Boolean)
        Me.GroupBoxVorlageFrame.Font = CType(resources.GetObject("GroupBoxVorlageFrame.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxVorlageFrame, resources.GetString("GroupBoxVorlageFrame.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxVorlageFrame, CType(resources.GetObject("GroupBoxVorlageFrame.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBoxVorlageFrame, resources.GetString("GroupBoxVorlageFrame.HelpString"))
        Me.GroupBoxVorlageFrame.ImeMode = CType(resources.GetObject("GroupBoxVorlageFrame.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxVorlageFrame.Location = CType(resources.GetObject("GroupBoxVorlageFrame.Location"), System.Drawing.Point)
        Me.GroupBoxVorlageFrame.Name = "GroupBoxVorlageFrame"
        Me.GroupBoxVorlageFrame.RightToLeft = CType(resources.GetObject("GroupBoxVorlageFrame.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.GroupBoxVorlageFrame, CType(resources.GetObject("GroupBoxVorlageFrame.ShowHelp"), Boolean))
        Me.GroupBoxVorlageFrame.Size = CType(resources.GetObject("GroupBoxVorlageFrame.Size"), System.Drawing.Size)
        Me.GroupBoxVorlageFrame.TabIndex = CType(resources.GetObject("GroupBoxVorlageFrame.TabIndex"), Integer)
        Me.GroupBoxVorlageFrame.TabStop = False
        Me.GroupBoxVorlageFrame.Text = resources.GetString("GroupBoxVorlageFrame.Text")
        Me.GroupBoxVorlageFrame.Visible = CType(resources.GetObject("GroupBoxVorlageFrame.Visible"), Boolean)
        '
        'PanelFrame
        '
        Me.PanelFrame.AccessibleDescription = resources.GetString("PanelFrame.AccessibleDescription")
        Me.PanelFrame.AccessibleName = resources.GetString("PanelFrame.AccessibleName")
        Me.PanelFrame.Anchor = CType(resources.GetObject("PanelFrame.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelFrame.AutoScroll = CType(resources.GetObject("PanelFrame.AutoScroll"), Boolean)
        Me.PanelFrame.AutoScrollMargin = CType(resources.GetObject("PanelFrame.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelFrame.AutoScrollMinSize = CType(resources.GetObject("PanelFrame.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelFrame.BackgroundImage = CType(resources.GetObject("PanelFrame.BackgroundImage"), System.Drawing.Image)
        Me.PanelFrame.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelFrame.Controls.Add(Me.PictureBoxFrame)
        Me.PanelFrame.Dock = CType(resources.GetObject("PanelFrame.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelFrame.Enabled = CType(resources.GetObject("PanelFrame.Enabled"), Boolean)
        Me.PanelFrame.Font = CType(resources.GetObject("PanelFrame.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PanelFrame, resources.GetString("PanelFrame.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PanelFrame, CType(resources.GetObject("PanelFrame.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PanelFrame, resources.GetString("PanelFrame.HelpString"))
        Me.PanelFrame.ImeMode = CType(resources.GetObject("PanelFrame.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelFrame.Location = CType(resources.GetObject("PanelFrame.Location"), System.Drawing.Point)
        Me.PanelFrame.Name = "PanelFrame"
        Me.PanelFrame.RightToLeft = CType(resources.GetObject("PanelFrame.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PanelFrame, CType(resources.GetObject("PanelFrame.ShowHelp"), Boolean))
        Me.PanelFrame.Size = CType(resources.GetObject("PanelFrame.Size"), System.Drawing.Size)
        Me.PanelFrame.TabIndex = CType(resources.GetObject("PanelFrame.TabIndex"), Integer)
        Me.PanelFrame.Text = resources.GetString("PanelFrame.Text")
        Me.PanelFrame.Visible = CType(resources.GetObject("PanelFrame.Visible"), Boolean)
        '
        'PictureBoxFrame
        '
        Me.PictureBoxFrame.AccessibleDescription = resources.GetString("PictureBoxFrame.AccessibleDescription")
        Me.PictureBoxFrame.AccessibleName = resources.GetString("PictureBoxFrame.AccessibleName")
        Me.PictureBoxFrame.Anchor = CType(resources.GetObject("PictureBoxFrame.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxFrame.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBoxFrame.BackgroundImage = CType(resources.GetObject("PictureBoxFrame.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxFrame.Dock = CType(resources.GetObject("PictureBoxFrame.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBoxFrame.Enabled = CType(resources.GetObject("PictureBoxFrame.Enabled"), Boolean)
        Me.PictureBoxFrame.Font = CType(resources.GetObject("PictureBoxFrame.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PictureBoxFrame, resources.GetString("PictureBoxFrame.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PictureBoxFrame, CType(resources.GetObject("PictureBoxFrame.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PictureBoxFrame, resources.GetString("PictureBoxFrame.HelpString"))
        Me.PictureBoxFrame.Image = CType(resources.GetObject("PictureBoxFrame.Image"), System.Drawing.Image)
        Me.PictureBoxFrame.ImeMode = CType(resources.GetObject("PictureBoxFrame.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBoxFrame.Location = CType(resources.GetObject("PictureBoxFrame.Location"), System.Drawing.Point)
        Me.PictureBoxFrame.Name = "PictureBoxFrame"
        Me.PictureBoxFrame.RightToLeft = CType(resources.GetObject("PictureBoxFrame.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PictureBoxFrame, CType(resources.GetObject("PictureBoxFrame.ShowHelp"), Boolean))
        Me.PictureBoxFrame.Size = CType(resources.GetObject("PictureBoxFrame.Size"), System.Drawing.Size)
        Me.PictureBoxFrame.SizeMode = CType(resources.GetObject("PictureBoxFrame.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBoxFrame.TabIndex = CType(resources.GetObject("PictureBoxFrame.TabIndex"), Integer)
        Me.PictureBoxFrame.TabStop = False
        Me.PictureBoxFrame.Text = resources.GetString("PictureBoxFrame.Text")
        Me.PictureBoxFrame.Visible = CType(resources.GetObject("PictureBoxFrame.Visible"), Boolean)
        '
        'LinkLabelRahmenBearbeiten
        '
        Me.LinkLabelRahmenBearbeiten.AccessibleDescription = resources.GetString("LinkLabelRahmenBearbeiten.AccessibleDescription")
        Me.LinkLabelRahmenBearbeiten.AccessibleName = resources.GetString("LinkLabelRahmenBearbeiten.AccessibleName")
        Me.LinkLabelRahmenBearbeiten.Anchor = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelRahmenBearbeiten.AutoSize = CType(resources.GetObject("LinkLabelRahmenBearbeiten.AutoSize"), Boolean)
        Me.LinkLabelRahmenBearbeiten.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelRahmenBearbeiten.Dock = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabelRahmenBearbeiten.Enabled = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Enabled"), Boolean)
        Me.LinkLabelRahmenBearbeiten.Font = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinkLabelRahmenBearbeiten, resources.GetString("LinkLabelRahmenBearbeiten.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinkLabelRahmenBearbeiten, CType(resources.GetObject("LinkLabelRahmenBearbeiten.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinkLabelRahmenBearbeiten, resources.GetString("LinkLabelRahmenBearbeiten.HelpString"))
        Me.LinkLabelRahmenBearbeiten.Image = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Image"), System.Drawing.Image)
        Me.LinkLabelRahmenBearbeiten.ImageAlign = CType(resources.GetObject("LinkLabelRahmenBearbeiten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelRahmenBearbeiten.ImageIndex = CType(resources.GetObject("LinkLabelRahmenBearbeiten.ImageIndex"), Integer)
        Me.LinkLabelRahmenBearbeiten.ImeMode = CType(resources.GetObject("LinkLabelRahmenBearbeiten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabelRahmenBearbeiten.LinkArea = CType(resources.GetObject("LinkLabelRahmenBearbeiten.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabelRahmenBearbeiten.Location = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Location"), System.Drawing.Point)
        Me.LinkLabelRahmenBearbeiten.Name = "LinkLabelRahmenBearbeiten"
        Me.LinkLabelRahmenBearbeiten.RightToLeft = CType(resources.GetObject("LinkLabelRahmenBearbeiten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinkLabelRahmenBearbeiten, CType(resources.GetObject("LinkLabelRahmenBearbeiten.ShowHelp"), Boolean))
        Me.LinkLabelRahmenBearbeiten.Size = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Size"), System.Drawing.Size)
        Me.LinkLabelRahmenBearbeiten.TabIndex = CType(resources.GetObject("LinkLabelRahmenBearbeiten.TabIndex"), Integer)
        Me.LinkLabelRahmenBearbeiten.TabStop = True
        Me.LinkLabelRahmenBearbeiten.Text = resources.GetString("LinkLabelRahmenBearbeiten.Text")
        Me.LinkLabelRahmenBearbeiten.TextAlign = CType(resources.GetObject("LinkLabelRahmenBearbeiten.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabelRahmenBearbeiten.Visible = CType(resources.GetObject("LinkLabelRahmenBearbeiten.Visible"), Boolean)
        '
        'CheckBoxRahmenAnzeigen
        '
        Me.CheckBoxRahmenAnzeigen.AccessibleDescription = resources.GetString("CheckBoxRahmenAnzeigen.AccessibleDescription")
        Me.CheckBoxRahmenAnzeigen.AccessibleName = resources.GetString("CheckBoxRahmenAnzeigen.AccessibleName")
        Me.CheckBoxRahmenAnzeigen.Anchor = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRahmenAnzeigen.Appearance = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxRahmenAnzeigen.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxRahmenAnzeigen.BackgroundImage = CType(resources.GetObject("CheckBoxRahmenAnzeigen.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxRahmenAnzeigen.CheckAlign = CType(resources.GetObject("CheckBoxRahmenAnzeigen.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenAnzeigen.Dock = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxRahmenAnzeigen.Enabled = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Enabled"), Boolean)
        Me.CheckBoxRahmenAnzeigen.FlatStyle = CType(resources.GetObject("CheckBoxRahmenAnzeigen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxRahmenAnzeigen.Font = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.CheckBoxRahmenAnzeigen, resources.GetString("CheckBoxRahmenAnzeigen.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckBoxRahmenAnzeigen, CType(resources.GetObject("CheckBoxRahmenAnzeigen.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckBoxRahmenAnzeigen, resources.GetString("CheckBoxRahmenAnzeigen.HelpString"))
        Me.CheckBoxRahmenAnzeigen.Image = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Image"), System.Drawing.Image)
        Me.CheckBoxRahmenAnzeigen.ImageAlign = CType(resources.GetObject("CheckBoxRahmenAnzeigen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenAnzeigen.ImageIndex = CType(resources.GetObject("CheckBoxRahmenAnzeigen.ImageIndex"), Integer)
        Me.CheckBoxRahmenAnzeigen.ImeMode = CType(resources.GetObject("CheckBoxRahmenAnzeigen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxRahmenAnzeigen.Location = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Location"), System.Drawing.Point)
        Me.CheckBoxRahmenAnzeigen.Name = "CheckBoxRahmenAnzeigen"
        Me.CheckBoxRahmenAnzeigen.RightToLeft = CType(resources.GetObject("CheckBoxRahmenAnzeigen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxRahmenAnzeigen, CType(resources.GetObject("CheckBoxRahmenAnzeigen.ShowHelp"), Boolean))
        Me.CheckBoxRahmenAnzeigen.Size = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Size"), System.Drawing.Size)
        Me.CheckBoxRahmenAnzeigen.TabIndex = CType(resources.GetObject("CheckBoxRahmenAnzeigen.TabIndex"), Integer)
        Me.CheckBoxRahmenAnzeigen.Text = resources.GetString("CheckBoxRahmenAnzeigen.Text")
        Me.CheckBoxRahmenAnzeigen.TextAlign = CType(resources.GetObject("CheckBoxRahmenAnzeigen.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxRahmenAnzeigen.Visible = CType(resources.GetObject("CheckBoxRahmenAnzeigen.Visible"), Boolean)
        '
        'GroupBoxVorlageBackgrong
        '
        Me.GroupBoxVorlageBackgrong.AccessibleDescription = resources.GetString("GroupBoxVorlageBackgrong.AccessibleDescription")
        Me.GroupBoxVorlageBackgrong.AccessibleName = resources.GetString("GroupBoxVorlageBackgrong.AccessibleName")
        Me.GroupBoxVorlageBackgrong.Anchor = CType(resources.GetObject("GroupBoxVorlageBackgrong.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxVorlageBackgrong.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxVorlageBackgrong.BackgroundImage = CType(resources.GetObject("GroupBoxVorlageBackgrong.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxVorlageBackgrong.Controls.Add(Me.PanelBackground)
        Me.GroupBoxVorlageBackgrong.Controls.Add(Me.LinkLabelHintergrundBearbeiten)
        Me.GroupBoxVorlageBackgrong.Controls.Add(Me.CheckBoxHintergrundAnzeigen)
        Me.GroupBoxVorlageBackgrong.Dock = CType(resources.GetObject("GroupBoxVorlageBackgrong.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxVorlageBackgrong.Enabled = CType(resources.GetObject("GroupBoxVorlageBackgrong.Enabled"), Boolean)
        Me.GroupBoxVorlageBackgrong.Font = CType(resources.GetObject("GroupBoxVorlageBackgrong.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxVorlageBackgrong, resources.GetString("GroupBoxVorlageBackgrong.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxVorlageBackgrong, CType(resources.GetObject("GroupBoxVorlageBackgrong.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBoxVorlageBackgrong, resources.GetString("GroupBoxVorlageBackgrong.HelpString"))
        Me.GroupBoxVorlageBackgrong.ImeMode = CType(resources.GetObject("GroupBoxVorlageBackgrong.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxVorlageBackgrong.Location = CType(resources.GetObject("GroupBoxVorlageBackgrong.Location"), System.Drawing.Point)
        Me.GroupBoxVorlageBackgrong.Name = "GroupBoxVorlageBackgrong"
        Me.GroupBoxVorlageBackgrong.RightToLeft = CType(resources.GetObject("GroupBoxVorlageBackgrong.RightToLeft"), System.Windows.Forms.RightToLeft)

    End Sub

End Class
