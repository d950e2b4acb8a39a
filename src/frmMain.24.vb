#Region "Imports "

Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports System.Drawing.Printing

#End Region 'Imports

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart23()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        '
        'ToolBarText
        '
        Me.HelpProvider1.SetHelpNavigator(Me.ToolBarText, CType(resources.GetObject("ToolBarText.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ToolBarText, resources.GetString("ToolBarText.HelpString"))
        Me.ToolBarText.ImageList = Me.ImageListToolbar1
        Me.ToolBarText.ImeMode = CType(resources.GetObject("ToolBarText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ToolBarText.Location = CType(resources.GetObject("ToolBarText.Location"), System.Drawing.Point)
        Me.ToolBarText.Name = "ToolBarText"
        Me.ToolBarText.RightToLeft = CType(resources.GetObject("ToolBarText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.ToolBarText, CType(resources.GetObject("ToolBarText.ShowHelp"), Boolean))
        Me.ToolBarText.ShowToolTips = CType(resources.GetObject("ToolBarText.ShowToolTips"), Boolean)
        Me.ToolBarText.Size = CType(resources.GetObject("ToolBarText.Size"), System.Drawing.Size)
        Me.ToolBarText.TabIndex = CType(resources.GetObject("ToolBarText.TabIndex"), Integer)
        Me.ToolBarText.TextAlign = CType(resources.GetObject("ToolBarText.TextAlign"), System.Windows.Forms.ToolBarTextAlign)
        Me.ToolBarText.Visible = CType(resources.GetObject("ToolBarText.Visible"), Boolean)
        Me.ToolBarText.Wrappable = CType(resources.GetObject("ToolBarText.Wrappable"), Boolean)
        '
        'ToolBarButtonFontBig
        '
        Me.ToolBarButtonFontBig.Enabled = CType(resources.GetObject("ToolBarButtonFontBig.Enabled"), Boolean)
        Me.ToolBarButtonFontBig.ImageIndex = CType(resources.GetObject("ToolBarButtonFontBig.ImageIndex"), Integer)
        Me.ToolBarButtonFontBig.Text = resources.GetString("ToolBarButtonFontBig.Text")
        Me.ToolBarButtonFontBig.ToolTipText = resources.GetString("ToolBarButtonFontBig.ToolTipText")
        Me.ToolBarButtonFontBig.Visible = CType(resources.GetObject("ToolBarButtonFontBig.Visible"), Boolean)
        '
        'ToolBarButtonFontSmall
        '
        Me.ToolBarButtonFontSmall.Enabled = CType(resources.GetObject("ToolBarButtonFontSmall.Enabled"), Boolean)
        Me.ToolBarButtonFontSmall.ImageIndex = CType(resources.GetObject("ToolBarButtonFontSmall.ImageIndex"), Integer)
        Me.ToolBarButtonFontSmall.Text = resources.GetString("ToolBarButtonFontSmall.Text")
        Me.ToolBarButtonFontSmall.ToolTipText = resources.GetString("ToolBarButtonFontSmall.ToolTipText")
        Me.ToolBarButtonFontSmall.Visible = CType(resources.GetObject("ToolBarButtonFontSmall.Visible"), Boolean)
        '
        'ToolBarButtonS1
        '
        Me.ToolBarButtonS1.Enabled = CType(resources.GetObject("ToolBarButtonS1.Enabled"), Boolean)
        Me.ToolBarButtonS1.ImageIndex = CType(resources.GetObject("ToolBarButtonS1.ImageIndex"), Integer)
        Me.ToolBarButtonS1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonS1.Text = resources.GetString("ToolBarButtonS1.Text")
        Me.ToolBarButtonS1.ToolTipText = resources.GetString("ToolBarButtonS1.ToolTipText")
        Me.ToolBarButtonS1.Visible = CType(resources.GetObject("ToolBarButtonS1.Visible"), Boolean)
        '
        'ToolBarButtonFontBold
        '
        Me.ToolBarButtonFontBold.Enabled = CType(resources.GetObject("ToolBarButtonFontBold.Enabled"), Boolean)
        Me.ToolBarButtonFontBold.ImageIndex = CType(resources.GetObject("ToolBarButtonFontBold.ImageIndex"), Integer)
        Me.ToolBarButtonFontBold.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontBold.Text = resources.GetString("ToolBarButtonFontBold.Text")
        Me.ToolBarButtonFontBold.ToolTipText = resources.GetString("ToolBarButtonFontBold.ToolTipText")
        Me.ToolBarButtonFontBold.Visible = CType(resources.GetObject("ToolBarButtonFontBold.Visible"), Boolean)
        '
        'ToolBarButtonFontItalic
        '
        Me.ToolBarButtonFontItalic.Enabled = CType(resources.GetObject("ToolBarButtonFontItalic.Enabled"), Boolean)
        Me.ToolBarButtonFontItalic.ImageIndex = CType(resources.GetObject("ToolBarButtonFontItalic.ImageIndex"), Integer)
        Me.ToolBarButtonFontItalic.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontItalic.Text = resources.GetString("ToolBarButtonFontItalic.Text")
        Me.ToolBarButtonFontItalic.ToolTipText = resources.GetString("ToolBarButtonFontItalic.ToolTipText")
        Me.ToolBarButtonFontItalic.Visible = CType(resources.GetObject("ToolBarButtonFontItalic.Visible"), Boolean)
        '
        'ToolBarButtonFontUnterline
        '
        Me.ToolBarButtonFontUnterline.Enabled = CType(resources.GetObject("ToolBarButtonFontUnterline.Enabled"), Boolean)
        Me.ToolBarButtonFontUnterline.ImageIndex = CType(resources.GetObject("ToolBarButtonFontUnterline.ImageIndex"), Integer)
        Me.ToolBarButtonFontUnterline.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontUnterline.Text = resources.GetString("ToolBarButtonFontUnterline.Text")
        Me.ToolBarButtonFontUnterline.ToolTipText = resources.GetString("ToolBarButtonFontUnterline.ToolTipText")
        Me.ToolBarButtonFontUnterline.Visible = CType(resources.GetObject("ToolBarButtonFontUnterline.Visible"), Boolean)
        '
        'ToolBarButtonFontStretch
        '
        Me.ToolBarButtonFontStretch.Enabled = CType(resources.GetObject("ToolBarButtonFontStretch.Enabled"), Boolean)
        Me.ToolBarButtonFontStretch.ImageIndex = CType(resources.GetObject("ToolBarButtonFontStretch.ImageIndex"), Integer)
        Me.ToolBarButtonFontStretch.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontStretch.Text = resources.GetString("ToolBarButtonFontStretch.Text")
        Me.ToolBarButtonFontStretch.ToolTipText = resources.GetString("ToolBarButtonFontStretch.ToolTipText")
        Me.ToolBarButtonFontStretch.Visible = CType(resources.GetObject("ToolBarButtonFontStretch.Visible"), Boolean)
        '
        'ToolBarButtonS2
        '
        Me.ToolBarButtonS2.Enabled = CType(resources.GetObject("ToolBarButtonS2.Enabled"), Boolean)
        Me.ToolBarButtonS2.ImageIndex = CType(resources.GetObject("ToolBarButtonS2.ImageIndex"), Integer)
        Me.ToolBarButtonS2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonS2.Text = resources.GetString("ToolBarButtonS2.Text")
        Me.ToolBarButtonS2.ToolTipText = resources.GetString("ToolBarButtonS2.ToolTipText")
        Me.ToolBarButtonS2.Visible = CType(resources.GetObject("ToolBarButtonS2.Visible"), Boolean)
        '
        'ToolBarButtonFontLeft
        '
        Me.ToolBarButtonFontLeft.Enabled = CType(resources.GetObject("ToolBarButtonFontLeft.Enabled"), Boolean)
        Me.ToolBarButtonFontLeft.ImageIndex = CType(resources.GetObject("ToolBarButtonFontLeft.ImageIndex"), Integer)
        Me.ToolBarButtonFontLeft.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontLeft.Text = resources.GetString("ToolBarButtonFontLeft.Text")
        Me.ToolBarButtonFontLeft.ToolTipText = resources.GetString("ToolBarButtonFontLeft.ToolTipText")
        Me.ToolBarButtonFontLeft.Visible = CType(resources.GetObject("ToolBarButtonFontLeft.Visible"), Boolean)
        '
        'ToolBarButtonFontCenter
        '
        Me.ToolBarButtonFontCenter.Enabled = CType(resources.GetObject("ToolBarButtonFontCenter.Enabled"), Boolean)
        Me.ToolBarButtonFontCenter.ImageIndex = CType(resources.GetObject("ToolBarButtonFontCenter.ImageIndex"), Integer)
        Me.ToolBarButtonFontCenter.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontCenter.Text = resources.GetString("ToolBarButtonFontCenter.Text")
        Me.ToolBarButtonFontCenter.ToolTipText = resources.GetString("ToolBarButtonFontCenter.ToolTipText")
        Me.ToolBarButtonFontCenter.Visible = CType(resources.GetObject("ToolBarButtonFontCenter.Visible"), Boolean)
        '
        'ToolBarButtonFontRight
        '
        Me.ToolBarButtonFontRight.Enabled = CType(resources.GetObject("ToolBarButtonFontRight.Enabled"), Boolean)
        Me.ToolBarButtonFontRight.ImageIndex = CType(resources.GetObject("ToolBarButtonFontRight.ImageIndex"), Integer)
        Me.ToolBarButtonFontRight.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontRight.Text = resources.GetString("ToolBarButtonFontRight.Text")
        Me.ToolBarButtonFontRight.ToolTipText = resources.GetString("ToolBarButtonFontRight.ToolTipText")
        Me.ToolBarButtonFontRight.Visible = CType(resources.GetObject("ToolBarButtonFontRight.Visible"), Boolean)
        '
        'ToolBarButtonS3
        '
        Me.ToolBarButtonS3.Enabled = CType(resources.GetObject("ToolBarButtonS3.Enabled"), Boolean)
        Me.ToolBarButtonS3.ImageIndex = CType(resources.GetObject("ToolBarButtonS3.ImageIndex"), Integer)
        Me.ToolBarButtonS3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonS3.Text = resources.GetString("ToolBarButtonS3.Text")
        Me.ToolBarButtonS3.ToolTipText = resources.GetString("ToolBarButtonS3.ToolTipText")
        Me.ToolBarButtonS3.Visible = CType(resources.GetObject("ToolBarButtonS3.Visible"), Boolean)
        '
        'ToolBarButtonFontTop
        '
        Me.ToolBarButtonFontTop.Enabled = CType(resources.GetObject("ToolBarButtonFontTop.Enabled"), Boolean)
        Me.ToolBarButtonFontTop.ImageIndex = CType(resources.GetObject("ToolBarButtonFontTop.ImageIndex"), Integer)
        Me.ToolBarButtonFontTop.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontTop.Text = resources.GetString("ToolBarButtonFontTop.Text")
        Me.ToolBarButtonFontTop.ToolTipText = resources.GetString("ToolBarButtonFontTop.ToolTipText")
        Me.ToolBarButtonFontTop.Visible = CType(resources.GetObject("ToolBarButtonFontTop.Visible"), Boolean)
        '
        'ToolBarButtonFontCenterV
        '
        Me.ToolBarButtonFontCenterV.Enabled = CType(resources.GetObject("ToolBarButtonFontCenterV.Enabled"), Boolean)
        Me.ToolBarButtonFontCenterV.ImageIndex = CType(resources.GetObject("ToolBarButtonFontCenterV.ImageIndex"), Integer)
        Me.ToolBarButtonFontCenterV.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontCenterV.Text = resources.GetString("ToolBarButtonFontCenterV.Text")
        Me.ToolBarButtonFontCenterV.ToolTipText = resources.GetString("ToolBarButtonFontCenterV.ToolTipText")
        Me.ToolBarButtonFontCenterV.Visible = CType(resources.GetObject("ToolBarButtonFontCenterV.Visible"), Boolean)
        '
        'ToolBarButtonFontBotton
        '
        Me.ToolBarButtonFontBotton.Enabled = CType(resources.GetObject("ToolBarButtonFontBotton.Enabled"), Boolean)
        Me.ToolBarButtonFontBotton.ImageIndex = CType(resources.GetObject("ToolBarButtonFontBotton.ImageIndex"), Integer)
        Me.ToolBarButtonFontBotton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToolBarButtonFontBotton.Text = resources.GetString("ToolBarButtonFontBotton.Text")
        Me.ToolBarButtonFontBotton.ToolTipText = resources.GetString("ToolBarButtonFontBotton.ToolTipText")
        Me.ToolBarButtonFontBotton.Visible = CType(resources.GetObject("ToolBarButtonFontBotton.Visible"), Boolean)
        '
        'ToolBarButtonS4
        '
        Me.ToolBarButtonS4.Enabled = CType(resources.GetObject("ToolBarButtonS4.Enabled"), Boolean)
        Me.ToolBarButtonS4.ImageIndex = CType(resources.GetObject("ToolBarButtonS4.ImageIndex"), Integer)
        Me.ToolBarButtonS4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonS4.Text = resources.GetString("ToolBarButtonS4.Text")
        Me.ToolBarButtonS4.ToolTipText = resources.GetString("ToolBarButtonS4.ToolTipText")
        Me.ToolBarButtonS4.Visible = CType(resources.GetObject("ToolBarButtonS4.Visible"), Boolean)
        '
        'ToolBarButtonRotateLeft
        '
        Me.ToolBarButtonRotateLeft.Enabled = CType(resources.GetObject("ToolBarButtonRotateLeft.Enabled"), Boolean)
        Me.ToolBarButtonRotateLeft.ImageIndex = CType(resources.GetObject("ToolBarButtonRotateLeft.ImageIndex"), Integer)
        Me.ToolBarButtonRotateLeft.Text = resources.GetString("ToolBarButtonRotateLeft.Text")
        Me.ToolBarButtonRotateLeft.ToolTipText = resources.GetString("ToolBarButtonRotateLeft.ToolTipText")
        Me.ToolBarButtonRotateLeft.Visible = CType(resources.GetObject("ToolBarButtonRotateLeft.Visible"), Boolean)
        '
        'ToolBarButtonRotateRight
        '
        Me.ToolBarButtonRotateRight.Enabled = CType(resources.GetObject("ToolBarButtonRotateRight.Enabled"), Boolean)
        Me.ToolBarButtonRotateRight.ImageIndex = CType(resources.GetObject("ToolBarButtonRotateRight.ImageIndex"), Integer)
        Me.ToolBarButtonRotateRight.Text = resources.GetString("ToolBarButtonRotateRight.Text")
        Me.ToolBarButtonRotateRight.ToolTipText = resources.GetString("ToolBarButtonRotateRight.ToolTipText")
        Me.ToolBarButtonRotateRight.Visible = CType(resources.GetObject("ToolBarButtonRotateRight.Visible"), Boolean)
        '
        'ToolBarButtonS5
        '
        Me.ToolBarButtonS5.Enabled = CType(resources.GetObject("ToolBarButtonS5.Enabled"), Boolean)
        Me.ToolBarButtonS5.ImageIndex = CType(resources.GetObject("ToolBarButtonS5.ImageIndex"), Integer)
        Me.ToolBarButtonS5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonS5.Text = resources.GetString("ToolBarButtonS5.Text")
        Me.ToolBarButtonS5.ToolTipText = resources.GetString("ToolBarButtonS5.ToolTipText")
        Me.ToolBarButtonS5.Visible = CType(resources.GetObject("ToolBarButtonS5.Visible"), Boolean)
        '
        'ToolBarButtonColor
        '
        Me.ToolBarButtonColor.Enabled = CType(resources.GetObject("ToolBarButtonColor.Enabled"), Boolean)
        Me.ToolBarButtonColor.ImageIndex = CType(resources.GetObject("ToolBarButtonColor.ImageIndex"), Integer)
        Me.ToolBarButtonColor.Text = resources.GetString("ToolBarButtonColor.Text")
        Me.ToolBarButtonColor.ToolTipText = resources.GetString("ToolBarButtonColor.ToolTipText")
        Me.ToolBarButtonColor.Visible = CType(resources.GetObject("ToolBarButtonColor.Visible"), Boolean)
        '
        'ToolBarButtonShadow
        '
        Me.ToolBarButtonShadow.Enabled = CType(resources.GetObject("ToolBarButtonShadow.Enabled"), Boolean)
        Me.ToolBarButtonShadow.ImageIndex = CType(resources.GetObject("ToolBarButtonShadow.ImageIndex"), Integer)
        Me.ToolBarButtonShadow.Text = resources.GetString("ToolBarButtonShadow.Text")
        Me.ToolBarButtonShadow.ToolTipText = resources.GetString("ToolBarButtonShadow.ToolTipText")
        Me.ToolBarButtonShadow.Visible = CType(resources.GetObject("ToolBarButtonShadow.Visible"), Boolean)
        '
        'ToolBarButtonFrame
        '
        Me.ToolBarButtonFrame.Enabled = CType(resources.GetObject("ToolBarButtonFrame.Enabled"), Boolean)
        Me.ToolBarButtonFrame.ImageIndex = CType(resources.GetObject("ToolBarButtonFrame.ImageIndex"), Integer)
        Me.ToolBarButtonFrame.Text = resources.GetString("ToolBarButtonFrame.Text")
        Me.ToolBarButtonFrame.ToolTipText = resources.GetString("ToolBarButtonFrame.ToolTipText")
        Me.ToolBarButtonFrame.Visible = CType(resources.GetObject("ToolBarButtonFrame.Visible"), Boolean)
        '
        'PanelToobar2
        '
        Me.PanelToobar2.AccessibleDescription = resources.GetString("PanelToobar2.AccessibleDescription")
        Me.PanelToobar2.AccessibleName = resources.GetString("PanelToobar2.AccessibleName")
        Me.PanelToobar2.Anchor = CType(resources.GetObject("PanelToobar2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelToobar2.AutoScroll = CType(resources.GetObject("PanelToobar2.AutoScroll"), Boolean)
        Me.PanelToobar2.AutoScrollMargin = CType(resources.GetObject("PanelToobar2.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelToobar2.AutoScrollMinSize = CType(resources.GetObject("PanelToobar2.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelToobar2.BackgroundImage = CType(resources.GetObject("PanelToobar2.BackgroundImage"), System.Drawing.Image)
        Me.PanelToobar2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelToobar2.Controls.Add(Me.ToolBarText)
        Me.PanelToobar2.Controls.Add(Me.PanelToolbar2Dropdown)
        Me.PanelToobar2.Dock = CType(resources.GetObject("PanelToobar2.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelToobar2.Enabled = CType(resources.GetObject("PanelToobar2.Enabled"), Boolean)
        Me.PanelToobar2.Font = CType(resources.GetObject("PanelToobar2.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PanelToobar2, resources.GetString("PanelToobar2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PanelToobar2, CType(resources.GetObject("PanelToobar2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PanelToobar2, resources.GetString("PanelToobar2.HelpString"))
        Me.PanelToobar2.ImeMode = CType(resources.GetObject("PanelToobar2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelToobar2.Location = CType(resources.GetObject("PanelToobar2.Location"), System.Drawing.Point)
        Me.PanelToobar2.Name = "PanelToobar2"
        Me.PanelToobar2.RightToLeft = CType(resources.GetObject("PanelToobar2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PanelToobar2, CType(resources.GetObject("PanelToobar2.ShowHelp"), Boolean))
        Me.PanelToobar2.Size = CType(resources.GetObject("PanelToobar2.Size"), System.Drawing.Size)
        Me.PanelToobar2.TabIndex = CType(resources.GetObject("PanelToobar2.TabIndex"), Integer)
        Me.PanelToobar2.Text = resources.GetString("PanelToobar2.Text")
        Me.PanelToobar2.Visible = CType(resources.GetObject("PanelToobar2.Visible"), Boolean)
        '
        'PanelToolbar2Dropdown
        '
        Me.PanelToolbar2Dropdown.AccessibleDescription = resources.GetString("PanelToolbar2Dropdown.AccessibleDescription")
        Me.PanelToolbar2Dropdown.AccessibleName = resources.GetString("PanelToolbar2Dropdown.AccessibleName")
        Me.PanelToolbar2Dropdown.Anchor = CType(resources.GetObject("PanelToolbar2Dropdown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelToolbar2Dropdown.AutoScroll = CType(resources.GetObject("PanelToolbar2Dropdown.AutoScroll"), Boolean)
        Me.PanelToolbar2Dropdown.AutoScrollMargin = CType(resources.GetObject("PanelToolbar2Dropdown.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelToolbar2Dropdown.AutoScrollMinSize = CType(resources.GetObject("PanelToolbar2Dropdown.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelToolbar2Dropdown.BackgroundImage = CType(resources.GetObject("PanelToolbar2Dropdown.BackgroundImage"), System.Drawing.Image)
        Me.PanelToolbar2Dropdown.Controls.Add(Me.ComboBoxToolbarFontgröße)
        Me.PanelToolbar2Dropdown.Controls.Add(Me.ComboBoxToolbarFontname)
        Me.PanelToolbar2Dropdown.Dock = CType(resources.GetObject("PanelToolbar2Dropdown.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelToolbar2Dropdown.Enabled = CType(resources.GetObject("PanelToolbar2Dropdown.Enabled"), Boolean)
        Me.PanelToolbar2Dropdown.Font = CType(resources.GetObject("PanelToolbar2Dropdown.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PanelToolbar2Dropdown, resources.GetString("PanelToolbar2Dropdown.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PanelToolbar2Dropdown, CType(resources.GetObject("PanelToolbar2Dropdown.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PanelToolbar2Dropdown, resources.GetString("PanelToolbar2Dropdown.HelpString"))
        Me.PanelToolbar2Dropdown.ImeMode = CType(resources.GetObject("PanelToolbar2Dropdown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelToolbar2Dropdown.Location = CType(resources.GetObject("PanelToolbar2Dropdown.Location"), System.Drawing.Point)
        Me.PanelToolbar2Dropdown.Name = "PanelToolbar2Dropdown"
        Me.PanelToolbar2Dropdown.RightToLeft = CType(resources.GetObject("PanelToolbar2Dropdown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PanelToolbar2Dropdown, CType(resources.GetObject("PanelToolbar2Dropdown.ShowHelp"), Boolean))
        Me.PanelToolbar2Dropdown.Size = CType(resources.GetObject("PanelToolbar2Dropdown.Size"), System.Drawing.Size)
        Me.PanelToolbar2Dropdown.TabIndex = CType(resources.GetObject("PanelToolbar2Dropdown.TabIndex"), Integer)
        Me.PanelToolbar2Dropdown.Text = resources.GetString("PanelToolbar2Dropdown.Text")
        Me.PanelToolbar2Dropdown.Visible = CType(resources.GetObject("PanelToolbar2Dropdown.Visible"), Boolean)
        '
        'ComboBoxToolbarFontgröße
        '
        Me.ComboBoxToolbarFontgröße.AccessibleDescription = resources.GetString("ComboBoxToolbarFontgröße.AccessibleDescription")
        Me.ComboBoxToolbarFontgröße.AccessibleName = resources.GetString("ComboBoxToolbarFontgröße.AccessibleName")
        Me.ComboBoxToolbarFontgröße.Anchor = CType(resources.GetObject("ComboBoxToolbarFontgröße.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxToolbarFontgröße.BackgroundImage = CType(resources.GetObject("ComboBoxToolbarFontgröße.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxToolbarFontgröße.Dock = CType(resources.GetObject("ComboBoxToolbarFontgröße.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxToolbarFontgröße.Enabled = CType(resources.GetObject("ComboBoxToolbarFontgröße.Enabled"), Boolean)
        Me.ComboBoxToolbarFontgröße.Font = CType(resources.GetObject("ComboBoxToolbarFontgröße.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.ComboBoxToolbarFontgröße, resources.GetString("ComboBoxToolbarFontgröße.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.ComboBoxToolbarFontgröße, CType(resources.GetObject("ComboBoxToolbarFontgröße.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ComboBoxToolbarFontgröße, resources.GetString("ComboBoxToolbarFontgröße.HelpString"))
        Me.ComboBoxToolbarFontgröße.ImeMode = CType(resources.GetObject("ComboBoxToolbarFontgröße.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxToolbarFontgröße.IntegralHeight = CType(resources.GetObject("ComboBoxToolbarFontgröße.IntegralHeight"), Boolean)
        Me.ComboBoxToolbarFontgröße.ItemHeight = CType(resources.GetObject("ComboBoxToolbarFontgröße.ItemHeight"), Integer)
        Me.ComboBoxToolbarFontgröße.Items.AddRange(New Object() {resources.GetString("ComboBoxToolbarFontgröße.Items"), resources.GetString("ComboBoxToolbarFontgröße.Items1"), resources.GetString("ComboBoxToolbarFontgröße.Items2"), resources.GetString("ComboBoxToolbarFontgröße.Items3"), resources.GetString("ComboBoxToolbarFontgröße.Items4"), resources.GetString("ComboBoxToolbarFontgröße.Items5"), resources.GetString("ComboBoxToolbarFontgröße.Items6"), resources.GetString("ComboBoxToolbarFontgröße.Items7"), resources.GetString("ComboBoxToolbarFontgröße.Items8"), resources.GetString("ComboBoxToolbarFontgröße.Items9"), resources.GetString("ComboBoxToolbarFontgröße.Items10"), resources.GetString("ComboBoxToolbarFontgröße.Items11"), resources.GetString("ComboBoxToolbarFontgröße.Items12"), resources.GetString("ComboBoxToolbarFontgröße.Items13"), resources.GetString("ComboBoxToolbarFontgröße.Items14"), resources.GetString("ComboBoxToolbarFontgröße.Items15"), resources.GetString("ComboBoxToolbarFontgröße.Items16")})
        Me.ComboBoxToolbarFontgröße.Location = CType(resources.GetObject("ComboBoxToolbarFontgröße.Location"), System.Drawing.Point)
        Me.ComboBoxToolbarFontgröße.MaxDropDownItems = CType(resources.GetObject("ComboBoxToolbarFontgröße.MaxDropDownItems"), Integer)
        Me.ComboBoxToolbarFontgröße.MaxLength = CType(resources.GetObject("ComboBoxToolbarFontgröße.MaxLength"), Integer)
        Me.ComboBoxToolbarFontgröße.Name = "ComboBoxToolbarFontgröße"
        Me.ComboBoxToolbarFontgröße.RightToLeft = CType(resources.GetObject("ComboBoxToolbarFontgröße.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.ComboBoxToolbarFontgröße, CType(resources.GetObject("ComboBoxToolbarFontgröße.ShowHelp"), Boolean))
        Me.ComboBoxToolbarFontgröße.Size = CType(resources.GetObject("ComboBoxToolbarFontgröße.Size"), System.Drawing.Size)
        Me.ComboBoxToolbarFontgröße.TabIndex = CType(resources.GetObject("ComboBoxToolbarFontgröße.TabIndex"), Integer)
        Me.ComboBoxToolbarFontgröße.Text = resources.GetString("ComboBoxToolbarFontgröße.Text")
        Me.ComboBoxToolbarFontgröße.Visible = CType(resources.GetObject("ComboBoxToolbarFontgröße.Visible"), Boolean)
        '
        'ComboBoxToolbarFontname
        '
        Me.ComboBoxToolbarFontname.AccessibleDescription = resources.GetString("ComboBoxToolbarFontname.AccessibleDescription")
        Me.ComboBoxToolbarFontname.AccessibleName = resources.GetString("ComboBoxToolbarFontname.AccessibleName")
        Me.ComboBoxToolbarFontname.Anchor = CType(resources.GetObject("ComboBoxToolbarFontname.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxToolbarFontname.BackgroundImage = CType(resources.GetObject("ComboBoxToolbarFontname.BackgroundImage"), System.Drawing.Image)
        Me.ComboBoxToolbarFontname.Dock = CType(resources.GetObject("ComboBoxToolbarFontname.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBoxToolbarFontname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxToolbarFontname.Enabled = CType(resources.GetObject("ComboBoxToolbarFontname.Enabled"), Boolean)
        Me.ComboBoxToolbarFontname.Font = CType(resources.GetObject("ComboBoxToolbarFontname.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.ComboBoxToolbarFontname, resources.GetString("ComboBoxToolbarFontname.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.ComboBoxToolbarFontname, CType(resources.GetObject("ComboBoxToolbarFontname.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ComboBoxToolbarFontname, resources.GetString("ComboBoxToolbarFontname.HelpString"))
        Me.ComboBoxToolbarFontname.ImeMode = CType(resources.GetObject("ComboBoxToolbarFontname.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBoxToolbarFontname.IntegralHeight = CType(resources.GetObject("ComboBoxToolbarFontname.IntegralHeight"), Boolean)
        Me.ComboBoxToolbarFontname.ItemHeight = CType(resources.GetObject("ComboBoxToolbarFontname.ItemHeight"), Integer)
        Me.ComboBoxToolbarFontname.Location = CType(resources.GetObject("ComboBoxToolbarFontname.Location"), System.Drawing.Point)
        Me.ComboBoxToolbarFontname.MaxDropDownItems = CType(resources.GetObject("ComboBoxToolbarFontname.MaxDropDownItems"), Integer)
        Me.ComboBoxToolbarFontname.MaxLength = CType(resources.GetObject("ComboBoxToolbarFontname.MaxLength"), Integer)
        Me.ComboBoxToolbarFontname.Name = "ComboBoxToolbarFontname"
        Me.ComboBoxToolbarFontname.RightToLeft = CType(resources.GetObject("ComboBoxToolbarFontname.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.ComboBoxToolbarFontname, CType(resources.GetObject("ComboBoxToolbarFontname.ShowHelp"), Boolean))
        Me.ComboBoxToolbarFontname.Size = CType(resources.GetObject("ComboBoxToolbarFontname.Size"), System.Drawing.Size)
        Me.ComboBoxToolbarFontname.TabIndex = CType(resources.GetObject("ComboBoxToolbarFontname.TabIndex"), Integer)
        Me.ComboBoxToolbarFontname.Text = resources.GetString("ComboBoxToolbarFontname.Text")
        Me.ComboBoxToolbarFontname.Visible = CType(resources.GetObject("ComboBoxToolbarFontname.Visible"), Boolean)
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemConAusschneiden, Me.MenuItemConKopieren, Me.MenuItemConverdoppeln, Me.MenuItemConlöschen, Me.MenuItem10, Me.MenuItemConGroup, Me.MenuItemConPosition})
        Me.ContextMenu1.RightToLeft = CType(resources.GetObject("ContextMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItemConAusschneiden
        '
        Me.MenuItemConAusschneiden.Enabled = CType(resources.GetObject("MenuItemConAusschneiden.Enabled"), Boolean)
        Me.MenuItemConAusschneiden.Index = 0
        Me.MenuItemConAusschneiden.Shortcut = CType(resources.GetObject("MenuItemConAusschneiden.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConAusschneiden.ShowShortcut = CType(resources.GetObject("MenuItemConAusschneiden.ShowShortcut"), Boolean)
        Me.MenuItemConAusschneiden.Text = resources.GetString("MenuItemConAusschneiden.Text")
        Me.MenuItemConAusschneiden.Visible = CType(resources.GetObject("MenuItemConAusschneiden.Visible"), Boolean)
        '
        'MenuItemConKopieren
        '
        Me.MenuItemConKopieren.Enabled = CType(resources.GetObject("MenuItemConKopieren.Enabled"), Boolean)
        Me.MenuItemConKopieren.Index = 1
        Me.MenuItemConKopieren.Shortcut = CType(resources.GetObject("MenuItemConKopieren.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConKopieren.ShowShortcut = CType(resources.GetObject("MenuItemConKopieren.ShowShortcut"), Boolean)
        Me.MenuItemConKopieren.Text = resources.GetString("MenuItemConKopieren.Text")
        Me.MenuItemConKopieren.Visible = CType(resources.GetObject("MenuItemConKopieren.Visible"), Boolean)
        '
        'MenuItemConverdoppeln
        '
        Me.MenuItemConverdoppeln.Enabled = CType(resources.GetObject("MenuItemConverdoppeln.Enabled"), Boolean)
        Me.MenuItemConverdoppeln.Index = 2
        Me.MenuItemConverdoppeln.Shortcut = CType(resources.GetObject("MenuItemConverdoppeln.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConverdoppeln.ShowShortcut = CType(resources.GetObject("MenuItemConverdoppeln.ShowShortcut"), Boolean)
        Me.MenuItemConverdoppeln.Text = resources.GetString("MenuItemConverdoppeln.Text")
        Me.MenuItemConverdoppeln.Visible = CType(resources.GetObject("MenuItemConverdoppeln.Visible"), Boolean)
        '
        'MenuItemConlöschen
        '
        Me.MenuItemConlöschen.Enabled = CType(resources.GetObject("MenuItemConlöschen.Enabled"), Boolean)
        Me.MenuItemConlöschen.Index = 3
        Me.MenuItemConlöschen.Shortcut = CType(resources.GetObject("MenuItemConlöschen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConlöschen.ShowShortcut = CType(resources.GetObject("MenuItemConlöschen.ShowShortcut"), Boolean)
        Me.MenuItemConlöschen.Text = resources.GetString("MenuItemConlöschen.Text")
        Me.MenuItemConlöschen.Visible = CType(resources.GetObject("MenuItemConlöschen.Visible"), Boolean)
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = CType(resources.GetObject("MenuItem10.Enabled"), Boolean)
        Me.MenuItem10.Index = 4
        Me.MenuItem10.Shortcut = CType(resources.GetObject("MenuItem10.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem10.ShowShortcut = CType(resources.GetObject("MenuItem10.ShowShortcut"), Boolean)
        Me.MenuItem10.Text = resources.GetString("MenuItem10.Text")
        Me.MenuItem10.Visible = CType(resources.GetObject("MenuItem10.Visible"), Boolean)
        '
        'MenuItemConGroup
        '
        Me.MenuItemConGroup.Enabled = CType(resources.GetObject("MenuItemConGroup.Enabled"), Boolean)
        Me.MenuItemConGroup.Index = 5
        Me.MenuItemConGroup.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemConGroupLeft, Me.MenuItemConGroupRight, Me.MenuItemConGroupTop, Me.MenuItemConGroupButton, Me.MenuItemConGroupHeight, Me.MenuItemConGroupWidht})
        Me.MenuItemConGroup.Shortcut = CType(resources.GetObject("MenuItemConGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroup.ShowShortcut = CType(resources.GetObject("MenuItemConGroup.ShowShortcut"), Boolean)
        Me.MenuItemConGroup.Text = resources.GetString("MenuItemConGroup.Text")
        Me.MenuItemConGroup.Visible = CType(resources.GetObject("MenuItemConGroup.Visible"), Boolean)
        '
        'MenuItemConGroupLeft
        '
        Me.MenuItemConGroupLeft.Enabled = CType(resources.GetObject("MenuItemConGroupLeft.Enabled"), Boolean)
        Me.MenuItemConGroupLeft.Index = 0
        Me.MenuItemConGroupLeft.Shortcut = CType(resources.GetObject("MenuItemConGroupLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroupLeft.ShowShortcut = CType(resources.GetObject("MenuItemConGroupLeft.ShowShortcut"), Boolean)
        Me.MenuItemConGroupLeft.Text = resources.GetString("MenuItemConGroupLeft.Text")
        Me.MenuItemConGroupLeft.Visible = CType(resources.GetObject("MenuItemConGroupLeft.Visible"), Boolean)
        '
        'MenuItemConGroupRight
        '
        Me.MenuItemConGroupRight.Enabled = CType(resources.GetObject("MenuItemConGroupRight.Enabled"), Boolean)
        Me.MenuItemConGroupRight.Index = 1
        Me.MenuItemConGroupRight.Shortcut = CType(resources.GetObject("MenuItemConGroupRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroupRight.ShowShortcut = CType(resources.GetObject("MenuItemConGroupRight.ShowShortcut"), Boolean)
        Me.MenuItemConGroupRight.Text = resources.GetString("MenuItemConGroupRight.Text")
        Me.MenuItemConGroupRight.Visible = CType(resources.GetObject("MenuItemConGroupRight.Visible"), Boolean)
        '
        'MenuItemConGroupTop
        '
        Me.MenuItemConGroupTop.Enabled = CType(resources.GetObject("MenuItemConGroupTop.Enabled"), Boolean)
        Me.MenuItemConGroupTop.Index = 2
        Me.MenuItemConGroupTop.Shortcut = CType(resources.GetObject("MenuItemConGroupTop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroupTop.ShowShortcut = CType(resources.GetObject("MenuItemConGroupTop.ShowShortcut"), Boolean)
        Me.MenuItemConGroupTop.Text = resources.GetString("MenuItemConGroupTop.Text")
        Me.MenuItemConGroupTop.Visible = CType(resources.GetObject("MenuItemConGroupTop.Visible"), Boolean)
        '
        'MenuItemConGroupButton
        '
        Me.MenuItemConGroupButton.Enabled = CType(resources.GetObject("MenuItemConGroupButton.Enabled"), Boolean)
        Me.MenuItemConGroupButton.Index = 3
        Me.MenuItemConGroupButton.Shortcut = CType(resources.GetObject("MenuItemConGroupButton.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroupButton.ShowShortcut = CType(resources.GetObject("MenuItemConGroupButton.ShowShortcut"), Boolean)
        Me.MenuItemConGroupButton.Text = resources.GetString("MenuItemConGroupButton.Text")
        Me.MenuItemConGroupButton.Visible = CType(resources.GetObject("MenuItemConGroupButton.Visible"), Boolean)
        '
        'MenuItemConGroupHeight
        '
        Me.MenuItemConGroupHeight.Enabled = CType(resources.GetObject("MenuItemConGroupHeight.Enabled"), Boolean)
        Me.MenuItemConGroupHeight.Index = 4
        Me.MenuItemConGroupHeight.Shortcut = CType(resources.GetObject("MenuItemConGroupHeight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroupHeight.ShowShortcut = CType(resources.GetObject("MenuItemConGroupHeight.ShowShortcut"), Boolean)
        Me.MenuItemConGroupHeight.Text = resources.GetString("MenuItemConGroupHeight.Text")
        Me.MenuItemConGroupHeight.Visible = CType(resources.GetObject("MenuItemConGroupHeight.Visible"), Boolean)
        '
        'MenuItemConGroupWidht
        '
        Me.MenuItemConGroupWidht.Enabled = CType(resources.GetObject("MenuItemConGroupWidht.Enabled"), Boolean)
        Me.MenuItemConGroupWidht.Index = 5
        Me.MenuItemConGroupWidht.Shortcut = CType(resources.GetObject("MenuItemConGroupWidht.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConGroupWidht.ShowShortcut = CType(resources.GetObject("MenuItemConGroupWidht.ShowShortcut"), Boolean)
        Me.MenuItemConGroupWidht.Text = resources.GetString("MenuItemConGroupWidht.Text")
        Me.MenuItemConGroupWidht.Visible = CType(resources.GetObject("MenuItemConGroupWidht.Visible"), Boolean)
        '
        'MenuItemConPosition
        '
        Me.MenuItemConPosition.Enabled = CType(resources.GetObject("MenuItemConPosition.Enabled"), Boolean)
        Me.MenuItemConPosition.Index = 6
        Me.MenuItemConPosition.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemConFront, Me.MenuItemConBack, Me.MenuItemConOneFront, Me.MenuItemConOneBack, Me.MenuItem25, Me.MenuItemConLeft, Me.MenuItemConRight, Me.MenuItemConTop, Me.MenuItemConButtom, Me.MenuItem30, Me.MenuItemConHor, Me.MenuItemConVert, Me.MenuItemConFullSize})
        Me.MenuItemConPosition.Shortcut = CType(resources.GetObject("MenuItemConPosition.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConPosition.ShowShortcut = CType(resources.GetObject("MenuItemConPosition.ShowShortcut"), Boolean)
        Me.MenuItemConPosition.Text = resources.GetString("MenuItemConPosition.Text")
        Me.MenuItemConPosition.Visible = CType(resources.GetObject("MenuItemConPosition.Visible"), Boolean)
        '
        'MenuItemConFront
        '
        Me.MenuItemConFront.Enabled = CType(resources.GetObject("MenuItemConFront.Enabled"), Boolean)
        Me.MenuItemConFront.Index = 0
        Me.MenuItemConFront.Shortcut = CType(resources.GetObject("MenuItemConFront.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConFront.ShowShortcut = CType(resources.GetObject("MenuItemConFront.ShowShortcut"), Boolean)
        Me.MenuItemConFront.Text = resources.GetString("MenuItemConFront.Text")
        Me.MenuItemConFront.Visible = CType(resources.GetObject("MenuItemConFront.Visible"), Boolean)
        '
        'MenuItemConBack
        '
        Me.MenuItemConBack.Enabled = CType(resources.GetObject("MenuItemConBack.Enabled"), Boolean)
        Me.MenuItemConBack.Index = 1
        Me.MenuItemConBack.Shortcut = CType(resources.GetObject("MenuItemConBack.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConBack.ShowShortcut = CType(resources.GetObject("MenuItemConBack.ShowShortcut"), Boolean)
        Me.MenuItemConBack.Text = resources.GetString("MenuItemConBack.Text")
        Me.MenuItemConBack.Visible = CType(resources.GetObject("MenuItemConBack.Visible"), Boolean)
        '
        'MenuItemConOneFront
        '
        Me.MenuItemConOneFront.Enabled = CType(resources.GetObject("MenuItemConOneFront.Enabled"), Boolean)
        Me.MenuItemConOneFront.Index = 2
        Me.MenuItemConOneFront.Shortcut = CType(resources.GetObject("MenuItemConOneFront.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConOneFront.ShowShortcut = CType(resources.GetObject("MenuItemConOneFront.ShowShortcut"), Boolean)
        Me.MenuItemConOneFront.Text = resources.GetString("MenuItemConOneFront.Text")
        Me.MenuItemConOneFront.Visible = CType(resources.GetObject("MenuItemConOneFront.Visible"), Boolean)
        '
        'MenuItemConOneBack
        '
        Me.MenuItemConOneBack.Enabled = CType(resources.GetObject("MenuItemConOneBack.Enabled"), Boolean)
        Me.MenuItemConOneBack.Index = 3
        Me.MenuItemConOneBack.Shortcut = CType(resources.GetObject("MenuItemConOneBack.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConOneBack.ShowShortcut = CType(resources.GetObject("MenuItemConOneBack.ShowShortcut"), Boolean)
        Me.MenuItemConOneBack.Text = resources.GetString("MenuItemConOneBack.Text")
        Me.MenuItemConOneBack.Visible = CType(resources.GetObject("MenuItemConOneBack.Visible"), Boolean)
        '
        'MenuItem25
        '
        Me.MenuItem25.Enabled = CType(resources.GetObject("MenuItem25.Enabled"), Boolean)
        Me.MenuItem25.Index = 4
        Me.MenuItem25.Shortcut = CType(resources.GetObject("MenuItem25.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem25.ShowShortcut = CType(resources.GetObject("MenuItem25.ShowShortcut"), Boolean)
        Me.MenuItem25.Text = resources.GetString("MenuItem25.Text")
        Me.MenuItem25.Visible = CType(resources.GetObject("MenuItem25.Visible"), Boolean)
        '
        'MenuItemConLeft
        '
        Me.MenuItemConLeft.Enabled = CType(resources.GetObject("MenuItemConLeft.Enabled"), Boolean)
        Me.MenuItemConLeft.Index = 5
        Me.MenuItemConLeft.Shortcut = CType(resources.GetObject("MenuItemConLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConLeft.ShowShortcut = CType(resources.GetObject("MenuItemConLeft.ShowShortcut"), Boolean)
        Me.MenuItemConLeft.Text = resources.GetString("MenuItemConLeft.Text")
        Me.MenuItemConLeft.Visible = CType(resources.GetObject("MenuItemConLeft.Visible"), Boolean)
        '
        'MenuItemConRight
        '
        Me.MenuItemConRight.Enabled = CType(resources.GetObject("MenuItemConRight.Enabled"), Boolean)
        Me.MenuItemConRight.Index = 6
        Me.MenuItemConRight.Shortcut = CType(resources.GetObject("MenuItemConRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConRight.ShowShortcut = CType(resources.GetObject("MenuItemConRight.ShowShortcut"), Boolean)
        Me.MenuItemConRight.Text = resources.GetString("MenuItemConRight.Text")
        Me.MenuItemConRight.Visible = CType(resources.GetObject("MenuItemConRight.Visible"), Boolean)
        '
        'MenuItemConTop
        '
        Me.MenuItemConTop.Enabled = CType(resources.GetObject("MenuItemConTop.Enabled"), Boolean)
        Me.MenuItemConTop.Index = 7
        Me.MenuItemConTop.Shortcut = CType(resources.GetObject("MenuItemConTop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConTop.ShowShortcut = CType(resources.GetObject("MenuItemConTop.ShowShortcut"), Boolean)
        Me.MenuItemConTop.Text = resources.GetString("MenuItemConTop.Text")
        Me.MenuItemConTop.Visible = CType(resources.GetObject("MenuItemConTop.Visible"), Boolean)
        '
        'MenuItemConButtom
        '
        Me.MenuItemConButtom.Enabled = CType(resources.GetObject("MenuItemConButtom.Enabled"), Boolean)
        Me.MenuItemConButtom.Index = 8
        Me.MenuItemConButtom.Shortcut = CType(resources.GetObject("MenuItemConButtom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConButtom.ShowShortcut = CType(resources.GetObject("MenuItemConButtom.ShowShortcut"), Boolean)
        Me.MenuItemConButtom.Text = resources.GetString("MenuItemConButtom.Text")
        Me.MenuItemConButtom.Visible = CType(resources.GetObject("MenuItemConButtom.Visible"), Boolean)
        '
        'MenuItem30
        '
        Me.MenuItem30.Enabled = CType(resources.GetObject("MenuItem30.Enabled"), Boolean)
        Me.MenuItem30.Index = 9
        Me.MenuItem30.Shortcut = CType(resources.GetObject("MenuItem30.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem30.ShowShortcut = CType(resources.GetObject("MenuItem30.ShowShortcut"), Boolean)
        Me.MenuItem30.Text = resources.GetString("MenuItem30.Text")
        Me.MenuItem30.Visible = CType(resources.GetObject("MenuItem30.Visible"), Boolean)
        '
        'MenuItemConHor
        '
        Me.MenuItemConHor.Enabled = CType(resources.GetObject("MenuItemConHor.Enabled"), Boolean)
        Me.MenuItemConHor.Index = 10
        Me.MenuItemConHor.Shortcut = CType(resources.GetObject("MenuItemConHor.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConHor.ShowShortcut = CType(resources.GetObject("MenuItemConHor.ShowShortcut"), Boolean)
        Me.MenuItemConHor.Text = resources.GetString("MenuItemConHor.Text")
        Me.MenuItemConHor.Visible = CType(resources.GetObject("MenuItemConHor.Visible"), Boolean)
        '
        'MenuItemConVert
        '
        Me.MenuItemConVert.Enabled = CType(resources.GetObject("MenuItemConVert.Enabled"), Boolean)
        Me.MenuItemConVert.Index = 11
        Me.MenuItemConVert.Shortcut = CType(resources.GetObject("MenuItemConVert.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConVert.ShowShortcut = CType(resources.GetObject("MenuItemConVert.ShowShortcut"), Boolean)
        Me.MenuItemConVert.Text = resources.GetString("MenuItemConVert.Text")
        Me.MenuItemConVert.Visible = CType(resources.GetObject("MenuItemConVert.Visible"), Boolean)
        '
        'MenuItemConFullSize
        '
        Me.MenuItemConFullSize.Enabled = CType(resources.GetObject("MenuItemConFullSize.Enabled"), Boolean)
        Me.MenuItemConFullSize.Index = 12
        Me.MenuItemConFullSize.Shortcut = CType(resources.GetObject("MenuItemConFullSize.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemConFullSize.ShowShortcut = CType(resources.GetObject("MenuItemConFullSize.ShowShortcut"), Boolean)
        Me.MenuItemConFullSize.Text = resources.GetString("MenuItemConFullSize.Text")
        Me.MenuItemConFullSize.Visible = CType(resources.GetObject("MenuItemConFullSize.Visible"), Boolean)
        '
        'TimerTexteingabesteuerung
        '
        Me.TimerTexteingabesteuerung.Enabled = True
        Me.TimerTexteingabesteuerung.Interval = 1000
        '
        'ContextMenuTextCodes
        '
        Me.ContextMenuTextCodes.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemInsDatum, Me.MenuItemInsZeit, Me.MenuItemInsTag, Me.MenuItemInsMonat, Me.MenuItemInsJahr, Me.MenuItemInsWochentag, Me.MenuItemInsSeriennummer, Me.MenuItemInsDatabase})
        Me.ContextMenuTextCodes.RightToLeft = CType(resources.GetObject("ContextMenuTextCodes.RightToLeft"), System.Windows.Forms.RightToLeft)
        '

    End Sub
#End Region 'Windows Form Designer generated code "

End Class
