' Options dialog that lets the user rename the columns of the first table in prg.dataset, choose a
' language code and, only when sf.ProgrammName is "SF-Kalender", choose which holidays the
' calendar uses and define five custom ones. Load copies the current values from prg and
' ClassKalender into the controls, and ButtonOk_Click copies the holiday values back, calls
' prg.SetDatababind and closes the form. Column renames and language choices are written to prg as
' soon as they are made, not on OK, so closing the form another way does not undo them. Every
' close raises Closed, which repaints through anzeige.paint.
Partial Public Class FrmOptionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holiday values are written back only in calendar mode, as the exact reverse of the mapping
    ''' in FrmOptionen_Load. SetDatababind runs in every program mode, after the holiday values are
    ''' stored.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click

        ' This is the same program-name test as in Load. Outside calendar mode, Load removes a tab
        ' page and never fills these controls, so they are not read here either.
        If sf.ProgrammName = "SF-Kalender" Then
            ClassKalender.feiertagAdvent1 = CheckBox1Advent.Checked
            ClassKalender.feiertagAdvent2 = CheckBox2Advent.Checked
            ClassKalender.feiertagAdvent3 = CheckBox3Advent.Checked
            ClassKalender.feiertagAdvent4 = CheckBox4Advent.Checked
            ClassKalender.feiertagAllerheiligen = CheckBoxAllerheiligen.Checked
            ClassKalender.feiertagAschermittwoch = CheckBoxAschermittwoch.Checked
            ClassKalender.feiertagBußUndBettag = CheckBoxBußUndBettag.Checked
            ClassKalender.feiertagChristiHimmelfahrt = CheckBoxChristiHimmelfahrt.Checked
            ClassKalender.feiertagFronleichnam = CheckBoxFronleichnam.Checked
            ClassKalender.feiertagHeiligabend = CheckBoxHlAbende.Checked
            ClassKalender.feiertagHeiligeDreiKönige = CheckBoxHlDreiKönige.Checked
            ClassKalender.feiertagKarfreitag = CheckBoxKarfreitag.Checked
            ClassKalender.feiertagMariaHimmelfahrt = CheckBoxMariaHimmelfahrt.Checked
            ClassKalender.feiertagMuttertag = CheckBoxMuttertag.Checked
            ClassKalender.feiertagNeujahr = CheckBoxNeujahr.Checked
            ClassKalender.feiertagOstermontag = CheckBoxOstermontag.Checked
            ClassKalender.feiertagOstersonntag = CheckBoxOstersonntag.Checked
            ClassKalender.feiertagOwn1 = CheckBoxOwn1.Checked
            ClassKalender.feiertagOwn2 = CheckBoxOwn2.Checked
            ClassKalender.feiertagOwn3 = CheckBoxOwn3.Checked
            ClassKalender.feiertagOwn4 = CheckBoxOwn4.Checked
            ClassKalender.feiertagOwn5 = CheckBoxOwn5.Checked
            ClassKalender.feiertagPfingstmontag = CheckBoxPfingstmontag.Checked
            ClassKalender.feiertagPfingstsonntag = CheckBoxPfingstsonntag.Checked
            ClassKalender.feiertagReformationstag = CheckBoxReformationstag.Checked
            ClassKalender.feiertagRosenmontag = CheckBoxRosenmontag.Checked
            ClassKalender.feiertagSilvester = CheckBoxSilvester.Checked
            ClassKalender.feiertagMaifeiertag = CheckBoxMaifeiertag.Checked
            ClassKalender.feiertagTagDerDeutschenEinheit = CheckBoxTagDerDtEinheit.Checked
            ClassKalender.feiertagValentinstag = CheckBoxValentinstag.Checked
            ClassKalender.feiertagWeißerSonntag = CheckBoxWeisserSonntag.Checked
            ClassKalender.feiertagWeihnachtsfeiertag1 = CheckBox1Weihnachtsfeiertag.Checked
            ClassKalender.feiertagWeihnachtsfeiertag2 = CheckBox2Weihnachtsfeiertag.Checked
            ' Each custom holiday is made of a checkbox, a text box and a date picker with the
            ' same number (1 to 5). All three are stored together so they stay consistent.
            ClassKalender.feiertagOwn1Text = TextBoxOwn1.Text
            ClassKalender.feiertagOwn2Text = TextBoxOwn2.Text
            ClassKalender.feiertagOwn3Text = TextBoxOwn3.Text
            ClassKalender.feiertagOwn4Text = TextBoxOwn4.Text
            ClassKalender.feiertagOwn5Text = TextBoxOwn5.Text
            ClassKalender.feiertagOwn1Date = DateTimePicker1.Value
            ClassKalender.feiertagOwn2Date = DateTimePicker2.Value
            ClassKalender.feiertagOwn3Date = DateTimePicker3.Value
            ClassKalender.feiertagOwn4Date = DateTimePicker4.Value
            ClassKalender.feiertagOwn5Date = DateTimePicker5.Value
        End If

        ' This must come before Me.Close. Close raises Closed, which calls anzeige.paint, so the
        ' repaint happens only after the binding has been set up again.
        prg.SetDatababind()
        Me.Close()

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint


    End Sub

    ''' <summary>
    ''' Fills the caption list from the column names of table 0 in column order. List index i
    ''' therefore equals column index i, and TextBoxCaption_LostFocus relies on that when it renames
    ''' a column.
    ''' </summary>
    Private Sub FrmOptionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        For i As Integer = 0 To prg.dataset.Tables(0).Columns.Count - 1
            ListBoxCaption.Items.Add(prg.dataset.Tables(0).Columns(i).ColumnName)
        Next
        ' Maps the stored language code to a combo index; this mapping must mirror
        ' ComboBoxSprache_SelectedIndexChanged. For example, "de-at" selects index 3, and that
        ' handler then writes "de-at" straight back. A code not listed here leaves the selection
        ' as it was.
        Select Case prg.sprachKultur
            Case ""
                ComboBoxSprache.SelectedIndex = 0
            Case "de"
                ComboBoxSprache.SelectedIndex = 1
            Case "en"
                ComboBoxSprache.SelectedIndex = 2
            Case "de-at"
                ComboBoxSprache.SelectedIndex = 3
            Case "fr"
                ComboBoxSprache.SelectedIndex = 4
            Case "it"
                ComboBoxSprache.SelectedIndex = 5
            Case "es"
                ComboBoxSprache.SelectedIndex = 6
            Case "nl"
                ComboBoxSprache.SelectedIndex = 7
            Case "no"
                ComboBoxSprache.SelectedIndex = 8
            Case "sw"
                ComboBoxSprache.SelectedIndex = 9
            Case "pl"
                ComboBoxSprache.SelectedIndex = 10
        End Select

        If sf.ProgrammName = "SF-Kalender" Then
            TabControl1.Visible = True
            ' Resetting the country preset to index 0 changes no checkbox, because the preset
            ' handler acts only on indexes above 0. It runs before the stored flags are loaded, so
            ' the stored values always win.
            ComboBoxLand.SelectedIndex = 0

            CheckBox1Advent.Checked = ClassKalender.feiertagAdvent1
            CheckBox2Advent.Checked = ClassKalender.feiertagAdvent2
            CheckBox3Advent.Checked = ClassKalender.feiertagAdvent3
            CheckBox4Advent.Checked = ClassKalender.feiertagAdvent4
            CheckBoxAllerheiligen.Checked = ClassKalender.feiertagAllerheiligen
            CheckBoxAschermittwoch.Checked = ClassKalender.feiertagAschermittwoch
            CheckBoxBußUndBettag.Checked = ClassKalender.feiertagBußUndBettag
            CheckBoxChristiHimmelfahrt.Checked = ClassKalender.feiertagChristiHimmelfahrt
            CheckBoxFronleichnam.Checked = ClassKalender.feiertagFronleichnam
            CheckBoxHlAbende.Checked = ClassKalender.feiertagHeiligabend
            CheckBoxHlDreiKönige.Checked = ClassKalender.feiertagHeiligeDreiKönige
            CheckBoxKarfreitag.Checked = ClassKalender.feiertagKarfreitag
            CheckBoxMariaHimmelfahrt.Checked = ClassKalender.feiertagMariaHimmelfahrt
            CheckBoxMuttertag.Checked = ClassKalender.feiertagMuttertag
            CheckBoxNeujahr.Checked = ClassKalender.feiertagNeujahr
            CheckBoxOstermontag.Checked = ClassKalender.feiertagOstermontag
            CheckBoxOstersonntag.Checked = ClassKalender.feiertagOstersonntag
            CheckBoxOwn1.Checked = ClassKalender.feiertagOwn1
            CheckBoxOwn2.Checked = ClassKalender.feiertagOwn2
            CheckBoxOwn3.Checked = ClassKalender.feiertagOwn3
            CheckBoxOwn4.Checked = ClassKalender.feiertagOwn4
            CheckBoxOwn5.Checked = ClassKalender.feiertagOwn5
            CheckBoxPfingstmontag.Checked = ClassKalender.feiertagPfingstmontag
            CheckBoxPfingstsonntag.Checked = ClassKalender.feiertagPfingstsonntag
            CheckBoxReformationstag.Checked = ClassKalender.feiertagReformationstag
            CheckBoxRosenmontag.Checked = ClassKalender.feiertagRosenmontag
            CheckBoxSilvester.Checked = ClassKalender.feiertagSilvester
            CheckBoxMaifeiertag.Checked = ClassKalender.feiertagMaifeiertag
            CheckBoxTagDerDtEinheit.Checked = ClassKalender.feiertagTagDerDeutschenEinheit
            CheckBoxValentinstag.Checked = ClassKalender.feiertagValentinstag
            CheckBoxWeisserSonntag.Checked = ClassKalender.feiertagWeißerSonntag
            CheckBox1Weihnachtsfeiertag.Checked = ClassKalender.feiertagWeihnachtsfeiertag1
            CheckBox2Weihnachtsfeiertag.Checked = ClassKalender.feiertagWeihnachtsfeiertag2

            TextBoxOwn1.Text = ClassKalender.feiertagOwn1Text
            TextBoxOwn2.Text = ClassKalender.feiertagOwn2Text
            TextBoxOwn3.Text = ClassKalender.feiertagOwn3Text
            TextBoxOwn4.Text = ClassKalender.feiertagOwn4Text
            TextBoxOwn5.Text = ClassKalender.feiertagOwn5Text
            ' DateTimePicker.Value throws if the stored date lies outside the picker's MinDate to
            ' MaxDate range.
            DateTimePicker1.Value = ClassKalender.feiertagOwn1Date
            DateTimePicker2.Value = ClassKalender.feiertagOwn2Date
            DateTimePicker3.Value = ClassKalender.feiertagOwn3Date
            DateTimePicker4.Value = ClassKalender.feiertagOwn4Date
            DateTimePicker5.Value = ClassKalender.feiertagOwn5Date
        Else
            ' The tab at position 2 is removed by position, not by name, so the designer's tab
            ' order decides which page disappears. In this mode the controls on that page are
            ' neither filled here nor read by ButtonOk_Click.
            TabControl1.Visible = True
            TabControl1.TabPages.Remove(TabControl1.TabPages(2))
        End If
        ' Both modes open on the first tab, whichever tab was selected in the designer.
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Choosing a column copies its current name into the text box and enables it for editing. The
    ''' text box is enabled only here, so by the time LostFocus commits a rename, the list normally
    ''' has a valid selection.
    ''' </summary>
    Private Sub ListBoxCaption_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxCaption.SelectedIndexChanged

        TextBoxCaption.Text = ListBoxCaption.SelectedItem
        TextBoxCaption.Enabled = True

    End Sub

    Private Sub TextBoxCaption_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCaption.TextChanged

    End Sub

    ''' <summary>
    ''' Commits a rename when the text box loses focus. Columns "Name","Datum" with "Name" selected
    ''' (index 0): typing "Datum" matches column 1, so gleich becomes True, the message is shown and
    ''' nothing is renamed. Typing "Ort" finds no match, so column 0 becomes "Ort". In both cases
    ''' the list is rebuilt and the text box disabled.
    ''' </summary>
    Private Sub TextBoxCaption_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCaption.LostFocus

        ' gleich starts as False and is only ever set to True. One matching column among the
        ' others is enough to block the rename.
        Dim gleich As Boolean
        ' An empty text or an unchanged name skips the whole check-and-rename step, including the
        ' list rebuild. The text box is still disabled afterwards.
        If TextBoxCaption.Text > "" And TextBoxCaption.Text <> ListBoxCaption.SelectedItem Then

            For i As Integer = 0 To prg.dataset.Tables(0).Columns.Count - 1
                ' The selected column itself is excluded by index, so only the other columns count
                ' as duplicates.
                If prg.dataset.Tables(0).Columns(i).ColumnName = TextBoxCaption.Text And i <> ListBoxCaption.SelectedIndex Then
                    gleich = True
                End If
            Next
            If Not gleich Then
                ' The list index is used as the column index, which is valid only because the list
                ' was filled in column order.
                prg.dataset.Tables(0).Columns(ListBoxCaption.SelectedIndex).ColumnName = TextBoxCaption.Text
            Else
                sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Caption doppelt"), ClassSFTool.MyMessageBox.Ok)
                ' On a duplicate, the text is cleared and the column keeps its old name. The list
                ' below is rebuilt anyway.
                TextBoxCaption.Text = ""
            End If

            ' Rebuilt from the table rather than edited in place, so the list shows the new name
            ' in the same order. Clearing the items also drops the current selection.
            ListBoxCaption.Items.Clear()
            For i As Integer = 0 To prg.dataset.Tables(0).Columns.Count - 1
                ListBoxCaption.Items.Add(prg.dataset.Tables(0).Columns(i).ColumnName)
            Next
        End If
        ' Runs on every path, so another column must be selected from the list before the next
        ' edit.
        TextBoxCaption.Enabled = False

    End Sub

    Private Sub TextBoxCaption_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxCaption.KeyDown

        ' Enter does not press OK. It only moves focus to ButtonOk, which raises LostFocus on the
        ' text box and commits the rename.
        If (e.KeyCode = Keys.Enter) Then
            ButtonOk.Focus()
        End If

    End Sub

    Private Sub TextBoxCaption_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCaption.KeyPress

        ' Letters, digits and control characters such as Backspace get through. Spaces,
        ' punctuation and underscores are swallowed by setting Handled. Only typed characters pass
        ' this filter; text assigned in code, such as the name copied from the list, is not
        ' checked.
        If Char.IsNumber(e.KeyChar) Or Char.IsLetter(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on every close, whether through ButtonOk or not, so the display is repainted even when
    ''' only captions or the language changed.
    ''' </summary>
    Private Sub FrmOptionen_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Applies a country preset to the holiday checkboxes. Index 0 changes nothing. Any higher
    ''' index first applies a common base set of on and off states, and then the case for that index
    ''' turns more holidays on. The Own checkboxes are never touched here.
    ''' </summary>
    Private Sub ComboBoxLand_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLand.SelectedIndexChanged

        If ComboBoxLand.SelectedIndex > 0 Then
            ' The base set turns these on for every country index, including
            ' CheckBoxTagDerDtEinheit.
            CheckBox1Advent.Checked = True
            CheckBox1Weihnachtsfeiertag.Checked = True
            CheckBox2Advent.Checked = True
            CheckBox2Weihnachtsfeiertag.Checked = True
            CheckBox3Advent.Checked = True
            CheckBox4Advent.Checked = True
            CheckBoxAllerheiligen.Checked = True
            CheckBoxHlAbende.Checked = True
            CheckBoxMuttertag.Checked = True
            CheckBoxNeujahr.Checked = True
            CheckBoxSilvester.Checked = True
            CheckBoxValentinstag.Checked = True
            CheckBoxTagDerDtEinheit.Checked = True
            CheckBoxOstersonntag.Checked = True
            CheckBoxPfingstsonntag.Checked = True

            ' The base set turns these off, so a country case only needs to list the ones it turns
            ' back on. CheckBoxMaifeiertag is in neither list: it keeps its earlier state unless a
            ' case sets it, and every case from 1 to 16 does.
            CheckBoxAschermittwoch.Checked = False
            CheckBoxBußUndBettag.Checked = False
            CheckBoxChristiHimmelfahrt.Checked = False
            CheckBoxFronleichnam.Checked = False
            CheckBoxHlDreiKönige.Checked = False
            CheckBoxKarfreitag.Checked = False
            CheckBoxMariaHimmelfahrt.Checked = False
            CheckBoxOstermontag.Checked = False
            CheckBoxPfingstmontag.Checked = False
            CheckBoxReformationstag.Checked = False
            CheckBoxRosenmontag.Checked = False
            CheckBoxWeisserSonntag.Checked = False
        End If
        ' Example for index 2: after the base set, this adds HlDreiKönige, Karfreitag,
        ' Ostermontag, Maifeiertag, ChristiHimmelfahrt, Fronleichnam, Pfingstmontag and
        ' MariaHimmelfahrt. An index above 16 gets only the base set.
        Select Case ComboBoxLand.SelectedIndex
            Case 1 'BRD
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxReformationstag.Checked = True
            Case 2 'Österreich
                CheckBoxHlDreiKönige.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxFronleichnam.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxMariaHimmelfahrt.Checked = True
            Case 3 'Schweiz
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
            Case 4 'Niederlande
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxReformationstag.Checked = True
            Case 5 'Großbritannien
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
            Case 6 'Spanien
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
            Case 7 'Italien
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxFronleichnam.Checked = True
            Case 8 'Norwegen
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxReformationstag.Checked = True
            Case 9 'Schweden
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
            Case 10 'Polen
                CheckBoxFronleichnam.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxAllerheiligen.Checked = True
            Case 11 'USA
                CheckBoxFronleichnam.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxAllerheiligen.Checked = True
            Case 12 'Frankreich
                CheckBoxFronleichnam.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxAllerheiligen.Checked = True
                CheckBoxMariaHimmelfahrt.Checked = True
            Case 13 'Portugal
                CheckBoxFronleichnam.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxReformationstag.Checked = True
                CheckBoxBußUndBettag.Checked = True
            Case 14 'Tschechien
                CheckBoxFronleichnam.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxReformationstag.Checked = True
                CheckBoxHlDreiKönige.Checked = True
            Case 15 'Finnland
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
            Case 16 'Ungarn
                CheckBoxFronleichnam.Checked = True
                CheckBoxKarfreitag.Checked = True
                CheckBoxOstermontag.Checked = True
                CheckBoxMaifeiertag.Checked = True
                CheckBoxChristiHimmelfahrt.Checked = True
                CheckBoxPfingstmontag.Checked = True
                CheckBoxReformationstag.Checked = True

        End Select

    End Sub

    ''' <summary>
    ''' Writes the chosen language code to prg.sprachKultur as soon as the selection changes,
    ''' without waiting for OK. This is the inverse of the mapping in FrmOptionen_Load, so the two
    ''' must change together. An index outside 0 to 10, such as -1 when nothing is selected, leaves
    ''' the stored code unchanged.
    ''' </summary>
    Private Sub ComboBoxSprache_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSprache.SelectedIndexChanged

        Select Case ComboBoxSprache.SelectedIndex
            Case 0
                ' Index 0 stores an empty code, which Load maps back to index 0.
                prg.sprachKultur = ""
            Case 1
                prg.sprachKultur = "de"
            Case 2
                prg.sprachKultur = "en"
            Case 3
                prg.sprachKultur = "de-at"
            Case 4
                prg.sprachKultur = "fr"
            Case 5
                prg.sprachKultur = "it"
            Case 6
                prg.sprachKultur = "es"
            Case 7
                prg.sprachKultur = "nl"
            Case 8
                prg.sprachKultur = "no"
            Case 9
                prg.sprachKultur = "sw"
            Case 10
                prg.sprachKultur = "pl"
        End Select

    End Sub

End Class
