Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Dim menuItems() As System.Windows.Forms.MenuItem
        '
        'MenuItemAusschneiden
        '
        Me.MenuItemAusschneiden.Enabled = CType(resources.GetObject("MenuItemAusschneiden.Enabled"), Boolean)
        Me.MenuItemAusschneiden.Index = 0
        Me.MenuItemAusschneiden.Shortcut = CType(resources.GetObject("MenuItemAusschneiden.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAusschneiden.ShowShortcut = CType(resources.GetObject("MenuItemAusschneiden.ShowShortcut"), Boolean)
        Me.MenuItemAusschneiden.Text = resources.GetString("MenuItemAusschneiden.Text")
        Me.MenuItemAusschneiden.Visible = CType(resources.GetObject("MenuItemAusschneiden.Visible"), Boolean)
        '
        'MenuItemKopieren
        '
        Me.MenuItemKopieren.Enabled = CType(resources.GetObject("MenuItemKopieren.Enabled"), Boolean)
        Me.MenuItemKopieren.Index = 1
        Me.MenuItemKopieren.Shortcut = CType(resources.GetObject("MenuItemKopieren.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemKopieren.ShowShortcut = CType(resources.GetObject("MenuItemKopieren.ShowShortcut"), Boolean)
        Me.MenuItemKopieren.Text = resources.GetString("MenuItemKopieren.Text")
        Me.MenuItemKopieren.Visible = CType(resources.GetObject("MenuItemKopieren.Visible"), Boolean)
        '
        'MenuItemEinfügen
        '
        Me.MenuItemEinfügen.Enabled = CType(resources.GetObject("MenuItemEinfügen.Enabled"), Boolean)
        Me.MenuItemEinfügen.Index = 2
        Me.MenuItemEinfügen.Shortcut = CType(resources.GetObject("MenuItemEinfügen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemEinfügen.ShowShortcut = CType(resources.GetObject("MenuItemEinfügen.ShowShortcut"), Boolean)
        Me.MenuItemEinfügen.Text = resources.GetString("MenuItemEinfügen.Text")
        Me.MenuItemEinfügen.Visible = CType(resources.GetObject("MenuItemEinfügen.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'MenuItemRückgängig
        '
        Me.MenuItemRückgängig.Enabled = CType(resources.GetObject("MenuItemRückgängig.Enabled"), Boolean)
        Me.MenuItemRückgängig.Index = 4
        Me.MenuItemRückgängig.Shortcut = CType(resources.GetObject("MenuItemRückgängig.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemRückgängig.ShowShortcut = CType(resources.GetObject("MenuItemRückgängig.ShowShortcut"), Boolean)
        Me.MenuItemRückgängig.Text = resources.GetString("MenuItemRückgängig.Text")
        Me.MenuItemRückgängig.Visible = CType(resources.GetObject("MenuItemRückgängig.Visible"), Boolean)
        '
        'MenuItemWiederholen
        '
        Me.MenuItemWiederholen.Enabled = CType(resources.GetObject("MenuItemWiederholen.Enabled"), Boolean)
        Me.MenuItemWiederholen.Index = 5
        Me.MenuItemWiederholen.Shortcut = CType(resources.GetObject("MenuItemWiederholen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemWiederholen.ShowShortcut = CType(resources.GetObject("MenuItemWiederholen.ShowShortcut"), Boolean)
        Me.MenuItemWiederholen.Text = resources.GetString("MenuItemWiederholen.Text")
        Me.MenuItemWiederholen.Visible = CType(resources.GetObject("MenuItemWiederholen.Visible"), Boolean)
        '
        'MenuItem14
        '
        Me.MenuItem14.Enabled = CType(resources.GetObject("MenuItem14.Enabled"), Boolean)
        Me.MenuItem14.Index = 6
        Me.MenuItem14.Shortcut = CType(resources.GetObject("MenuItem14.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem14.ShowShortcut = CType(resources.GetObject("MenuItem14.ShowShortcut"), Boolean)
        Me.MenuItem14.Text = resources.GetString("MenuItem14.Text")
        Me.MenuItem14.Visible = CType(resources.GetObject("MenuItem14.Visible"), Boolean)
        '
        'MenuItemVerdoppeln
        '
        Me.MenuItemVerdoppeln.Enabled = CType(resources.GetObject("MenuItemVerdoppeln.Enabled"), Boolean)
        Me.MenuItemVerdoppeln.Index = 7
        Me.MenuItemVerdoppeln.Shortcut = CType(resources.GetObject("MenuItemVerdoppeln.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemVerdoppeln.ShowShortcut = CType(resources.GetObject("MenuItemVerdoppeln.ShowShortcut"), Boolean)
        Me.MenuItemVerdoppeln.Text = resources.GetString("MenuItemVerdoppeln.Text")
        Me.MenuItemVerdoppeln.Visible = CType(resources.GetObject("MenuItemVerdoppeln.Visible"), Boolean)
        '
        'MenuItemLöschen
        '
        Me.MenuItemLöschen.Enabled = CType(resources.GetObject("MenuItemLöschen.Enabled"), Boolean)
        Me.MenuItemLöschen.Index = 8
        Me.MenuItemLöschen.Shortcut = CType(resources.GetObject("MenuItemLöschen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemLöschen.ShowShortcut = CType(resources.GetObject("MenuItemLöschen.ShowShortcut"), Boolean)
        Me.MenuItemLöschen.Text = resources.GetString("MenuItemLöschen.Text")
        Me.MenuItemLöschen.Visible = CType(resources.GetObject("MenuItemLöschen.Visible"), Boolean)
        '
        'MenuItem17
        '
        Me.MenuItem17.Enabled = CType(resources.GetObject("MenuItem17.Enabled"), Boolean)
        Me.MenuItem17.Index = 9
        Me.MenuItem17.Shortcut = CType(resources.GetObject("MenuItem17.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem17.ShowShortcut = CType(resources.GetObject("MenuItem17.ShowShortcut"), Boolean)
        Me.MenuItem17.Text = resources.GetString("MenuItem17.Text")
        Me.MenuItem17.Visible = CType(resources.GetObject("MenuItem17.Visible"), Boolean)
        '
        'MenuItemPosition
        '
        Me.MenuItemPosition.Enabled = CType(resources.GetObject("MenuItemPosition.Enabled"), Boolean)
        Me.MenuItemPosition.Index = 10
        menuItems = New System.Windows.Forms.MenuItem(12) {}
        menuItems(0) = Me.MenuItemPosVordergrund
        menuItems(1) = Me.MenuItemPosHintergrund
        menuItems(2) = Me.MenuItemPosEinsvor
        menuItems(3) = Me.MenuItemPosEinsHinten
        menuItems(4) = Me.MenuItem15
        menuItems(5) = Me.MenuItemPosLinks
        menuItems(6) = Me.MenuItemPosRechts
        menuItems(7) = Me.MenuItemPosOben
        menuItems(8) = Me.MenuItemPosUnten
        menuItems(9) = Me.MenuItem16
        menuItems(10) = Me.MenuItemPosVertikal
        menuItems(11) = Me.MenuItemPosHorizontal
        menuItems(12) = Me.MenuItemVolleGröße
        Me.MenuItemPosition.MenuItems.AddRange(menuItems)
        Me.MenuItemPosition.Shortcut = CType(resources.GetObject("MenuItemPosition.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosition.ShowShortcut = CType(resources.GetObject("MenuItemPosition.ShowShortcut"), Boolean)
        Me.MenuItemPosition.Text = resources.GetString("MenuItemPosition.Text")
        Me.MenuItemPosition.Visible = CType(resources.GetObject("MenuItemPosition.Visible"), Boolean)
        '
        'MenuItemPosVordergrund
        '
        Me.MenuItemPosVordergrund.Enabled = CType(resources.GetObject("MenuItemPosVordergrund.Enabled"), Boolean)
        Me.MenuItemPosVordergrund.Index = 0
        Me.MenuItemPosVordergrund.Shortcut = CType(resources.GetObject("MenuItemPosVordergrund.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosVordergrund.ShowShortcut = CType(resources.GetObject("MenuItemPosVordergrund.ShowShortcut"), Boolean)
        Me.MenuItemPosVordergrund.Text = resources.GetString("MenuItemPosVordergrund.Text")
        Me.MenuItemPosVordergrund.Visible = CType(resources.GetObject("MenuItemPosVordergrund.Visible"), Boolean)
        '
        'MenuItemPosHintergrund
        '
        Me.MenuItemPosHintergrund.Enabled = CType(resources.GetObject("MenuItemPosHintergrund.Enabled"), Boolean)
        Me.MenuItemPosHintergrund.Index = 1
        Me.MenuItemPosHintergrund.Shortcut = CType(resources.GetObject("MenuItemPosHintergrund.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosHintergrund.ShowShortcut = CType(resources.GetObject("MenuItemPosHintergrund.ShowShortcut"), Boolean)
        Me.MenuItemPosHintergrund.Text = resources.GetString("MenuItemPosHintergrund.Text")
        Me.MenuItemPosHintergrund.Visible = CType(resources.GetObject("MenuItemPosHintergrund.Visible"), Boolean)
        '
        'MenuItemPosEinsvor
        '
        Me.MenuItemPosEinsvor.Enabled = CType(resources.GetObject("MenuItemPosEinsvor.Enabled"), Boolean)
        Me.MenuItemPosEinsvor.Index = 2
        Me.MenuItemPosEinsvor.Shortcut = CType(resources.GetObject("MenuItemPosEinsvor.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosEinsvor.ShowShortcut = CType(resources.GetObject("MenuItemPosEinsvor.ShowShortcut"), Boolean)
        Me.MenuItemPosEinsvor.Text = resources.GetString("MenuItemPosEinsvor.Text")
        Me.MenuItemPosEinsvor.Visible = CType(resources.GetObject("MenuItemPosEinsvor.Visible"), Boolean)
        '
        'MenuItemPosEinsHinten
        '
        Me.MenuItemPosEinsHinten.Enabled = CType(resources.GetObject("MenuItemPosEinsHinten.Enabled"), Boolean)
        Me.MenuItemPosEinsHinten.Index = 3
        Me.MenuItemPosEinsHinten.Shortcut = CType(resources.GetObject("MenuItemPosEinsHinten.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosEinsHinten.ShowShortcut = CType(resources.GetObject("MenuItemPosEinsHinten.ShowShortcut"), Boolean)
        Me.MenuItemPosEinsHinten.Text = resources.GetString("MenuItemPosEinsHinten.Text")
        Me.MenuItemPosEinsHinten.Visible = CType(resources.GetObject("MenuItemPosEinsHinten.Visible"), Boolean)
        '
        'MenuItem15
        '
        Me.MenuItem15.Enabled = CType(resources.GetObject("MenuItem15.Enabled"), Boolean)
        Me.MenuItem15.Index = 4
        Me.MenuItem15.Shortcut = CType(resources.GetObject("MenuItem15.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem15.ShowShortcut = CType(resources.GetObject("MenuItem15.ShowShortcut"), Boolean)
        Me.MenuItem15.Text = resources.GetString("MenuItem15.Text")
        Me.MenuItem15.Visible = CType(resources.GetObject("MenuItem15.Visible"), Boolean)
        '
        'MenuItemPosLinks
        '
        Me.MenuItemPosLinks.Enabled = CType(resources.GetObject("MenuItemPosLinks.Enabled"), Boolean)
        Me.MenuItemPosLinks.Index = 5
        Me.MenuItemPosLinks.Shortcut = CType(resources.GetObject("MenuItemPosLinks.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosLinks.ShowShortcut = CType(resources.GetObject("MenuItemPosLinks.ShowShortcut"), Boolean)
        Me.MenuItemPosLinks.Text = resources.GetString("MenuItemPosLinks.Text")
        Me.MenuItemPosLinks.Visible = CType(resources.GetObject("MenuItemPosLinks.Visible"), Boolean)
        '
        'MenuItemPosRechts
        '
        Me.MenuItemPosRechts.Enabled = CType(resources.GetObject("MenuItemPosRechts.Enabled"), Boolean)
        Me.MenuItemPosRechts.Index = 6
        Me.MenuItemPosRechts.Shortcut = CType(resources.GetObject("MenuItemPosRechts.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosRechts.ShowShortcut = CType(resources.GetObject("MenuItemPosRechts.ShowShortcut"), Boolean)
        Me.MenuItemPosRechts.Text = resources.GetString("MenuItemPosRechts.Text")
        Me.MenuItemPosRechts.Visible = CType(resources.GetObject("MenuItemPosRechts.Visible"), Boolean)
        '
        'MenuItemPosOben
        '
        Me.MenuItemPosOben.Enabled = CType(resources.GetObject("MenuItemPosOben.Enabled"), Boolean)
        Me.MenuItemPosOben.Index = 7
        Me.MenuItemPosOben.Shortcut = CType(resources.GetObject("MenuItemPosOben.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosOben.ShowShortcut = CType(resources.GetObject("MenuItemPosOben.ShowShortcut"), Boolean)
        Me.MenuItemPosOben.Text = resources.GetString("MenuItemPosOben.Text")
        Me.MenuItemPosOben.Visible = CType(resources.GetObject("MenuItemPosOben.Visible"), Boolean)
        '
        'MenuItemPosUnten
        '
        Me.MenuItemPosUnten.Enabled = CType(resources.GetObject("MenuItemPosUnten.Enabled"), Boolean)
        Me.MenuItemPosUnten.Index = 8
        Me.MenuItemPosUnten.Shortcut = CType(resources.GetObject("MenuItemPosUnten.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosUnten.ShowShortcut = CType(resources.GetObject("MenuItemPosUnten.ShowShortcut"), Boolean)
        Me.MenuItemPosUnten.Text = resources.GetString("MenuItemPosUnten.Text")
        Me.MenuItemPosUnten.Visible = CType(resources.GetObject("MenuItemPosUnten.Visible"), Boolean)
        '
        'MenuItem16
        '
        Me.MenuItem16.Enabled = CType(resources.GetObject("MenuItem16.Enabled"), Boolean)
        Me.MenuItem16.Index = 9
        Me.MenuItem16.Shortcut = CType(resources.GetObject("MenuItem16.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem16.ShowShortcut = CType(resources.GetObject("MenuItem16.ShowShortcut"), Boolean)
        Me.MenuItem16.Text = resources.GetString("MenuItem16.Text")
        Me.MenuItem16.Visible = CType(resources.GetObject("MenuItem16.Visible"), Boolean)
        '
        'MenuItemPosVertikal
        '
        Me.MenuItemPosVertikal.Enabled = CType(resources.GetObject("MenuItemPosVertikal.Enabled"), Boolean)
        Me.MenuItemPosVertikal.Index = 10
        Me.MenuItemPosVertikal.Shortcut = CType(resources.GetObject("MenuItemPosVertikal.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosVertikal.ShowShortcut = CType(resources.GetObject("MenuItemPosVertikal.ShowShortcut"), Boolean)
        Me.MenuItemPosVertikal.Text = resources.GetString("MenuItemPosVertikal.Text")
        Me.MenuItemPosVertikal.Visible = CType(resources.GetObject("MenuItemPosVertikal.Visible"), Boolean)
        '
        'MenuItemPosHorizontal
        '
        Me.MenuItemPosHorizontal.Enabled = CType(resources.GetObject("MenuItemPosHorizontal.Enabled"), Boolean)
        Me.MenuItemPosHorizontal.Index = 11
        Me.MenuItemPosHorizontal.Shortcut = CType(resources.GetObject("MenuItemPosHorizontal.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPosHorizontal.ShowShortcut = CType(resources.GetObject("MenuItemPosHorizontal.ShowShortcut"), Boolean)
        Me.MenuItemPosHorizontal.Text = resources.GetString("MenuItemPosHorizontal.Text")
        Me.MenuItemPosHorizontal.Visible = CType(resources.GetObject("MenuItemPosHorizontal.Visible"), Boolean)
        '
        'MenuItemVolleGröße
        '
        Me.MenuItemVolleGröße.Enabled = CType(resources.GetObject("MenuItemVolleGröße.Enabled"), Boolean)
        Me.MenuItemVolleGröße.Index = 12
        Me.MenuItemVolleGröße.Shortcut = CType(resources.GetObject("MenuItemVolleGröße.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemVolleGröße.ShowShortcut = CType(resources.GetObject("MenuItemVolleGröße.ShowShortcut"), Boolean)
        Me.MenuItemVolleGröße.Text = resources.GetString("MenuItemVolleGröße.Text")
        Me.MenuItemVolleGröße.Visible = CType(resources.GetObject("MenuItemVolleGröße.Visible"), Boolean)
        '
        'MenuItemGuppe
        '
        Me.MenuItemGuppe.Enabled = CType(resources.GetObject("MenuItemGuppe.Enabled"), Boolean)
        Me.MenuItemGuppe.Index = 11
        menuItems = New System.Windows.Forms.MenuItem(5) {}
        menuItems(0) = Me.MenuItemGruppeLinks
        menuItems(1) = Me.MenuItemGruppeRechts
        menuItems(2) = Me.MenuItemGruppeOben
        menuItems(3) = Me.MenuItemGruppeUnten
        menuItems(4) = Me.MenuItemGruppeHöhe
        menuItems(5) = Me.MenuItemGruppeBreite
        Me.MenuItemGuppe.MenuItems.AddRange(menuItems)
        Me.MenuItemGuppe.Shortcut = CType(resources.GetObject("MenuItemGuppe.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGuppe.ShowShortcut = CType(resources.GetObject("MenuItemGuppe.ShowShortcut"), Boolean)
        Me.MenuItemGuppe.Text = resources.GetString("MenuItemGuppe.Text")
        Me.MenuItemGuppe.Visible = CType(resources.GetObject("MenuItemGuppe.Visible"), Boolean)
        '
        'MenuItemGruppeLinks
        '
        Me.MenuItemGruppeLinks.Enabled = CType(resources.GetObject("MenuItemGruppeLinks.Enabled"), Boolean)
        Me.MenuItemGruppeLinks.Index = 0
        Me.MenuItemGruppeLinks.Shortcut = CType(resources.GetObject("MenuItemGruppeLinks.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGruppeLinks.ShowShortcut = CType(resources.GetObject("MenuItemGruppeLinks.ShowShortcut"), Boolean)
        Me.MenuItemGruppeLinks.Text = resources.GetString("MenuItemGruppeLinks.Text")
        Me.MenuItemGruppeLinks.Visible = CType(resources.GetObject("MenuItemGruppeLinks.Visible"), Boolean)
        '
        'MenuItemGruppeRechts
        '
        Me.MenuItemGruppeRechts.Enabled = CType(resources.GetObject("MenuItemGruppeRechts.Enabled"), Boolean)
        Me.MenuItemGruppeRechts.Index = 1
        Me.MenuItemGruppeRechts.Shortcut = CType(resources.GetObject("MenuItemGruppeRechts.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGruppeRechts.ShowShortcut = CType(resources.GetObject("MenuItemGruppeRechts.ShowShortcut"), Boolean)
        Me.MenuItemGruppeRechts.Text = resources.GetString("MenuItemGruppeRechts.Text")
        Me.MenuItemGruppeRechts.Visible = CType(resources.GetObject("MenuItemGruppeRechts.Visible"), Boolean)
        '
        'MenuItemGruppeOben
        '
        Me.MenuItemGruppeOben.Enabled = CType(resources.GetObject("MenuItemGruppeOben.Enabled"), Boolean)
        Me.MenuItemGruppeOben.Index = 2
        Me.MenuItemGruppeOben.Shortcut = CType(resources.GetObject("MenuItemGruppeOben.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGruppeOben.ShowShortcut = CType(resources.GetObject("MenuItemGruppeOben.ShowShortcut"), Boolean)
        Me.MenuItemGruppeOben.Text = resources.GetString("MenuItemGruppeOben.Text")
        Me.MenuItemGruppeOben.Visible = CType(resources.GetObject("MenuItemGruppeOben.Visible"), Boolean)
        '
        'MenuItemGruppeUnten
        '
        Me.MenuItemGruppeUnten.Enabled = CType(resources.GetObject("MenuItemGruppeUnten.Enabled"), Boolean)
        Me.MenuItemGruppeUnten.Index = 3
        Me.MenuItemGruppeUnten.Shortcut = CType(resources.GetObject("MenuItemGruppeUnten.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGruppeUnten.ShowShortcut = CType(resources.GetObject("MenuItemGruppeUnten.ShowShortcut"), Boolean)
        Me.MenuItemGruppeUnten.Text = resources.GetString("MenuItemGruppeUnten.Text")
        Me.MenuItemGruppeUnten.Visible = CType(resources.GetObject("MenuItemGruppeUnten.Visible"), Boolean)
        '
        'MenuItemGruppeHöhe
        '
        Me.MenuItemGruppeHöhe.Enabled = CType(resources.GetObject("MenuItemGruppeHöhe.Enabled"), Boolean)
        Me.MenuItemGruppeHöhe.Index = 4
        Me.MenuItemGruppeHöhe.Shortcut = CType(resources.GetObject("MenuItemGruppeHöhe.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGruppeHöhe.ShowShortcut = CType(resources.GetObject("MenuItemGruppeHöhe.ShowShortcut"), Boolean)
        Me.MenuItemGruppeHöhe.Text = resources.GetString("MenuItemGruppeHöhe.Text")
        Me.MenuItemGruppeHöhe.Visible = CType(resources.GetObject("MenuItemGruppeHöhe.Visible"), Boolean)
        '
        'MenuItemGruppeBreite
        '
        Me.MenuItemGruppeBreite.Enabled = CType(resources.GetObject("MenuItemGruppeBreite.Enabled"), Boolean)
        Me.MenuItemGruppeBreite.Index = 5
        Me.MenuItemGruppeBreite.Shortcut = CType(resources.GetObject("MenuItemGruppeBreite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGruppeBreite.ShowShortcut = CType(resources.GetObject("MenuItemGruppeBreite.ShowShortcut"), Boolean)
        Me.MenuItemGruppeBreite.Text = resources.GetString("MenuItemGruppeBreite.Text")
        Me.MenuItemGruppeBreite.Visible = CType(resources.GetObject("MenuItemGruppeBreite.Visible"), Boolean)
        '
        'MenuItemBearbeiten
        '
        Me.MenuItemBearbeiten.Enabled = CType(resources.GetObject("MenuItemBearbeiten.Enabled"), Boolean)
        Me.MenuItemBearbeiten.Index = 12
        menuItems = New System.Windows.Forms.MenuItem(5) {}
        menuItems(0) = Me.MenuItemDiaPositioin
        menuItems(1) = Me.MenuItemDiaSchrift
        menuItems(2) = Me.MenuItemDiaForm
        menuItems(3) = Me.MenuItemDiaFüllung
        menuItems(4) = Me.MenuItemDiaRand
        menuItems(5) = Me.MenuItemDiaSchatten
        Me.MenuItemBearbeiten.MenuItems.AddRange(menuItems)
        Me.MenuItemBearbeiten.Shortcut = CType(resources.GetObject("MenuItemBearbeiten.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemBearbeiten.ShowShortcut = CType(resources.GetObject("MenuItemBearbeiten.ShowShortcut"), Boolean)
        Me.MenuItemBearbeiten.Text = resources.GetString("MenuItemBearbeiten.Text")
        Me.MenuItemBearbeiten.Visible = CType(resources.GetObject("MenuItemBearbeiten.Visible"), Boolean)
        '
        'MenuItemDiaPositioin
        '
        Me.MenuItemDiaPositioin.Enabled = CType(resources.GetObject("MenuItemDiaPositioin.Enabled"), Boolean)
        Me.MenuItemDiaPositioin.Index = 0
        Me.MenuItemDiaPositioin.Shortcut = CType(resources.GetObject("MenuItemDiaPositioin.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDiaPositioin.ShowShortcut = CType(resources.GetObject("MenuItemDiaPositioin.ShowShortcut"), Boolean)
        Me.MenuItemDiaPositioin.Text = resources.GetString("MenuItemDiaPositioin.Text")
        Me.MenuItemDiaPositioin.Visible = CType(resources.GetObject("MenuItemDiaPositioin.Visible"), Boolean)
        '
        'MenuItemDiaSchrift
        '
        Me.MenuItemDiaSchrift.Enabled = CType(resources.GetObject("MenuItemDiaSchrift.Enabled"), Boolean)
        Me.MenuItemDiaSchrift.Index = 1
        Me.MenuItemDiaSchrift.Shortcut = CType(resources.GetObject("MenuItemDiaSchrift.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDiaSchrift.ShowShortcut = CType(resources.GetObject("MenuItemDiaSchrift.ShowShortcut"), Boolean)
        Me.MenuItemDiaSchrift.Text = resources.GetString("MenuItemDiaSchrift.Text")
        Me.MenuItemDiaSchrift.Visible = CType(resources.GetObject("MenuItemDiaSchrift.Visible"), Boolean)
        '
        'MenuItemDiaForm
        '
        Me.MenuItemDiaForm.Enabled = CType(resources.GetObject("MenuItemDiaForm.Enabled"), Boolean)
        Me.MenuItemDiaForm.Index = 2
        Me.MenuItemDiaForm.Shortcut = CType(resources.GetObject("MenuItemDiaForm.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDiaForm.ShowShortcut = CType(resources.GetObject("MenuItemDiaForm.ShowShortcut"), Boolean)
        Me.MenuItemDiaForm.Text = resources.GetString("MenuItemDiaForm.Text")
        Me.MenuItemDiaForm.Visible = CType(resources.GetObject("MenuItemDiaForm.Visible"), Boolean)
        '
        'MenuItemDiaFüllung
        '
        Me.MenuItemDiaFüllung.Enabled = CType(resources.GetObject("MenuItemDiaFüllung.Enabled"), Boolean)
        Me.MenuItemDiaFüllung.Index = 3
        Me.MenuItemDiaFüllung.Shortcut = CType(resources.GetObject("MenuItemDiaFüllung.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDiaFüllung.ShowShortcut = CType(resources.GetObject("MenuItemDiaFüllung.ShowShortcut"), Boolean)
        Me.MenuItemDiaFüllung.Text = resources.GetString("MenuItemDiaFüllung.Text")
        Me.MenuItemDiaFüllung.Visible = CType(resources.GetObject("MenuItemDiaFüllung.Visible"), Boolean)
        '
        'MenuItemDiaRand
        '
        Me.MenuItemDiaRand.Enabled = CType(resources.GetObject("MenuItemDiaRand.Enabled"), Boolean)
        Me.MenuItemDiaRand.Index = 4
        Me.MenuItemDiaRand.Shortcut = CType(resources.GetObject("MenuItemDiaRand.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDiaRand.ShowShortcut = CType(resources.GetObject("MenuItemDiaRand.ShowShortcut"), Boolean)
        Me.MenuItemDiaRand.Text = resources.GetString("MenuItemDiaRand.Text")
        Me.MenuItemDiaRand.Visible = CType(resources.GetObject("MenuItemDiaRand.Visible"), Boolean)
        '
        'MenuItemDiaSchatten
        '
        Me.MenuItemDiaSchatten.Enabled = CType(resources.GetObject("MenuItemDiaSchatten.Enabled"), Boolean)
        Me.MenuItemDiaSchatten.Index = 5
        Me.MenuItemDiaSchatten.Shortcut = CType(resources.GetObject("MenuItemDiaSchatten.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDiaSchatten.ShowShortcut = CType(resources.GetObject("MenuItemDiaSchatten.ShowShortcut"), Boolean)
        Me.MenuItemDiaSchatten.Text = resources.GetString("MenuItemDiaSchatten.Text")
        Me.MenuItemDiaSchatten.Visible = CType(resources.GetObject("MenuItemDiaSchatten.Visible"), Boolean)
        '
        'MenuItemRotate
        '
        Me.MenuItemRotate.Enabled = CType(resources.GetObject("MenuItemRotate.Enabled"), Boolean)
        Me.MenuItemRotate.Index = 13
        menuItems = New System.Windows.Forms.MenuItem(1) {}
        menuItems(0) = Me.MenuItemRotateLeft
        menuItems(1) = Me.MenuItemRotateRight
        Me.MenuItemRotate.MenuItems.AddRange(menuItems)
        Me.MenuItemRotate.Shortcut = CType(resources.GetObject("MenuItemRotate.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemRotate.ShowShortcut = CType(resources.GetObject("MenuItemRotate.ShowShortcut"), Boolean)
        Me.MenuItemRotate.Text = resources.GetString("MenuItemRotate.Text")
        Me.MenuItemRotate.Visible = CType(resources.GetObject("MenuItemRotate.Visible"), Boolean)
        '
        'MenuItemRotateLeft
        '
        Me.MenuItemRotateLeft.Enabled = CType(resources.GetObject("MenuItemRotateLeft.Enabled"), Boolean)
        Me.MenuItemRotateLeft.Index = 0
        Me.MenuItemRotateLeft.Shortcut = CType(resources.GetObject("MenuItemRotateLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemRotateLeft.ShowShortcut = CType(resources.GetObject("MenuItemRotateLeft.ShowShortcut"), Boolean)
        Me.MenuItemRotateLeft.Text = resources.GetString("MenuItemRotateLeft.Text")
        Me.MenuItemRotateLeft.Visible = CType(resources.GetObject("MenuItemRotateLeft.Visible"), Boolean)
        '
        'MenuItemRotateRight
        '
        Me.MenuItemRotateRight.Enabled = CType(resources.GetObject("MenuItemRotateRight.Enabled"), Boolean)
        Me.MenuItemRotateRight.Index = 1
        Me.MenuItemRotateRight.Shortcut = CType(resources.GetObject("MenuItemRotateRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemRotateRight.ShowShortcut = CType(resources.GetObject("MenuItemRotateRight.ShowShortcut"), Boolean)
        Me.MenuItemRotateRight.Text = resources.GetString("MenuItemRotateRight.Text")
        Me.MenuItemRotateRight.Visible = CType(resources.GetObject("MenuItemRotateRight.Visible"), Boolean)
        '
        'MenuItemInsert
        '
        Me.MenuItemInsert.Enabled = CType(resources.GetObject("MenuItemInsert.Enabled"), Boolean)
        Me.MenuItemInsert.Index = 2
        menuItems = New System.Windows.Forms.MenuItem(5) {}
        menuItems(0) = Me.MenuItemSchriftEinfügen
        menuItems(1) = Me.MenuItemFormEinfügen
        menuItems(2) = Me.MenuItemBildEinfügen
        menuItems(3) = Me.MenuItemKalender
        menuItems(4) = Me.MenuItemRTFEinfügen
        menuItems(5) = Me.MenuItemNeueSeite
        Me.MenuItemInsert.MenuItems.AddRange(menuItems)
        Me.MenuItemInsert.Shortcut = CType(resources.GetObject("MenuItemInsert.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemInsert.ShowShortcut = CType(resources.GetObject("MenuItemInsert.ShowShortcut"), Boolean)
        Me.MenuItemInsert.Text = resources.GetString("MenuItemInsert.Text")
        Me.MenuItemInsert.Visible = CType(resources.GetObject("MenuItemInsert.Visible"), Boolean)
        '
        'MenuItemSchriftEinfügen
        '
        Me.MenuItemSchriftEinfügen.Enabled = CType(resources.GetObject("MenuItemSchriftEinfügen.Enabled"), Boolean)
        Me.MenuItemSchriftEinfügen.Index = 0
        Me.MenuItemSchriftEinfügen.Shortcut = CType(resources.GetObject("MenuItemSchriftEinfügen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSchriftEinfügen.ShowShortcut = CType(resources.GetObject("MenuItemSchriftEinfügen.ShowShortcut"), Boolean)
        Me.MenuItemSchriftEinfügen.Text = resources.GetString("MenuItemSchriftEinfügen.Text")
        Me.MenuItemSchriftEinfügen.Visible = CType(resources.GetObject("MenuItemSchriftEinfügen.Visible"), Boolean)
        '
        'MenuItemFormEinfügen
        '
        Me.MenuItemFormEinfügen.Enabled = CType(resources.GetObject("MenuItemFormEinfügen.Enabled"), Boolean)
        Me.MenuItemFormEinfügen.Index = 1
        Me.MenuItemFormEinfügen.Shortcut = CType(resources.GetObject("MenuItemFormEinfügen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemFormEinfügen.ShowShortcut = CType(resources.GetObject("MenuItemFormEinfügen.ShowShortcut"), Boolean)
        Me.MenuItemFormEinfügen.Text = resources.GetString("MenuItemFormEinfügen.Text")
        Me.MenuItemFormEinfügen.Visible = CType(resources.GetObject("MenuItemFormEinfügen.Visible"), Boolean)
        '
        'MenuItemBildEinfügen
        '
        Me.MenuItemBildEinfügen.Enabled = CType(resources.GetObject("MenuItemBildEinfügen.Enabled"), Boolean)
        Me.MenuItemBildEinfügen.Index = 2
        Me.MenuItemBildEinfügen.Shortcut = CType(resources.GetObject("MenuItemBildEinfügen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemBildEinfügen.ShowShortcut = CType(resources.GetObject("MenuItemBildEinfügen.ShowShortcut"), Boolean)
        Me.MenuItemBildEinfügen.Text = resources.GetString("MenuItemBildEinfügen.Text")
        Me.MenuItemBildEinfügen.Visible = CType(resources.GetObject("MenuItemBildEinfügen.Visible"), Boolean)
        '
        'MenuItemKalender
        '
        Me.MenuItemKalender.Enabled = CType(resources.GetObject("MenuItemKalender.Enabled"), Boolean)
        Me.MenuItemKalender.Index = 3
        Me.MenuItemKalender.Shortcut = CType(resources.GetObject("MenuItemKalender.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemKalender.ShowShortcut = CType(resources.GetObject("MenuItemKalender.ShowShortcut"), Boolean)
        Me.MenuItemKalender.Text = resources.GetString("MenuItemKalender.Text")
        Me.MenuItemKalender.Visible = CType(resources.GetObject("MenuItemKalender.Visible"), Boolean)
        '
        'MenuItemRTFEinfügen
        '
        Me.MenuItemRTFEinfügen.Enabled = CType(resources.GetObject("MenuItemRTFEinfügen.Enabled"), Boolean)
        Me.MenuItemRTFEinfügen.Index = 4
        Me.MenuItemRTFEinfügen.Shortcut = CType(resources.GetObject("MenuItemRTFEinfügen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemRTFEinfügen.ShowShortcut = CType(resources.GetObject("MenuItemRTFEinfügen.ShowShortcut"), Boolean)
        Me.MenuItemRTFEinfügen.Text = resources.GetString("MenuItemRTFEinfügen.Text")
        Me.MenuItemRTFEinfügen.Visible = CType(resources.GetObject("MenuItemRTFEinfügen.Visible"), Boolean)
        '
        'MenuItemNeueSeite
        '
        Me.MenuItemNeueSeite.Enabled = CType(resources.GetObject("MenuItemNeueSeite.Enabled"), Boolean)
        Me.MenuItemNeueSeite.Index = 5
        Me.MenuItemNeueSeite.Shortcut = CType(resources.GetObject("MenuItemNeueSeite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemNeueSeite.ShowShortcut = CType(resources.GetObject("MenuItemNeueSeite.ShowShortcut"), Boolean)
        Me.MenuItemNeueSeite.Text = resources.GetString("MenuItemNeueSeite.Text")
        Me.MenuItemNeueSeite.Visible = CType(resources.GetObject("MenuItemNeueSeite.Visible"), Boolean)
        '
        'MenuItemMenAnsicht
        '
        Me.MenuItemMenAnsicht.Enabled = CType(resources.GetObject("MenuItemMenAnsicht.Enabled"), Boolean)
        Me.MenuItemMenAnsicht.Index = 3
        menuItems = New System.Windows.Forms.MenuItem(7) {}
        menuItems(0) = Me.MenuItem5
        menuItems(1) = Me.MenuItem6
        menuItems(2) = Me.MenuItem8
        menuItems(3) = Me.MenuItem9
        menuItems(4) = Me.MenuItem11
        menuItems(5) = Me.MenuItem12
        menuItems(6) = Me.MenuItemAnsichtSeitenbreite
        menuItems(7) = Me.MenuItemAnsichtGanzeSeite
        Me.MenuItemMenAnsicht.MenuItems.AddRange(menuItems)
        Me.MenuItemMenAnsicht.Shortcut = CType(resources.GetObject("MenuItemMenAnsicht.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemMenAnsicht.ShowShortcut = CType(resources.GetObject("MenuItemMenAnsicht.ShowShortcut"), Boolean)
        Me.MenuItemMenAnsicht.Text = resources.GetString("MenuItemMenAnsicht.Text")
        Me.MenuItemMenAnsicht.Visible = CType(resources.GetObject("MenuItemMenAnsicht.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = CType(resources.GetObject("MenuItem9.Enabled"), Boolean)
        Me.MenuItem9.Index = 3
        Me.MenuItem9.Shortcut = CType(resources.GetObject("MenuItem9.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem9.ShowShortcut = CType(resources.GetObject("MenuItem9.ShowShortcut"), Boolean)
        Me.MenuItem9.Text = resources.GetString("MenuItem9.Text")
        Me.MenuItem9.Visible = CType(resources.GetObject("MenuItem9.Visible"), Boolean)
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = CType(resources.GetObject("MenuItem11.Enabled"), Boolean)
        Me.MenuItem11.Index = 4
        Me.MenuItem11.Shortcut = CType(resources.GetObject("MenuItem11.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem11.ShowShortcut = CType(resources.GetObject("MenuItem11.ShowShortcut"), Boolean)
        Me.MenuItem11.Text = resources.GetString("MenuItem11.Text")
        Me.MenuItem11.Visible = CType(resources.GetObject("MenuItem11.Visible"), Boolean)
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = CType(resources.GetObject("MenuItem12.Enabled"), Boolean)
        Me.MenuItem12.Index = 5
        Me.MenuItem12.Shortcut = CType(resources.GetObject("MenuItem12.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem12.ShowShortcut = CType(resources.GetObject("MenuItem12.ShowShortcut"), Boolean)
        Me.MenuItem12.Text = resources.GetString("MenuItem12.Text")
        Me.MenuItem12.Visible = CType(resources.GetObject("MenuItem12.Visible"), Boolean)
        '
        'MenuItemAnsichtSeitenbreite
        '
        Me.MenuItemAnsichtSeitenbreite.Enabled = CType(resources.GetObject("MenuItemAnsichtSeitenbreite.Enabled"), Boolean)
        Me.MenuItemAnsichtSeitenbreite.Index = 6
        Me.MenuItemAnsichtSeitenbreite.Shortcut = CType(resources.GetObject("MenuItemAnsichtSeitenbreite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAnsichtSeitenbreite.ShowShortcut = CType(resources.GetObject("MenuItemAnsichtSeitenbreite.ShowShortcut"), Boolean)
        Me.MenuItemAnsichtSeitenbreite.Text = resources.GetString("MenuItemAnsichtSeitenbreite.Text")
        Me.MenuItemAnsichtSeitenbreite.Visible = CType(resources.GetObject("MenuItemAnsichtSeitenbreite.Visible"), Boolean)
        '
        'MenuItemAnsichtGanzeSeite
        '
        Me.MenuItemAnsichtGanzeSeite.Enabled = CType(resources.GetObject("MenuItemAnsichtGanzeSeite.Enabled"), Boolean)
        Me.MenuItemAnsichtGanzeSeite.Index = 7
        Me.MenuItemAnsichtGanzeSeite.Shortcut = CType(resources.GetObject("MenuItemAnsichtGanzeSeite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAnsichtGanzeSeite.ShowShortcut = CType(resources.GetObject("MenuItemAnsichtGanzeSeite.ShowShortcut"), Boolean)
        Me.MenuItemAnsichtGanzeSeite.Text = resources.GetString("MenuItemAnsichtGanzeSeite.Text")
        Me.MenuItemAnsichtGanzeSeite.Visible = CType(resources.GetObject("MenuItemAnsichtGanzeSeite.Visible"), Boolean)
        '
        'MenuItemMenExtras
        '
        Me.MenuItemMenExtras.Enabled = CType(resources.GetObject("MenuItemMenExtras.Enabled"), Boolean)
        Me.MenuItemMenExtras.Index = 4
        menuItems = New System.Windows.Forms.MenuItem(7) {}
        menuItems(0) = Me.MenuItemRasterlinien
        menuItems(1) = Me.MenuItemAusrichtenLinien
        menuItems(2) = Me.MenuItemAusrichtenMM
        menuItems(3) = Me.MenuItemAlleKalender
        menuItems(4) = Me.MenuItem3
        menuItems(5) = Me.MenuItemDatabaseEdit
        menuItems(6) = Me.MenuItemTermImport
        menuItems(7) = Me.MenuItemTermExport
        Me.MenuItemMenExtras.MenuItems.AddRange(menuItems)
        Me.MenuItemMenExtras.Shortcut = CType(resources.GetObject("MenuItemMenExtras.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemMenExtras.ShowShortcut = CType(resources.GetObject("MenuItemMenExtras.ShowShortcut"), Boolean)
        Me.MenuItemMenExtras.Text = resources.GetString("MenuItemMenExtras.Text")
        Me.MenuItemMenExtras.Visible = CType(resources.GetObject("MenuItemMenExtras.Visible"), Boolean)
        '
        'MenuItemRasterlinien
        '
        Me.MenuItemRasterlinien.Enabled = CType(resources.GetObject("MenuItemRasterlinien.Enabled"), Boolean)
        Me.MenuItemRasterlinien.Index = 0
        Me.MenuItemRasterlinien.Shortcut = CType(resources.GetObject("MenuItemRasterlinien.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemRasterlinien.ShowShortcut = CType(resources.GetObject("MenuItemRasterlinien.ShowShortcut"), Boolean)
        Me.MenuItemRasterlinien.Text = resources.GetString("MenuItemRasterlinien.Text")
        Me.MenuItemRasterlinien.Visible = CType(resources.GetObject("MenuItemRasterlinien.Visible"), Boolean)
        '
        'MenuItemAusrichtenLinien
        '
        Me.MenuItemAusrichtenLinien.Enabled = CType(resources.GetObject("MenuItemAusrichtenLinien.Enabled"), Boolean)
        Me.MenuItemAusrichtenLinien.Index = 1
        Me.MenuItemAusrichtenLinien.Shortcut = CType(resources.GetObject("MenuItemAusrichtenLinien.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAusrichtenLinien.ShowShortcut = CType(resources.GetObject("MenuItemAusrichtenLinien.ShowShortcut"), Boolean)
        Me.MenuItemAusrichtenLinien.Text = resources.GetString("MenuItemAusrichtenLinien.Text")
        Me.MenuItemAusrichtenLinien.Visible = CType(resources.GetObject("MenuItemAusrichtenLinien.Visible"), Boolean)
        '
        'MenuItemAusrichtenMM
        '
        Me.MenuItemAusrichtenMM.Enabled = CType(resources.GetObject("MenuItemAusrichtenMM.Enabled"), Boolean)
        Me.MenuItemAusrichtenMM.Index = 2
        Me.MenuItemAusrichtenMM.Shortcut = CType(resources.GetObject("MenuItemAusrichtenMM.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAusrichtenMM.ShowShortcut = CType(resources.GetObject("MenuItemAusrichtenMM.ShowShortcut"), Boolean)
        Me.MenuItemAusrichtenMM.Text = resources.GetString("MenuItemAusrichtenMM.Text")
        Me.MenuItemAusrichtenMM.Visible = CType(resources.GetObject("MenuItemAusrichtenMM.Visible"), Boolean)
        '
        'MenuItemAlleKalender
        '
        Me.MenuItemAlleKalender.Enabled = CType(resources.GetObject("MenuItemAlleKalender.Enabled"), Boolean)
        Me.MenuItemAlleKalender.Index = 3
        Me.MenuItemAlleKalender.Shortcut = CType(resources.GetObject("MenuItemAlleKalender.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAlleKalender.ShowShortcut = CType(resources.GetObject("MenuItemAlleKalender.ShowShortcut"), Boolean)
        Me.MenuItemAlleKalender.Text = resources.GetString("MenuItemAlleKalender.Text")
        Me.MenuItemAlleKalender.Visible = CType(resources.GetObject("MenuItemAlleKalender.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 4
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItemDatabaseEdit
        '
        Me.MenuItemDatabaseEdit.Enabled = CType(resources.GetObject("MenuItemDatabaseEdit.Enabled"), Boolean)
        Me.MenuItemDatabaseEdit.Index = 5
        Me.MenuItemDatabaseEdit.Shortcut = CType(resources.GetObject("MenuItemDatabaseEdit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemDatabaseEdit.ShowShortcut = CType(resources.GetObject("MenuItemDatabaseEdit.ShowShortcut"), Boolean)
        Me.MenuItemDatabaseEdit.Text = resources.GetString("MenuItemDatabaseEdit.Text")
        Me.MenuItemDatabaseEdit.Visible = CType(resources.GetObject("MenuItemDatabaseEdit.Visible"), Boolean)
        '
        'MenuItemTermImport
        '
        Me.MenuItemTermImport.Enabled = CType(resources.GetObject("MenuItemTermImport.Enabled"), Boolean)
        Me.MenuItemTermImport.Index = 6
        Me.MenuItemTermImport.Shortcut = CType(resources.GetObject("MenuItemTermImport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemTermImport.ShowShortcut = CType(resources.GetObject("MenuItemTermImport.ShowShortcut"), Boolean)
        Me.MenuItemTermImport.Text = resources.GetString("MenuItemTermImport.Text")
        Me.MenuItemTermImport.Visible = CType(resources.GetObject("MenuItemTermImport.Visible"), Boolean)
        '
        'MenuItemTermExport
        '
        Me.MenuItemTermExport.Enabled = CType(resources.GetObject("MenuItemTermExport.Enabled"), Boolean)
        Me.MenuItemTermExport.Index = 7
        Me.MenuItemTermExport.Shortcut = CType(resources.GetObject("MenuItemTermExport.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemTermExport.ShowShortcut = CType(resources.GetObject("MenuItemTermExport.ShowShortcut"), Boolean)
        Me.MenuItemTermExport.Text = resources.GetString("MenuItemTermExport.Text")
        Me.MenuItemTermExport.Visible = CType(resources.GetObject("MenuItemTermExport.Visible"), Boolean)
        '
        'MenuItem13
        '
        Me.MenuItem13.Enabled = CType(resources.GetObject("MenuItem13.Enabled"), Boolean)
        Me.MenuItem13.Index = 5
        menuItems = New System.Windows.Forms.MenuItem(9) {}
        menuItems(0) = Me.MenuItemHilfe
        menuItems(1) = Me.MenuItem23
        menuItems(2) = Me.MenuItemHomepage
        menuItems(3) = Me.MenuItemAktualisieren
        menuItems(4) = Me.MenuItemGrafikpaket
        menuItems(5) = Me.MenuItemMeinung
        menuItems(6) = Me.MenuItemBestellen
        menuItems(7) = Me.MenuItemFreischalten
        menuItems(8) = Me.MenuItem21
        menuItems(9) = Me.MenuItemInfo
        Me.MenuItem13.MenuItems.AddRange(menuItems)
        Me.MenuItem13.Shortcut = CType(resources.GetObject("MenuItem13.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem13.ShowShortcut = CType(resources.GetObject("MenuItem13.ShowShortcut"), Boolean)
        Me.MenuItem13.Text = resources.GetString("MenuItem13.Text")
        Me.MenuItem13.Visible = CType(resources.GetObject("MenuItem13.Visible"), Boolean)
        '
        'MenuItemHilfe
        '
        Me.MenuItemHilfe.Enabled = CType(resources.GetObject("MenuItemHilfe.Enabled"), Boolean)
        Me.MenuItemHilfe.Index = 0
        Me.MenuItemHilfe.Shortcut = CType(resources.GetObject("MenuItemHilfe.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemHilfe.ShowShortcut = CType(resources.GetObject("MenuItemHilfe.ShowShortcut"), Boolean)
        Me.MenuItemHilfe.Text = resources.GetString("MenuItemHilfe.Text")
        Me.MenuItemHilfe.Visible = CType(resources.GetObject("MenuItemHilfe.Visible"), Boolean)
        '
        'MenuItem23
        '
        Me.MenuItem23.Enabled = CType(resources.GetObject("MenuItem23.Enabled"), Boolean)
        Me.MenuItem23.Index = 1
        Me.MenuItem23.Shortcut = CType(resources.GetObject("MenuItem23.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem23.ShowShortcut = CType(resources.GetObject("MenuItem23.ShowShortcut"), Boolean)
        Me.MenuItem23.Text = resources.GetString("MenuItem23.Text")
        Me.MenuItem23.Visible = CType(resources.GetObject("MenuItem23.Visible"), Boolean)
        '
        'MenuItemHomepage
        '
        Me.MenuItemHomepage.Enabled = CType(resources.GetObject("MenuItemHomepage.Enabled"), Boolean)
        Me.MenuItemHomepage.Index = 2
        Me.MenuItemHomepage.Shortcut = CType(resources.GetObject("MenuItemHomepage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemHomepage.ShowShortcut = CType(resources.GetObject("MenuItemHomepage.ShowShortcut"), Boolean)
        Me.MenuItemHomepage.Text = resources.GetString("MenuItemHomepage.Text")
        Me.MenuItemHomepage.Visible = CType(resources.GetObject("MenuItemHomepage.Visible"), Boolean)
        '
        'MenuItemAktualisieren
        '
        Me.MenuItemAktualisieren.Enabled = CType(resources.GetObject("MenuItemAktualisieren.Enabled"), Boolean)
        Me.MenuItemAktualisieren.Index = 3
        Me.MenuItemAktualisieren.Shortcut = CType(resources.GetObject("MenuItemAktualisieren.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemAktualisieren.ShowShortcut = CType(resources.GetObject("MenuItemAktualisieren.ShowShortcut"), Boolean)
        Me.MenuItemAktualisieren.Text = resources.GetString("MenuItemAktualisieren.Text")
        Me.MenuItemAktualisieren.Visible = CType(resources.GetObject("MenuItemAktualisieren.Visible"), Boolean)
        '
        'MenuItemGrafikpaket
        '
        Me.MenuItemGrafikpaket.Enabled = CType(resources.GetObject("MenuItemGrafikpaket.Enabled"), Boolean)
        Me.MenuItemGrafikpaket.Index = 4
        Me.MenuItemGrafikpaket.Shortcut = CType(resources.GetObject("MenuItemGrafikpaket.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemGrafikpaket.ShowShortcut = CType(resources.GetObject("MenuItemGrafikpaket.ShowShortcut"), Boolean)
        Me.MenuItemGrafikpaket.Text = resources.GetString("MenuItemGrafikpaket.Text")
        Me.MenuItemGrafikpaket.Visible = CType(resources.GetObject("MenuItemGrafikpaket.Visible"), Boolean)
        '
        'MenuItemMeinung
        '
        Me.MenuItemMeinung.Enabled = CType(resources.GetObject("MenuItemMeinung.Enabled"), Boolean)
        Me.MenuItemMeinung.Index = 5
        Me.MenuItemMeinung.Shortcut = CType(resources.GetObject("MenuItemMeinung.Shortcut"), System.Windows.Forms.Shortcut)

    End Sub

End Class
