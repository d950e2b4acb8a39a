' Declares the main form's controls and a few shared state fields: Friend WithEvents fields for
' its menus, toolbar, status bar, panels, picture boxes, input controls, dialogs, timer and help
' provider, and Private and Public fields for rectangles, counters, a flag, a bitmap and an
' untyped object that every member of the class can read and write.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom
Imports System.Windows.Forms.Design

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' Holds components that are not controls. Calling IContainer.Dispose on it disposes everything
    ''' that was added to it, and the field stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of the class bind to this text box's events with a Handles
    ''' clause, and Friend opens the field to all code in the same assembly. Assigning a new TextBox
    ''' to the field moves those Handles bindings to the new instance and drops them from the old
    ''' one.
    ''' </summary>
    Friend WithEvents TextBoxData9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label cannot take focus, so Tab navigation skips it; it still raises Click and other mouse
    ''' events.
    ''' </summary>
    Friend WithEvents LabelData8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxData10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData11 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData12 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData12 As System.Windows.Forms.Label
    ''' <summary>
    ''' ItemCheck is raised before the item's check state changes. A handler that reads CheckedItems
    ''' there still sees the old state and has to use the event's NewValue instead.
    ''' </summary>
    Friend WithEvents CheckedListBoxData As System.Windows.Forms.CheckedListBox
    Friend WithEvents LabelData0 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBoxData0 through TextBoxData12 each have a LabelData field with the same number. They
    ''' are separate fields, not an array, so code that walks them by number has to name each one or
    ''' look the control up by its Name.
    ''' </summary>
    Friend WithEvents TextBoxData0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Click is also raised by PerformClick from code, and by Enter or Escape when the form's
    ''' AcceptButton or CancelButton points at this button.
    ''' </summary>
    Friend WithEvents ButtonDataPos1 As System.Windows.Forms.Button
    Friend WithEvents ButtonDataEnde As System.Windows.Forms.Button
    ''' <summary>
    ''' Text is always a String, so a position typed here must be parsed. Integer.Parse throws
    ''' FormatException on text such as "abc", while Integer.TryParse returns False and leaves the
    ''' target at 0.
    ''' </summary>
    Friend WithEvents TextBoxDataPos As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    ''' <summary>
    ''' Visual Basic allows letters such as ü in identifiers. The source file's encoding has to
    ''' preserve them, or Handles clauses and references to this name stop matching.
    ''' </summary>
    Friend WithEvents ButtonDataZurück As System.Windows.Forms.Button
    Friend WithEvents ButtonDataVor As System.Windows.Forms.Button
    ''' <summary>
    ''' Clicking a link raises LinkClicked. LinkVisited is never set automatically, so the visited
    ''' colour only appears if code sets it.
    ''' </summary>
    Friend WithEvents LinkLabelEditCaptions As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelEditDatagrid As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBoxData7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls placed on a panel take their Location relative to the panel's client area. Hiding
    ''' or disabling the panel hides or disables all of them with it.
    ''' </summary>
    Friend WithEvents PanelDataSteuerung As System.Windows.Forms.Panel
    Friend WithEvents PanelDatenfelder As System.Windows.Forms.Panel
    Friend WithEvents TextBoxData2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxData1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelData1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxVorlageDesign As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MenuItem is a Component, not a Control, so it has no Visible-driven layout of its own. Its
    ''' Checked mark is not toggled by a click; only code changes it.
    ''' </summary>
    Friend WithEvents MenuItemAdminDesign As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' CheckedChanged fires both when the user clicks and when code sets Checked to a different
    ''' value. Code that sets Checked inside its own handler therefore re-enters that handler once
    ''' more.
    ''' </summary>
    Friend WithEvents CheckBoxDesign As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabelDesign As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A PictureBox draws its Image according to SizeMode. Anything drawn onto the control outside
    ''' its Paint event is lost at the next repaint.
    ''' </summary>
    Friend WithEvents PictureBoxDesign As System.Windows.Forms.PictureBox
    Friend WithEvents PanelDesign As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxVorlageBackgrong As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVorlageFrame As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVorlageText As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxVorlageClipart As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal. Turning it into an Integer with CInt rounds half to even, so 2.5 becomes
    ''' 2 and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents NumericUpDownKarteAnzahlX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside Minimum..Maximum from code throws ArgumentOutOfRangeException. A
    ''' number typed by the user is clamped to the range when the control validates it.
    ''' </summary>
    Friend WithEvents NumericUpDownKarteAnzahlY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownKarteAbstandX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownKarteAbstandY As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' ToolBarButton has no Click event of its own. Presses arrive through the owning ToolBar's
    ''' ButtonClick event, whose e.Button tells which button was pressed.
    ''' </summary>
    Friend WithEvents ToolBarButtonFontRight As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButtonFontTop As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontCenterV As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFontBotton As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' A ToolBarButton with Style ToggleButton keeps its Pushed state between presses, and code can
    ''' read or set that state directly.
    ''' </summary>
    Friend WithEvents ToolBarButtonFontStretch As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonColor As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonShadow As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonFrame As System.Windows.Forms.ToolBarButton
    Friend WithEvents LinkLabelDataView As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelDataHide As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelToobar2 As System.Windows.Forms.Panel
    Friend WithEvents PanelToolbar2Dropdown As System.Windows.Forms.Panel
    ''' <summary>
    ''' SelectedIndexChanged fires when an entry is picked from the list. Typing into the edit
    ''' portion only changes Text and raises TextChanged.
    ''' </summary>
    Friend WithEvents ComboBoxToolbarFontname As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownKarteBreite As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Parsing this text with Single.Parse depends on the current culture. "10,5" gives 10.5 under
    ''' a German culture but 105 under an English one, because there the comma is read as a group
    ''' separator.
    ''' </summary>
    Friend WithEvents ComboBoxToolbarFontgröße As System.Windows.Forms.ComboBox
    Friend WithEvents ToolBarButtonS1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonS2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonS3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonS4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents PanelTextDesign As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTextDesign As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemKalender As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRTFEinfügen As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBoxTabPage8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPage9 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTabPage8 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PanelTabPage9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabPage10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPage11 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTabPage10 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPage11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' MaxLength limits only what the user types, not text assigned to Text from code, so a value
    ''' set by code may be longer.
    ''' </summary>
    Friend WithEvents TextBoxYear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTitle As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxHolidays As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabelHolidays As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' SelectedIndex is -1 when no entry is selected. Indexing Items with it then throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListBoxTerminDatum As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxTerminText As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxTerminfarbe As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownKarteHöhe As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBoxTerminfarbe As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemNeueSeite As System.Windows.Forms.MenuItem
    Friend WithEvents ButtonMonat As System.Windows.Forms.Button
    ''' <summary>
    ''' Items holds Objects, and the list shows each one's ToString result unless DisplayMember
    ''' names a property to show.
    ''' </summary>
    Friend WithEvents ListBoxPictures As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxMonat As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxUseBackside As System.Windows.Forms.CheckBox
    Friend WithEvents MenuItemTermImport As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItemTermExport As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTest As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAlleKalender As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBoxKalenderbilder As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownKarteRandLinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolBarButtonS5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonRotateLeft As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonRotateRight As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItemRotate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRotateLeft As System.Windows.Forms.MenuItem
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MenuItemRotateRight As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabelQuickTitleFont As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelQuickTitleBack As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelQuickMonth As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelQuickMonthback As System.Windows.Forms.LinkLabel
    Friend WithEvents NumericUpDownKarteRandOben As System.Windows.Forms.NumericUpDown
    Friend WithEvents LinkLabelQuickTerm As System.Windows.Forms.LinkLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelQuickHolliday As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelTermineImport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelTermineExport As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonAktualisieren As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTitle As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms. On Cancel the Color property
    ''' keeps its earlier value, so callers check the result before reading Color.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBoxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A StatusBar shows its Panels only while ShowPanels is True. Otherwise it displays its own
    ''' Text, and the panel fields are not visible.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' This ToolBar raises ButtonClick for every button on it. Its buttons show images only when
    ''' ImageList is set and each ImageIndex points into that list.
    ''' </summary>
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDrucken As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEnde As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MenuItemInfo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOption As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItemBestellen As System.Windows.Forms.MenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MenuItemSpeichern As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSpeichernunter As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A StatusBarPanel's AutoSize setting decides whether it keeps a fixed Width, fits its
    ''' contents, or shares the leftover space with other Spring panels.
    ''' </summary>
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents MenuItemLaden As System.Windows.Forms.MenuItem
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MenuItemFreischalten As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHomepage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAktualisieren As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Help text or a help keyword is registered per control through this provider. Pressing F1 on
    ''' a focused control shows that control's entry, and a file is opened only when HelpNamespace
    ''' is set.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents GroupBoxGridSize As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItemHilfe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemNeu As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' With AutoScroll on, a panel shows scroll bars once a child extends past its client area.
    ''' AutoScrollPosition then reports negative offsets, for example X = -120 after scrolling 120
    ''' pixels to the right.
    ''' </summary>
    Friend WithEvents PanelSeite As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLinealx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Mouse events on this picture box report coordinates in its own client space. Scrolling the
    ''' panel around it does not change them; it only moves the box itself.
    ''' </summary>
    Friend WithEvents PictureBoxAnzeige As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLinealy As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents PanelAnsicht As System.Windows.Forms.Panel
    Friend WithEvents LinkLabelHöhezentrieren As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelUnten As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelOben As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelRechts As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelLinks As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Increment sets the step for the arrow keys and spinner buttons. Values typed in need not be
    ''' multiples of it.
    ''' </summary>
    Friend WithEvents NumericUpDownGridWidht As System.Windows.Forms.NumericUpDown
    Friend WithEvents LinkLabelEinshinten As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelEinsvorne As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelHintergrund As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelVordergrund As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBoxLöschbar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVerschiebbar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxProportional As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGridHeight As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' ValueChanged also fires when code sets Value. Filling several of these spinners from one
    ''' selection runs each one's handler in turn.
    ''' </summary>
    Friend WithEvents NumericUpDownRahmenHöhe As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRahmenBreite As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRahmenOben As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRahmenLinks As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' MenuItemIns0 through MenuItemIns32 are separate fields. Their menu order comes from where
    ''' they are added to their parent's MenuItems, not from the number in the name.
    ''' </summary>
    Friend WithEvents MenuItemIns32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns28 As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabelBreitezentrieren As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemIns27 As System.Windows.Forms.MenuItem
    Friend WithEvents PanelTabPageRechts As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabPage1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPage2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemIns26 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBoxTabPage3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemIns25 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBoxTabPage4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPage5 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTabPage1 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPage2 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPage3 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPage4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuItemIns24 As System.Windows.Forms.MenuItem
    Friend WithEvents PanelTabPage5 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPage6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabPage6 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTabPageLinks As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDownWinkelSchrift As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuItemIns23 As System.Windows.Forms.MenuItem
    Friend WithEvents PanelTabPageProgramminfo As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabPageTitel As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemSchriftEinfügen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemFormEinfügen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemBildEinfügen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosVordergrund As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosHintergrund As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosEinsvor As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosEinsHinten As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosLinks As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosRechts As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosOben As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosUnten As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosVertikal As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPosHorizontal As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemBearbeiten As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDiaPositioin As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDiaSchrift As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIns0 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDiaForm As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDiaFüllung As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDiaRand As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDiaSchatten As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Toggling a check mark on a menu item means setting Checked explicitly in its Click handler.
    ''' </summary>
    Friend WithEvents MenuItemRasterlinien As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsDatabase As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAusrichtenLinien As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAusrichtenMM As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonOptionen As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItemInsSeriennummer As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsWochentag As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsJahr As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsMonat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsTag As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsZeit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInsDatum As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Show(control, point) takes the point in that control's client coordinates. Popup fires just
    ''' before the menu appears, which is the place to enable or disable its items.
    ''' </summary>
    Friend WithEvents ContextMenuTextCodes As System.Windows.Forms.ContextMenu
    Friend WithEvents ToolBarButtonData As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDatabaseEdit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMeinung As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabelVerbesserungsvorschlag As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelOrder As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemGrafikpaket As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabelGrafikpaket As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxFont As System.Windows.Forms.PictureBox
    Friend WithEvents PanelFont As System.Windows.Forms.Panel
    Friend WithEvents MenuItemAdminFontSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAdminFrameSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAdminBackgroundSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAdmin As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBoxFrame As System.Windows.Forms.PictureBox
    Friend WithEvents PanelFrame As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxBackground As System.Windows.Forms.PictureBox
    Friend WithEvents PanelBackground As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxClipPosition As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxClipping As System.Windows.Forms.PictureBox
    Friend WithEvents PanelClipping As System.Windows.Forms.Panel
    ''' <summary>
    ''' Value is an Integer within Minimum..Maximum. Scroll fires only for changes made by the user,
    ''' while ValueChanged also fires for changes made by code.
    ''' </summary>
    Friend WithEvents TrackBarClipping As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxRahmenAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents ToolBarButtonDrucken As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHilfe As System.Windows.Forms.ToolBarButton
    Friend WithEvents LinkLabelRahmenBearbeiten As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolBarButtonNeu As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonÖffnen As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSpeichern As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItemMenBearbeiten As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMenAnsicht As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMenExtras As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemConlöschen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemConKopieren As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLöschen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemKopieren As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEinfügen As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelVolleGröße As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemVolleGröße As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRückgängig As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemWiederholen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDateien As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MenuItemDatei1 through MenuItemDatei5 are five separate fields, so updating their Text or
    ''' Visible means addressing each one.
    ''' </summary>
    Friend WithEvents MenuItemDatei1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDatei2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDatei3 As System.Windows.Forms.MenuItem
    Friend WithEvents CheckBoxHintergrundAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents MenuItemDatei4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDatei5 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarPanelSeite As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ButtonSeiteNach As System.Windows.Forms.Button
    Friend WithEvents ButtonSeiteVor As System.Windows.Forms.Button
    Friend WithEvents PanelSetiensteuerung As System.Windows.Forms.Panel
    Friend WithEvents TextBoxSeitenzahl As System.Windows.Forms.TextBox
    Friend WithEvents LabelSeitenbezeichnung As System.Windows.Forms.Label
    Friend WithEvents PanelZoom As System.Windows.Forms.Panel
    Friend WithEvents TextBoxZoom As System.Windows.Forms.TextBox
    Friend WithEvents ButtonZoomVor As System.Windows.Forms.Button
    Friend WithEvents ButtonZoomNach As System.Windows.Forms.Button
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents PictureBoxTabPageLinks6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPageLinks5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabpageLinks4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPageLinks3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPageLinks2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPageLinks1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabpageLinksTitel As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTabPageLinks1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelTabPageLinks2 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPageLinks3 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabelHintergrundBearbeiten As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelTabPageLinks4 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPageLinks5 As System.Windows.Forms.Panel
    Friend WithEvents PanelTabPageLinks6 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxSeitenränder As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownRandRechts As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRandOben As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRandLinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRandUnten As System.Windows.Forms.NumericUpDown
    Friend WithEvents LinkLabelBildLaden As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBoxBildLaden As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabelTextBearbeiten As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelBildBearbeiten As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBoxTextanzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxTabPage7 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTabPage7 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxEffekte As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxCliparts As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like every TrackBar, this one moves by SmallChange for arrow keys and by LargeChange for
    ''' Page Up and Page Down.
    ''' </summary>
    Friend WithEvents TrackBarTransparenz As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarVerformung As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBoxVerformung As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A MainMenu appears on the form only after it is assigned to the form's Menu property.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly. Ticks never overlap, but a long handler stalls the window, and Interval must be
    ''' greater than zero.
    ''' </summary>
    Friend WithEvents TimerTexteingabesteuerung As System.Windows.Forms.Timer
    Friend WithEvents MenuItemExport As System.Windows.Forms.MenuItem
    Friend WithEvents TextBoxTextKey As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemAnsichtSeitenbreite As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAnsichtGanzeSeite As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemConverdoppeln As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemVerdoppeln As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonUndo As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarButtonRedo As System.Windows.Forms.ToolBarButton
    Friend WithEvents PanelCliparts As System.Windows.Forms.Panel
    ''' <summary>
    ''' FileName is kept between calls to ShowDialog. OverwritePrompt is on by default, so choosing
    ''' an existing file asks for confirmation before OK is returned.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelData9 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckFileExists is on by default, so the dialog refuses names of files that do not exist.
    ''' Multiselect is needed before FileNames returns more than one file.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonLaden As System.Windows.Forms.Button
    Friend WithEvents ButtonNeu As System.Windows.Forms.Button
#End Region

#Region " Allgemeine Variablendefinitionen "

    ''' <summary>
    ''' Starts at 0. Being Public, it can be changed by any code that holds a reference to the form,
    ''' not only by the form's own handlers.
    ''' </summary>
    Public select_start As Int32

    ''' <summary>
    ''' Rectangle is a value type with Integer coordinates, so assigning it to another variable
    ''' copies it, and changes to the copy leave this field untouched. Width and Height can be
    ''' negative: Rectangle.FromLTRB(50, 40, 10, 20) gives Width -40 and Height -20.
    ''' </summary>
    Private rect_rubber As System.Drawing.Rectangle
    ''' <summary>
    ''' RectangleF uses Single coordinates. Turning it into a Rectangle needs Rectangle.Round,
    ''' Truncate or Ceiling, and Round of (1.5, 2.5, 3.4, 4.6) gives X 2, Y 2, Width 3, Height 5
    ''' because halves round to even.
    ''' </summary>
    Private rect_einfügen As System.Drawing.RectangleF
    ''' <summary>
    ''' An Int32 field starts at 0 when the form is constructed and keeps its value across event
    ''' handlers until code changes it.
    ''' </summary>
    Private rubberRahmen As Int32
    ''' <summary>
    ''' Starts as False and, being Private, is changed only by members of this class.
    ''' </summary>
    Private strg As Boolean
    ''' <summary>
    ''' Being Public, it can be read and changed from outside the form as well as by the form's own
    ''' handlers.
    ''' </summary>
    Public mausstatus As Int32
    ''' <summary>
    ''' A Bitmap holds unmanaged GDI+ memory, and this field stays Nothing until assigned. One built
    ''' with New Bitmap(path) keeps that file locked until it is disposed, and a replaced bitmap is
    ''' released only by Dispose or the finalizer.
    ''' </summary>
    Private imageHintergrund As Bitmap
    ''' <summary>
    ''' Typed as Object, this field needs a cast before typed use under Option Strict On. Under
    ''' Option Strict Off its member calls bind at run time and fail only then, with
    ''' MissingMemberException.
    ''' </summary>
    Private im As Object


#End Region

End Class
