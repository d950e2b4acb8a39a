#Region "Imports"

Imports System.Data.OleDb
Imports System.Text
Imports System.Threading
Imports System.Math
Imports Microsoft.Win32
Imports System.Configuration.ConfigurationSettings
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Web.Mail
#End Region

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemNeu = New System.Windows.Forms.MenuItem
        Me.MenuItemLaden = New System.Windows.Forms.MenuItem
        Me.MenuItemSpeichern = New System.Windows.Forms.MenuItem
        Me.MenuItemSpeichernunter = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItemDrucken = New System.Windows.Forms.MenuItem
        Me.MenuItemVorschau = New System.Windows.Forms.MenuItem
        Me.MenuItemExport = New System.Windows.Forms.MenuItem
        Me.MenuItemEmail = New System.Windows.Forms.MenuItem
        Me.MenuItemDateien = New System.Windows.Forms.MenuItem
        Me.MenuItemDatei1 = New System.Windows.Forms.MenuItem
        Me.MenuItemDatei2 = New System.Windows.Forms.MenuItem
        Me.MenuItemDatei3 = New System.Windows.Forms.MenuItem
        Me.MenuItemDatei4 = New System.Windows.Forms.MenuItem
        Me.MenuItemDatei5 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemOption = New System.Windows.Forms.MenuItem
        Me.MenuItemEnde = New System.Windows.Forms.MenuItem
        Me.MenuItemMenBearbeiten = New System.Windows.Forms.MenuItem
        Me.MenuItemAusschneiden = New System.Windows.Forms.MenuItem
        Me.MenuItemKopieren = New System.Windows.Forms.MenuItem
        Me.MenuItemEinfügen = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItemRückgängig = New System.Windows.Forms.MenuItem
        Me.MenuItemWiederholen = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItemVerdoppeln = New System.Windows.Forms.MenuItem
        Me.MenuItemLöschen = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItemPosition = New System.Windows.Forms.MenuItem
        Me.MenuItemPosVordergrund = New System.Windows.Forms.MenuItem
        Me.MenuItemPosHintergrund = New System.Windows.Forms.MenuItem
        Me.MenuItemPosEinsvor = New System.Windows.Forms.MenuItem
        Me.MenuItemPosEinsHinten = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItemPosLinks = New System.Windows.Forms.MenuItem
        Me.MenuItemPosRechts = New System.Windows.Forms.MenuItem
        Me.MenuItemPosOben = New System.Windows.Forms.MenuItem
        Me.MenuItemPosUnten = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItemPosVertikal = New System.Windows.Forms.MenuItem
        Me.MenuItemPosHorizontal = New System.Windows.Forms.MenuItem
        Me.MenuItemVolleGröße = New System.Windows.Forms.MenuItem
        Me.MenuItemGuppe = New System.Windows.Forms.MenuItem
        Me.MenuItemGruppeLinks = New System.Windows.Forms.MenuItem
        Me.MenuItemGruppeRechts = New System.Windows.Forms.MenuItem
        Me.MenuItemGruppeOben = New System.Windows.Forms.MenuItem
        Me.MenuItemGruppeUnten = New System.Windows.Forms.MenuItem
        Me.MenuItemGruppeHöhe = New System.Windows.Forms.MenuItem
        Me.MenuItemGruppeBreite = New System.Windows.Forms.MenuItem
        Me.MenuItemBearbeiten = New System.Windows.Forms.MenuItem
        Me.MenuItemDiaPositioin = New System.Windows.Forms.MenuItem
        Me.MenuItemDiaSchrift = New System.Windows.Forms.MenuItem
        Me.MenuItemDiaForm = New System.Windows.Forms.MenuItem
        Me.MenuItemDiaFüllung = New System.Windows.Forms.MenuItem
        Me.MenuItemDiaRand = New System.Windows.Forms.MenuItem
        Me.MenuItemDiaSchatten = New System.Windows.Forms.MenuItem
        Me.MenuItemRotate = New System.Windows.Forms.MenuItem
        Me.MenuItemRotateLeft = New System.Windows.Forms.MenuItem
        Me.MenuItemRotateRight = New System.Windows.Forms.MenuItem
        Me.MenuItemInsert = New System.Windows.Forms.MenuItem
        Me.MenuItemSchriftEinfügen = New System.Windows.Forms.MenuItem
        Me.MenuItemFormEinfügen = New System.Windows.Forms.MenuItem
        Me.MenuItemBildEinfügen = New System.Windows.Forms.MenuItem
        Me.MenuItemKalender = New System.Windows.Forms.MenuItem
        Me.MenuItemRTFEinfügen = New System.Windows.Forms.MenuItem
        Me.MenuItemNeueSeite = New System.Windows.Forms.MenuItem
        Me.MenuItemMenAnsicht = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItemAnsichtSeitenbreite = New System.Windows.Forms.MenuItem
        Me.MenuItemAnsichtGanzeSeite = New System.Windows.Forms.MenuItem
        Me.MenuItemMenExtras = New System.Windows.Forms.MenuItem
        Me.MenuItemRasterlinien = New System.Windows.Forms.MenuItem
        Me.MenuItemAusrichtenLinien = New System.Windows.Forms.MenuItem
        Me.MenuItemAusrichtenMM = New System.Windows.Forms.MenuItem
        Me.MenuItemAlleKalender = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItemDatabaseEdit = New System.Windows.Forms.MenuItem
        Me.MenuItemTermImport = New System.Windows.Forms.MenuItem
        Me.MenuItemTermExport = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItemHilfe = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItemHomepage = New System.Windows.Forms.MenuItem
        Me.MenuItemAktualisieren = New System.Windows.Forms.MenuItem
        Me.MenuItemGrafikpaket = New System.Windows.Forms.MenuItem
        Me.MenuItemMeinung = New System.Windows.Forms.MenuItem
        Me.MenuItemBestellen = New System.Windows.Forms.MenuItem
        Me.MenuItemFreischalten = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItemInfo = New System.Windows.Forms.MenuItem
        Me.MenuItemAdmin = New System.Windows.Forms.MenuItem
        Me.MenuItemAdminBackgroundSave = New System.Windows.Forms.MenuItem
        Me.MenuItemAdminFrameSave = New System.Windows.Forms.MenuItem
        Me.MenuItemAdminFontSave = New System.Windows.Forms.MenuItem
        Me.MenuItemAdminDesign = New System.Windows.Forms.MenuItem
        Me.MenuItemTest = New System.Windows.Forms.MenuItem
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanelSeite = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButtonNeu = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonÖffnen = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSpeichern = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonOptionen = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDrucken = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonVorschau = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonData = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHilfe = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonCopy = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonPaste = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonUndo = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonRedo = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonLöschen = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonGrid = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonCenterH = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonCenterV = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFront = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonBack = New System.Windows.Forms.ToolBarButton
        Me.ImageListToolbar1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListToolbarInsert = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.PanelSeite = New System.Windows.Forms.Panel
        Me.PictureBoxAnzeige = New System.Windows.Forms.PictureBox
        Me.PictureBoxLinealy = New System.Windows.Forms.PictureBox
        Me.PictureBoxLinealx = New System.Windows.Forms.PictureBox
        Me.PanelTabPageLinks = New System.Windows.Forms.Panel
        Me.PanelTabPageLinks4 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LinkLabelQuickHolliday = New System.Windows.Forms.LinkLabel
        Me.LinkLabelQuickTerm = New System.Windows.Forms.LinkLabel
        Me.LinkLabelQuickMonthback = New System.Windows.Forms.LinkLabel
        Me.LinkLabelQuickMonth = New System.Windows.Forms.LinkLabel
        Me.LinkLabelQuickTitleBack = New System.Windows.Forms.LinkLabel
        Me.LinkLabelQuickTitleFont = New System.Windows.Forms.LinkLabel
        Me.GroupBoxKalenderbilder = New System.Windows.Forms.GroupBox
        Me.ListBoxPictures = New System.Windows.Forms.ListBox
        Me.ButtonMonat = New System.Windows.Forms.Button
        Me.TextBoxMonat = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonAktualisieren = New System.Windows.Forms.Button
        Me.LinkLabelTermineExport = New System.Windows.Forms.LinkLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBoxTerminfarbe = New System.Windows.Forms.CheckBox
        Me.PictureBoxTerminfarbe = New System.Windows.Forms.PictureBox
        Me.TextBoxTerminText = New System.Windows.Forms.TextBox
        Me.ListBoxTerminDatum = New System.Windows.Forms.ListBox
        Me.LinkLabelTermineImport = New System.Windows.Forms.LinkLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBoxTitle = New System.Windows.Forms.PictureBox
        Me.TextBoxTitle = New System.Windows.Forms.TextBox
        Me.TextBoxYear = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LinkLabelHolidays = New System.Windows.Forms.LinkLabel
        Me.CheckBoxHolidays = New System.Windows.Forms.CheckBox
        Me.PanelTabPageLinks6 = New System.Windows.Forms.Panel
        Me.PanelTabPageLinks5 = New System.Windows.Forms.Panel
        Me.PictureBoxTabPageLinks6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPageLinks5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabpageLinks4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPageLinks3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPageLinks2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPageLinks1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabpageLinksTitel = New System.Windows.Forms.PictureBox
        Me.PanelTabPageLinks3 = New System.Windows.Forms.Panel
        Me.PanelDatenfelder = New System.Windows.Forms.Panel
        Me.GroupBoxDataAllignment = New System.Windows.Forms.GroupBox
        Me.LinkLabelDataHide = New System.Windows.Forms.LinkLabel
        Me.LinkLabelDataView = New System.Windows.Forms.LinkLabel
        Me.PanelTextDesign = New System.Windows.Forms.Panel
        Me.PictureBoxTextDesign = New System.Windows.Forms.PictureBox
        Me.LinkLabelDataAlign = New System.Windows.Forms.LinkLabel
        Me.TextBoxData32 = New System.Windows.Forms.TextBox
        Me.LabelData32 = New System.Windows.Forms.Label
        Me.TextBoxData31 = New System.Windows.Forms.TextBox
        Me.LabelData31 = New System.Windows.Forms.Label
        Me.TextBoxData30 = New System.Windows.Forms.TextBox
        Me.LabelData30 = New System.Windows.Forms.Label
        Me.TextBoxData29 = New System.Windows.Forms.TextBox
        Me.LabelData29 = New System.Windows.Forms.Label
        Me.TextBoxData28 = New System.Windows.Forms.TextBox
        Me.LabelData28 = New System.Windows.Forms.Label
        Me.TextBoxData27 = New System.Windows.Forms.TextBox
        Me.LabelData27 = New System.Windows.Forms.Label
        Me.TextBoxData26 = New System.Windows.Forms.TextBox
        Me.LabelData26 = New System.Windows.Forms.Label
        Me.TextBoxData25 = New System.Windows.Forms.TextBox
        Me.LabelData25 = New System.Windows.Forms.Label
        Me.TextBoxData24 = New System.Windows.Forms.TextBox
        Me.LabelData24 = New System.Windows.Forms.Label
        Me.TextBoxData23 = New System.Windows.Forms.TextBox
        Me.LabelData23 = New System.Windows.Forms.Label
        Me.TextBoxData22 = New System.Windows.Forms.TextBox
        Me.LabelData22 = New System.Windows.Forms.Label
        Me.TextBoxData21 = New System.Windows.Forms.TextBox
        Me.LabelData21 = New System.Windows.Forms.Label
        Me.TextBoxData20 = New System.Windows.Forms.TextBox
        Me.LabelData20 = New System.Windows.Forms.Label
        Me.TextBoxData19 = New System.Windows.Forms.TextBox
        Me.LabelData19 = New System.Windows.Forms.Label
        Me.TextBoxData18 = New System.Windows.Forms.TextBox
        Me.LabelData18 = New System.Windows.Forms.Label
        Me.TextBoxData17 = New System.Windows.Forms.TextBox
        Me.LabelData17 = New System.Windows.Forms.Label
        Me.TextBoxData16 = New System.Windows.Forms.TextBox
        Me.LabelData16 = New System.Windows.Forms.Label
        Me.TextBoxData15 = New System.Windows.Forms.TextBox
        Me.LabelData15 = New System.Windows.Forms.Label
        Me.TextBoxData14 = New System.Windows.Forms.TextBox
        Me.LabelData14 = New System.Windows.Forms.Label
        Me.TextBoxData13 = New System.Windows.Forms.TextBox
        Me.LabelData13 = New System.Windows.Forms.Label
        Me.TextBoxData12 = New System.Windows.Forms.TextBox
        Me.LabelData12 = New System.Windows.Forms.Label
        Me.TextBoxData11 = New System.Windows.Forms.TextBox
        Me.LabelData11 = New System.Windows.Forms.Label
        Me.TextBoxData10 = New System.Windows.Forms.TextBox
        Me.LabelData10 = New System.Windows.Forms.Label
        Me.TextBoxData9 = New System.Windows.Forms.TextBox
        Me.LabelData9 = New System.Windows.Forms.Label
        Me.TextBoxData8 = New System.Windows.Forms.TextBox
        Me.LabelData8 = New System.Windows.Forms.Label
        Me.TextBoxData7 = New System.Windows.Forms.TextBox
        Me.LabelData7 = New System.Windows.Forms.Label
        Me.TextBoxData6 = New System.Windows.Forms.TextBox
        Me.LabelData6 = New System.Windows.Forms.Label
        Me.TextBoxData5 = New System.Windows.Forms.TextBox
        Me.LabelData5 = New System.Windows.Forms.Label
        Me.TextBoxData4 = New System.Windows.Forms.TextBox
        Me.LabelData4 = New System.Windows.Forms.Label
        Me.TextBoxData3 = New System.Windows.Forms.TextBox
        Me.LabelData3 = New System.Windows.Forms.Label
        Me.TextBoxData2 = New System.Windows.Forms.TextBox
        Me.LabelData2 = New System.Windows.Forms.Label
        Me.TextBoxData1 = New System.Windows.Forms.TextBox
        Me.LabelData1 = New System.Windows.Forms.Label
        Me.LinkLabelEditDatagrid = New System.Windows.Forms.LinkLabel
        Me.LinkLabelEditCaptions = New System.Windows.Forms.LinkLabel
        Me.TextBoxData0 = New System.Windows.Forms.TextBox
        Me.LabelData0 = New System.Windows.Forms.Label
        Me.CheckedListBoxData = New System.Windows.Forms.CheckedListBox
        Me.PanelDataSteuerung = New System.Windows.Forms.Panel
        Me.ButtonDataPos1 = New System.Windows.Forms.Button
        Me.ButtonDataEnde = New System.Windows.Forms.Button
        Me.TextBoxDataPos = New System.Windows.Forms.TextBox
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonNew = New System.Windows.Forms.Button
        Me.ButtonDataZurück = New System.Windows.Forms.Button
        Me.ButtonDataVor = New System.Windows.Forms.Button
        Me.PanelTabPageLinks2 = New System.Windows.Forms.Panel
        Me.GroupBoxVorlageDesign = New System.Windows.Forms.GroupBox
        Me.PanelDesign = New System.Windows.Forms.Panel
        Me.PictureBoxDesign = New System.Windows.Forms.PictureBox
        Me.LinkLabelDesign = New System.Windows.Forms.LinkLabel
        Me.CheckBoxDesign = New System.Windows.Forms.CheckBox
        Me.GroupBoxVorlageClipart = New System.Windows.Forms.GroupBox
        Me.PanelCliparts = New System.Windows.Forms.Panel
        Me.PictureBoxCliparts = New System.Windows.Forms.PictureBox
        Me.LinkLabelBildBearbeiten = New System.Windows.Forms.LinkLabel
        Me.LinkLabelBildLaden = New System.Windows.Forms.LinkLabel
        Me.CheckBoxBildLaden = New System.Windows.Forms.CheckBox
        Me.GroupBoxVorlageFrame = New System.Windows.Forms.GroupBox
        Me.PanelFrame = New System.Windows.Forms.Panel
        Me.PictureBoxFrame = New System.Windows.Forms.PictureBox
        Me.LinkLabelRahmenBearbeiten = New System.Windows.Forms.LinkLabel
        Me.CheckBoxRahmenAnzeigen = New System.Windows.Forms.CheckBox
        Me.GroupBoxVorlageBackgrong = New System.Windows.Forms.GroupBox
        Me.PanelBackground = New System.Windows.Forms.Panel
        Me.PictureBoxBackground = New System.Windows.Forms.PictureBox
        Me.LinkLabelHintergrundBearbeiten = New System.Windows.Forms.LinkLabel
        Me.CheckBoxHintergrundAnzeigen = New System.Windows.Forms.CheckBox
        Me.GroupBoxVorlageText = New System.Windows.Forms.GroupBox
        Me.PanelFont = New System.Windows.Forms.Panel
        Me.PictureBoxFont = New System.Windows.Forms.PictureBox
        Me.TextBoxTextKey = New System.Windows.Forms.TextBox
        Me.LinkLabelTextBearbeiten = New System.Windows.Forms.LinkLabel
        Me.CheckBoxTextanzeigen = New System.Windows.Forms.CheckBox
        Me.ButtonNeu = New System.Windows.Forms.Button
        Me.ButtonLaden = New System.Windows.Forms.Button
        Me.PanelTabPageLinks1 = New System.Windows.Forms.Panel
        Me.GroupBoxSettings = New System.Windows.Forms.GroupBox
        Me.NumericUpDownKarteAnzahlY = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteAnzahlX = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteAbstandY = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteAbstandX = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteRandOben = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteRandLinks = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteHöhe = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.NumericUpDownKarteBreite = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBoxGridSize = New System.Windows.Forms.GroupBox
        Me.NumericUpDownGridHeight = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDownGridWidht = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBoxSeitenränder = New System.Windows.Forms.GroupBox
        Me.NumericUpDownRandUnten = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.NumericUpDownRandRechts = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.NumericUpDownRandOben = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericUpDownRandLinks = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.CheckBoxUseBackside = New System.Windows.Forms.CheckBox
        Me.PanelAnsicht = New System.Windows.Forms.Panel
        Me.PanelSetiensteuerung = New System.Windows.Forms.Panel
        Me.PanelZoom = New System.Windows.Forms.Panel
        Me.ButtonGanzeSeite = New System.Windows.Forms.Button
        Me.TextBoxZoom = New System.Windows.Forms.TextBox
        Me.ButtonZoomVor = New System.Windows.Forms.Button
        Me.ButtonZoomNach = New System.Windows.Forms.Button
        Me.LabelSeitenbezeichnung = New System.Windows.Forms.Label
        Me.TextBoxSeitenzahl = New System.Windows.Forms.TextBox
        Me.ButtonSeiteVor = New System.Windows.Forms.Button
        Me.ButtonSeiteNach = New System.Windows.Forms.Button
        Me.LinkLabelHöhezentrieren = New System.Windows.Forms.LinkLabel
        Me.LinkLabelUnten = New System.Windows.Forms.LinkLabel
        Me.LinkLabelOben = New System.Windows.Forms.LinkLabel
        Me.LinkLabelRechts = New System.Windows.Forms.LinkLabel
        Me.LinkLabelLinks = New System.Windows.Forms.LinkLabel
        Me.LinkLabelEinshinten = New System.Windows.Forms.LinkLabel
        Me.LinkLabelEinsvorne = New System.Windows.Forms.LinkLabel
        Me.LinkLabelHintergrund = New System.Windows.Forms.LinkLabel
        Me.LinkLabelVordergrund = New System.Windows.Forms.LinkLabel
        Me.CheckBoxLöschbar = New System.Windows.Forms.CheckBox
        Me.CheckBoxVerschiebbar = New System.Windows.Forms.CheckBox
        Me.CheckBoxProportional = New System.Windows.Forms.CheckBox
        Me.NumericUpDownRahmenHöhe = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownRahmenBreite = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownRahmenOben = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownRahmenLinks = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabelBreitezentrieren = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelTabPageRechts = New System.Windows.Forms.Panel
        Me.PanelTabPage1 = New System.Windows.Forms.Panel
        Me.LinkLabelVolleGröße = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.NumericUpDownWinkelSchrift = New System.Windows.Forms.NumericUpDown
        Me.PanelTabPage11 = New System.Windows.Forms.Panel
        Me.PanelTabPage10 = New System.Windows.Forms.Panel
        Me.PictureBoxTabPage11 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage10 = New System.Windows.Forms.PictureBox
        Me.PanelTabPage9 = New System.Windows.Forms.Panel
        Me.PanelTabPage6 = New System.Windows.Forms.Panel
        Me.PanelTabPage2 = New System.Windows.Forms.Panel
        Me.PanelTabPage4 = New System.Windows.Forms.Panel
        Me.PanelTabPage5 = New System.Windows.Forms.Panel
        Me.PanelTabPage8 = New System.Windows.Forms.Panel
        Me.PictureBoxTabPage9 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage8 = New System.Windows.Forms.PictureBox
        Me.PanelTabPageProgramminfo = New System.Windows.Forms.Panel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabelOrder = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabelVerbesserungsvorschlag = New System.Windows.Forms.LinkLabel
        Me.LinkLabelUpdate = New System.Windows.Forms.LinkLabel
        Me.LinkLabelGrafikpaket = New System.Windows.Forms.LinkLabel
        Me.PanelTabPage7 = New System.Windows.Forms.Panel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.PictureBoxClipPosition = New System.Windows.Forms.PictureBox
        Me.TrackBarClipping = New System.Windows.Forms.TrackBar
        Me.PanelClipping = New System.Windows.Forms.Panel
        Me.PictureBoxClipping = New System.Windows.Forms.PictureBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TrackBarVerformung = New System.Windows.Forms.TrackBar
        Me.PictureBoxVerformung = New System.Windows.Forms.PictureBox
        Me.CheckBoxEffekte = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TrackBarTransparenz = New System.Windows.Forms.TrackBar
        Me.PictureBoxTabPage7 = New System.Windows.Forms.PictureBox
        Me.PanelTabPage3 = New System.Windows.Forms.Panel
        Me.PictureBoxTabPage6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPageTitel = New System.Windows.Forms.PictureBox
        Me.ToolBarInsert = New System.Windows.Forms.ToolBar
        Me.ToolBarButtonInsPfeil = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonInsText = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonInsImage = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonInsertRec = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonKreis = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDreieck = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonLinieH = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonLinieV = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonPfeilRechts = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonStern = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHerz = New System.Windows.Forms.ToolBarButton
        Me.ToolBarText = New System.Windows.Forms.ToolBar
        Me.ToolBarButtonFontBig = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontSmall = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonS1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontBold = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontItalic = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontUnterline = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontStretch = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonS2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontLeft = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontCenter = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontRight = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonS3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontTop = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontCenterV = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFontBotton = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonS4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonRotateLeft = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonRotateRight = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonS5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonColor = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonShadow = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonFrame = New System.Windows.Forms.ToolBarButton
        Me.PanelToobar2 = New System.Windows.Forms.Panel
        Me.PanelToolbar2Dropdown = New System.Windows.Forms.Panel
        Me.ComboBoxToolbarFontgröße = New System.Windows.Forms.ComboBox
        Me.ComboBoxToolbarFontname = New System.Windows.Forms.ComboBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItemConAusschneiden = New System.Windows.Forms.MenuItem
        Me.MenuItemConKopieren = New System.Windows.Forms.MenuItem
        Me.MenuItemConverdoppeln = New System.Windows.Forms.MenuItem
        Me.MenuItemConlöschen = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroup = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroupLeft = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroupRight = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroupTop = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroupButton = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroupHeight = New System.Windows.Forms.MenuItem
        Me.MenuItemConGroupWidht = New System.Windows.Forms.MenuItem
        Me.MenuItemConPosition = New System.Windows.Forms.MenuItem
        Me.MenuItemConFront = New System.Windows.Forms.MenuItem
        Me.MenuItemConBack = New System.Windows.Forms.MenuItem
        Me.MenuItemConOneFront = New System.Windows.Forms.MenuItem
        Me.MenuItemConOneBack = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItemConLeft = New System.Windows.Forms.MenuItem
        Me.MenuItemConRight = New System.Windows.Forms.MenuItem
        Me.MenuItemConTop = New System.Windows.Forms.MenuItem
        Me.MenuItemConButtom = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItemConHor = New System.Windows.Forms.MenuItem
        Me.MenuItemConVert = New System.Windows.Forms.MenuItem
        Me.MenuItemConFullSize = New System.Windows.Forms.MenuItem
        Me.TimerTexteingabesteuerung = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuTextCodes = New System.Windows.Forms.ContextMenu
        Me.MenuItemInsDatum = New System.Windows.Forms.MenuItem
        Me.MenuItemInsZeit = New System.Windows.Forms.MenuItem
        Me.MenuItemInsTag = New System.Windows.Forms.MenuItem
        Me.MenuItemInsMonat = New System.Windows.Forms.MenuItem
        Me.MenuItemInsJahr = New System.Windows.Forms.MenuItem
        Me.MenuItemInsWochentag = New System.Windows.Forms.MenuItem
        Me.MenuItemInsSeriennummer = New System.Windows.Forms.MenuItem
        Me.MenuItemInsDatabase = New System.Windows.Forms.MenuItem
        Me.MenuItemIns0 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns1 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns2 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns3 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns4 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns5 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns6 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns7 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns8 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns9 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns10 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns11 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns12 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns13 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns14 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns15 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns16 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns17 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns18 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns19 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns20 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns21 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns22 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns23 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns24 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns25 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns26 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns27 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns28 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns29 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns30 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns31 = New System.Windows.Forms.MenuItem
        Me.MenuItemIns32 = New System.Windows.Forms.MenuItem
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanelSeite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSeite.SuspendLayout()
        Me.PanelTabPageLinks.SuspendLayout()
        Me.PanelTabPageLinks4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxKalenderbilder.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelTabPageLinks3.SuspendLayout()
        Me.PanelDatenfelder.SuspendLayout()
        Me.GroupBoxDataAllignment.SuspendLayout()
        Me.PanelTextDesign.SuspendLayout()
        Me.PanelDataSteuerung.SuspendLayout()
        Me.PanelTabPageLinks2.SuspendLayout()
        Me.GroupBoxVorlageDesign.SuspendLayout()
        Me.PanelDesign.SuspendLayout()
        Me.GroupBoxVorlageClipart.SuspendLayout()
        Me.PanelCliparts.SuspendLayout()
        Me.GroupBoxVorlageFrame.SuspendLayout()
        Me.PanelFrame.SuspendLayout()
        Me.GroupBoxVorlageBackgrong.SuspendLayout()
        Me.PanelBackground.SuspendLayout()
        Me.GroupBoxVorlageText.SuspendLayout()
        Me.PanelFont.SuspendLayout()
        Me.PanelTabPageLinks1.SuspendLayout()
        Me.GroupBoxSettings.SuspendLayout()
        CType(Me.NumericUpDownKarteAnzahlY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteAnzahlX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteAbstandY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteAbstandX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteRandOben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteRandLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteHöhe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKarteBreite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxGridSize.SuspendLayout()
        CType(Me.NumericUpDownGridHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGridWidht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSeitenränder.SuspendLayout()
        CType(Me.NumericUpDownRandUnten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRandRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRandOben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRandLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAnsicht.SuspendLayout()
        Me.PanelSetiensteuerung.SuspendLayout()
        Me.PanelZoom.SuspendLayout()
        CType(Me.NumericUpDownRahmenHöhe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRahmenBreite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRahmenOben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRahmenLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTabPageRechts.SuspendLayout()
        Me.PanelTabPage1.SuspendLayout()
        CType(Me.NumericUpDownWinkelSchrift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTabPageProgramminfo.SuspendLayout()
        Me.PanelTabPage7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.TrackBarClipping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelClipping.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBarVerformung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBarTransparenz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelToobar2.SuspendLayout()
        Me.PanelToolbar2Dropdown.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItemMenBearbeiten, Me.MenuItemInsert, Me.MenuItemMenAnsicht, Me.MenuItemMenExtras, Me.MenuItem13, Me.MenuItemAdmin})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemNeu, Me.MenuItemLaden, Me.MenuItemSpeichern, Me.MenuItemSpeichernunter, Me.MenuItem7, Me.MenuItemDrucken, Me.MenuItemVorschau, Me.MenuItemExport, Me.MenuItemEmail, Me.MenuItemDateien, Me.MenuItemDatei1, Me.MenuItemDatei2, Me.MenuItemDatei3, Me.MenuItemDatei4, Me.MenuItemDatei5, Me.MenuItem2, Me.MenuItemOption, Me.MenuItemEnde})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItemNeu
        '
        Me.MenuItemNeu.Enabled = CType(resources.GetObject("MenuItemNeu.Enabled"), Boolean)
        Me.MenuItemNeu.Index = 0
        Me.MenuItemNeu.Shortcut = CType(resources.GetObject("MenuItemNeu.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemNeu.ShowShortcut = CType(resources.GetObject("MenuItemNeu.ShowShortcut"), Boolean)
        Me.MenuItemNeu.Text = resources.GetString("MenuItemNeu.Text")
        Me.MenuItemNeu.Visible = CType(resources.GetObject("MenuItemNeu.Visible"), Boolean)
        '
        'MenuItemLaden
        '
        Me.MenuItemLaden.Enabled = CType(resources.GetObject("MenuItemLaden.Enabled"), Boolean)
        Me.MenuItemLaden.Index = 1
        Me.MenuItemLaden.Shortcut = CType(resources.GetObject("MenuItemLaden.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemLaden.ShowShortcut = CType(resources.GetObject("MenuItemLaden.ShowShortcut"), Boolean)
        Me.MenuItemLaden.Text = resources.GetString("MenuItemLaden.Text")
        Me.MenuItemLaden.Visible = CType(resources.GetObject("MenuItemLaden.Visible"), Boolean)
        '
        'MenuItemSpeichern
        '
        Me.MenuItemSpeichern.Enabled = CType(resources.GetObject("MenuItemSpeichern.Enabled"), Boolean)
        Me.MenuItemSpeichern.Index = 2
        Me.MenuItemSpeichern.Shortcut = CType(resources.GetObject("MenuItemSpeichern.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSpeichern.ShowShortcut = CType(resources.GetObject("MenuItemSpeichern.ShowShortcut"), Boolean)
        Me.MenuItemSpeichern.Text = resources.GetString("MenuItemSpeichern.Text")
        Me.MenuItemSpeichern.Visible = CType(resources.GetObject("MenuItemSpeichern.Visible"), Boolean)
        '
        'MenuItemSpeichernunter
        '
        Me.MenuItemSpeichernunter.Enabled = CType(resources.GetObject("MenuItemSpeichernunter.Enabled"), Boolean)
        Me.MenuItemSpeichernunter.Index = 3
        Me.MenuItemSpeichernunter.Shortcut = CType(resources.GetObject("MenuItemSpeichernunter.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSpeichernunter.ShowShortcut = CType(resources.GetObject("MenuItemSpeichernunter.ShowShortcut"), Boolean)
        Me.MenuItemSpeichernunter.Text = resources.GetString("MenuItemSpeichernunter.Text")
        Me.MenuItemSpeichernunter.Visible = CType(resources.GetObject("MenuItemSpeichernunter.Visible"), Boolean)
        '
        'MenuItem7
        '
        Me.MenuItem7.Enabled = CType(resources.GetObject("MenuItem7.Enabled"), Boolean)
        Me.MenuItem7.Index = 4
        Me.MenuItem7.Shortcut = CType(resources.GetObject("MenuItem7.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem7.ShowShortcut = CType(resources.GetObject("MenuItem7.ShowShortcut"), Boolean)
        Me.MenuItem7.Text = resources.GetString("MenuItem7.Text")
        Me.MenuItem7.Visible = CType(resources.GetObject("MenuItem7.Visible"), Boolean)
        '
        'MenuItemDrucken
        '
        Me.MenuItemDrucken.Enabled = CType(resources.GetObject("MenuItemDrucken.Enabled"), Boolean)
        Me.MenuItemDrucken.Index = 5
        Me.MenuItemDrucken.Shortcut = CType(resources.GetObject("MenuItemDrucken.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDrucken.ShowShortcut = CType(resources.GetObject("MenuItemDrucken.ShowShortcut"), Boolean)
        Me.MenuItemDrucken.Text = resources.GetString("MenuItemDrucken.Text")
        Me.MenuItemDrucken.Visible = CType(resources.GetObject("MenuItemDrucken.Visible"), Boolean)
        '
        'MenuItemVorschau
        '
        Me.MenuItemVorschau.Enabled = CType(resources.GetObject("MenuItemVorschau.Enabled"), Boolean)
        Me.MenuItemVorschau.Index = 6
        Me.MenuItemVorschau.Shortcut = CType(resources.GetObject("MenuItemVorschau.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemVorschau.ShowShortcut = CType(resources.GetObject("MenuItemVorschau.ShowShortcut"), Boolean)
        Me.MenuItemVorschau.Text = resources.GetString("MenuItemVorschau.Text")
        Me.MenuItemVorschau.Visible = CType(resources.GetObject("MenuItemVorschau.Visible"), Boolean)
        '
        'MenuItemExport
        '
        Me.MenuItemExport.Enabled = CType(resources.GetObject("MenuItemExport.Enabled"), Boolean)
        Me.MenuItemExport.Index = 7
        Me.MenuItemExport.Shortcut = CType(resources.GetObject("MenuItemExport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemExport.ShowShortcut = CType(resources.GetObject("MenuItemExport.ShowShortcut"), Boolean)
        Me.MenuItemExport.Text = resources.GetString("MenuItemExport.Text")
        Me.MenuItemExport.Visible = CType(resources.GetObject("MenuItemExport.Visible"), Boolean)
        '
        'MenuItemEmail
        '
        Me.MenuItemEmail.Enabled = CType(resources.GetObject("MenuItemEmail.Enabled"), Boolean)
        Me.MenuItemEmail.Index = 8
        Me.MenuItemEmail.Shortcut = CType(resources.GetObject("MenuItemEmail.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemEmail.ShowShortcut = CType(resources.GetObject("MenuItemEmail.ShowShortcut"), Boolean)
        Me.MenuItemEmail.Text = resources.GetString("MenuItemEmail.Text")
        Me.MenuItemEmail.Visible = CType(resources.GetObject("MenuItemEmail.Visible"), Boolean)
        '
        'MenuItemDateien
        '
        Me.MenuItemDateien.Enabled = CType(resources.GetObject("MenuItemDateien.Enabled"), Boolean)
        Me.MenuItemDateien.Index = 9
        Me.MenuItemDateien.Shortcut = CType(resources.GetObject("MenuItemDateien.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDateien.ShowShortcut = CType(resources.GetObject("MenuItemDateien.ShowShortcut"), Boolean)
        Me.MenuItemDateien.Text = resources.GetString("MenuItemDateien.Text")
        Me.MenuItemDateien.Visible = CType(resources.GetObject("MenuItemDateien.Visible"), Boolean)
        '
        'MenuItemDatei1
        '
        Me.MenuItemDatei1.Enabled = CType(resources.GetObject("MenuItemDatei1.Enabled"), Boolean)
        Me.MenuItemDatei1.Index = 10
        Me.MenuItemDatei1.Shortcut = CType(resources.GetObject("MenuItemDatei1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDatei1.ShowShortcut = CType(resources.GetObject("MenuItemDatei1.ShowShortcut"), Boolean)
        Me.MenuItemDatei1.Text = resources.GetString("MenuItemDatei1.Text")
        Me.MenuItemDatei1.Visible = CType(resources.GetObject("MenuItemDatei1.Visible"), Boolean)
        '
        'MenuItemDatei2
        '
        Me.MenuItemDatei2.Enabled = CType(resources.GetObject("MenuItemDatei2.Enabled"), Boolean)
        Me.MenuItemDatei2.Index = 11
        Me.MenuItemDatei2.Shortcut = CType(resources.GetObject("MenuItemDatei2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDatei2.ShowShortcut = CType(resources.GetObject("MenuItemDatei2.ShowShortcut"), Boolean)
        Me.MenuItemDatei2.Text = resources.GetString("MenuItemDatei2.Text")
        Me.MenuItemDatei2.Visible = CType(resources.GetObject("MenuItemDatei2.Visible"), Boolean)
        '
        'MenuItemDatei3
        '
        Me.MenuItemDatei3.Enabled = CType(resources.GetObject("MenuItemDatei3.Enabled"), Boolean)
        Me.MenuItemDatei3.Index = 12
        Me.MenuItemDatei3.Shortcut = CType(resources.GetObject("MenuItemDatei3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDatei3.ShowShortcut = CType(resources.GetObject("MenuItemDatei3.ShowShortcut"), Boolean)
        Me.MenuItemDatei3.Text = resources.GetString("MenuItemDatei3.Text")
        Me.MenuItemDatei3.Visible = CType(resources.GetObject("MenuItemDatei3.Visible"), Boolean)
        '
        'MenuItemDatei4
        '
        Me.MenuItemDatei4.Enabled = CType(resources.GetObject("MenuItemDatei4.Enabled"), Boolean)
        Me.MenuItemDatei4.Index = 13
        Me.MenuItemDatei4.Shortcut = CType(resources.GetObject("MenuItemDatei4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDatei4.ShowShortcut = CType(resources.GetObject("MenuItemDatei4.ShowShortcut"), Boolean)
        Me.MenuItemDatei4.Text = resources.GetString("MenuItemDatei4.Text")
        Me.MenuItemDatei4.Visible = CType(resources.GetObject("MenuItemDatei4.Visible"), Boolean)
        '
        'MenuItemDatei5
        '
        Me.MenuItemDatei5.Enabled = CType(resources.GetObject("MenuItemDatei5.Enabled"), Boolean)
        Me.MenuItemDatei5.Index = 14
        Me.MenuItemDatei5.Shortcut = CType(resources.GetObject("MenuItemDatei5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDatei5.ShowShortcut = CType(resources.GetObject("MenuItemDatei5.ShowShortcut"), Boolean)
        Me.MenuItemDatei5.Text = resources.GetString("MenuItemDatei5.Text")
        Me.MenuItemDatei5.Visible = CType(resources.GetObject("MenuItemDatei5.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 15
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItemOption
        '
        Me.MenuItemOption.Enabled = CType(resources.GetObject("MenuItemOption.Enabled"), Boolean)
        Me.MenuItemOption.Index = 16
        Me.MenuItemOption.Shortcut = CType(resources.GetObject("MenuItemOption.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemOption.ShowShortcut = CType(resources.GetObject("MenuItemOption.ShowShortcut"), Boolean)
        Me.MenuItemOption.Text = resources.GetString("MenuItemOption.Text")
        Me.MenuItemOption.Visible = CType(resources.GetObject("MenuItemOption.Visible"), Boolean)
        '
        'MenuItemEnde
        '
        Me.MenuItemEnde.Enabled = CType(resources.GetObject("MenuItemEnde.Enabled"), Boolean)
        Me.MenuItemEnde.Index = 17
        Me.MenuItemEnde.Shortcut = CType(resources.GetObject("MenuItemEnde.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemEnde.ShowShortcut = CType(resources.GetObject("MenuItemEnde.ShowShortcut"), Boolean)
        Me.MenuItemEnde.Text = resources.GetString("MenuItemEnde.Text")
        Me.MenuItemEnde.Visible = CType(resources.GetObject("MenuItemEnde.Visible"), Boolean)
        '
        'MenuItemMenBearbeiten
        '
        Me.MenuItemMenBearbeiten.Enabled = CType(resources.GetObject("MenuItemMenBearbeiten.Enabled"), Boolean)
        Me.MenuItemMenBearbeiten.Index = 1
        Me.MenuItemMenBearbeiten.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAusschneiden, Me.MenuItemKopieren, Me.MenuItemEinfügen, Me.MenuItem4, Me.MenuItemRückgängig, Me.MenuItemWiederholen, Me.MenuItem14, Me.MenuItemVerdoppeln, Me.MenuItemLöschen, Me.MenuItem17, Me.MenuItemPosition, Me.MenuItemGuppe, Me.MenuItemBearbeiten, Me.MenuItemRotate})
        Me.MenuItemMenBearbeiten.Shortcut = CType(resources.GetObject("MenuItemMenBearbeiten.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemMenBearbeiten.ShowShortcut = CType(resources.GetObject("MenuItemMenBearbeiten.ShowShortcut"), Boolean)
        Me.MenuItemMenBearbeiten.Text = resources.GetString("MenuItemMenBearbeiten.Text")
        Me.MenuItemMenBearbeiten.Visible = CType(resources.GetObject("MenuItemMenBearbeiten.Visible"), Boolean)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
        Me.InitializeComponentPart22()
        Me.InitializeComponentPart23()
        Me.InitializeComponentPart24()
    End Sub

#End Region

End Class
