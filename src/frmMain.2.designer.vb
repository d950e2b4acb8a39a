Partial Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents TextBoxData13 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData14 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData15 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData16 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData17 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData18 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData19 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData19 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData20 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData21 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData21 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData22 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData23 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData24 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData25 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData25 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData26 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData26 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData27 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData27 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData28 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData28 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData29 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData29 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData30 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData30 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData31 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData31 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData32 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData32 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDataAllignment As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabelDataAlign As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolBarText As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButtonFontBold As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontItalic As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontUnterline As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontBig As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontSmall As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontLeft As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontCenter As System.Windows.Forms.ToolBarButton

#End Region

End Class
