' Runs the main form's data-record panel and two toolbar font controls. The previous, first, last,
' new and delete buttons and the position box all move one BindingManagerBase, reached through
' TextBoxData1's first binding. Each then copies the resulting position into TextBoxDataPos
' (1-based) and prg.dataIndex (0-based) and calls anzeige.paint, so the drawing follows the
' current record. The checked list decides which data columns appear as label and text box pairs,
' stores that choice on the current page and resizes the panel to fit. The link labels show, hide
' or select the current page's frames whose key starts with "Data", and the font combos change the
' font name or size of selected text frames, adding an undo entry for each frame first.
Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Steps one record back. Every navigation handler below ends with the same three steps: show
	''' the position 1-based, store it 0-based in prg.dataIndex, then repaint so the drawing uses
	''' the new record.
	''' </summary>
	Private Sub ButtonDataZurück_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDataZurück.Click
		With TextBoxData1.DataBindings.Item(0).BindingManagerBase
			.Position = .Position - 1
		End With
		' Position is read back from the manager instead of reusing the computed value, so the box
		' shows where the manager actually landed. On the first record the manager keeps Position
		' inside the list, and the box still shows 1.
		TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
		anzeige.paint()
	End Sub

	Private Sub PanelDatenfelder_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelDatenfelder.Paint
	End Sub

	Private Sub PanelDatenfelder_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelDatenfelder.EnabledChanged
	End Sub

	''' <summary>
	''' Keeps Enabled equal to Visible, so a hidden panel's controls cannot take focus or input.
	''' </summary>
	Private Sub PanelDatenfelder_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelDatenfelder.VisibleChanged
		If Me.PanelDatenfelder.Visible Then
			Me.PanelDatenfelder.Enabled = True
		Else
			Me.PanelDatenfelder.Enabled = False
		End If
	End Sub

	''' <summary>
	''' Appends an empty record and makes it the current one.
	''' </summary>
	Private Sub ButtonNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
		TextBoxData1.DataBindings.Item(0).BindingManagerBase.AddNew()
		' The new record joins the table only when its edit ends; before that the card reads a
		' row that does not exist.
		TextBoxData1.DataBindings.Item(0).BindingManagerBase.EndCurrentEdit()
		' Jumps to the last index, then mirrors it in the position box and prg.dataIndex like the
		' other navigation handlers.
		TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Count - 1
		TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
		anzeige.paint()
	End Sub

	''' <summary>
	''' Removes the current record. If that empties the list, a fresh empty record is added at once,
	''' so the panel always has a row to bind to and show.
	''' </summary>
	Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
		TextBoxData1.DataBindings.Item(0).BindingManagerBase.RemoveAt(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position)
		' The position is read back after the removal, so the box shows where the manager moved
		' to, not the removed index.
		TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		If TextBoxData1.DataBindings.Item(0).BindingManagerBase.Count = 0 Then
			TextBoxData1.DataBindings.Item(0).BindingManagerBase.AddNew()
			' With one new row, Count - 1 is 0 and the box shows 1.
			TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Count - 1
			TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		End If
		prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
		anzeige.paint()
	End Sub	'delete

	Private Sub ButtonDataPos1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDataPos1.Click
		TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position = 0
		TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
		anzeige.paint()
	End Sub

	Private Sub ButtonDataEnde_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDataEnde.Click
		TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Count - 1
		TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
		anzeige.paint()
	End Sub

	''' <summary>
	''' Left empty; a typed position takes effect only when the box loses focus.
	''' </summary>
	Private Sub TextBoxDataPos_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDataPos.TextChanged
	End Sub

	''' <summary>
	''' Applies the typed 1-based number. With 5 records, typing 3 gives Position 2 and shows 3;
	''' typing 9 (or 5) gives the last index 4 and shows 5. Typing 0, or leaving the box empty after
	''' GotFocus cleared it, keeps the current record, and the box is refilled with its number.
	''' </summary>
	Private Sub TextBoxDataPos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDataPos.LostFocus
		If TextBoxDataPos.Text <> "" Then
			If CInt(TextBoxDataPos.Text) > 0 Then
				' Values equal to Count fall through to the Else branch, which yields the same
				' last index.
				If CInt(TextBoxDataPos.Text) < TextBoxData1.DataBindings.Item(0).BindingManagerBase.Count Then
					TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position = CInt(TextBoxDataPos.Text) - 1
				Else
					TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Count - 1
				End If
			End If
		End If
		TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
		prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
		anzeige.paint()
	End Sub

	''' <summary>
	''' Lets only digits and control keys such as Backspace reach the box, so the CInt calls in
	''' LostFocus normally see a number.
	''' </summary>
	Private Sub TextBoxDataPos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDataPos.KeyPress
		If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
			e.Handled = False
		Else
			e.Handled = True
		End If
	End Sub

	''' <summary>
	''' Enter applies the typed position by moving focus away, which raises LostFocus. Focus goes to
	''' the first visible of TextBoxData1 to TextBoxData3, or to the drawing area if none of them is
	''' visible.
	''' </summary>
	Private Sub TextBoxDataPos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxDataPos.KeyDown
		If e.KeyCode = Keys.Enter Then
			If TextBoxData1.Visible Then
				TextBoxData1.Focus()
			ElseIf TextBoxData2.Visible Then
				TextBoxData2.Focus()
			ElseIf TextBoxData3.Visible Then
				TextBoxData3.Focus()
			Else
				PictureBoxAnzeige.Focus()
			End If
		End If
	End Sub


	''' <summary>
	''' ItemCheck fires before the list's own check state changes, so the new state is taken from
	''' e.NewValue, not from the control.
	''' </summary>
	Private Sub CheckedListBoxData_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBoxData.ItemCheck
		Dim status As Boolean
		If e.NewValue = CheckState.Checked Then
			status = True
		Else
			status = False
		End If

		' While prg.optionenSetzen is True the page's data list is left untouched, and only the
		' visibility flags and controls below change.
		If Not prg.optionenSetzen Then
			seite(ClassSeite.index).addData(e.Index, CBool(e.NewValue))
		End If

		' prg.dataColumnVisible is the shared flag the height loop below reads; the Select then
		' shows or hides the matching pair. Indexes above 32 set only the flag.
		prg.dataColumnVisible(e.Index) = status
		Select Case e.Index
			Case 0
				formmain.TextBoxData0.Visible = status
				formmain.LabelData0.Visible = status
			Case 1
				formmain.TextBoxData1.Visible = status
				formmain.LabelData1.Visible = status
			Case 2
				formmain.TextBoxData2.Visible = status
				formmain.LabelData2.Visible = status
			Case 3
				formmain.TextBoxData3.Visible = status
				formmain.LabelData3.Visible = status
			Case 4
				formmain.TextBoxData4.Visible = status
				formmain.LabelData4.Visible = status
			Case 5
				formmain.TextBoxData5.Visible = status
				formmain.LabelData5.Visible = status
			Case 6
				formmain.TextBoxData6.Visible = status
				formmain.LabelData6.Visible = status
			Case 7
				formmain.TextBoxData7.Visible = status
				formmain.LabelData7.Visible = status
			Case 8
				formmain.TextBoxData8.Visible = status
				formmain.LabelData8.Visible = status
			Case 9
				formmain.TextBoxData9.Visible = status
				formmain.LabelData9.Visible = status
			Case 10
				formmain.TextBoxData10.Visible = status
				formmain.LabelData10.Visible = status
			Case 11
				formmain.TextBoxData11.Visible = status
				formmain.LabelData11.Visible = status
			Case 12
				formmain.TextBoxData12.Visible = status
				formmain.LabelData12.Visible = status
			Case 13
				formmain.TextBoxData13.Visible = status
				formmain.LabelData13.Visible = status
			Case 14
				formmain.TextBoxData14.Visible = status
				formmain.LabelData14.Visible = status
			Case 15
				formmain.TextBoxData15.Visible = status
				formmain.LabelData15.Visible = status
			Case 16
				formmain.TextBoxData16.Visible = status
				formmain.LabelData16.Visible = status
			Case 17
				formmain.TextBoxData17.Visible = status
				formmain.LabelData17.Visible = status
			Case 18
				formmain.TextBoxData18.Visible = status
				formmain.LabelData18.Visible = status
			Case 19
				formmain.TextBoxData19.Visible = status
				formmain.LabelData19.Visible = status
			Case 20
				formmain.TextBoxData20.Visible = status
				formmain.LabelData20.Visible = status
			Case 21
				formmain.TextBoxData21.Visible = status
				formmain.LabelData21.Visible = status
			Case 22
				formmain.TextBoxData22.Visible = status
				formmain.LabelData22.Visible = status
			Case 23
				formmain.TextBoxData23.Visible = status
				formmain.LabelData23.Visible = status
			Case 24
				formmain.TextBoxData24.Visible = status
				formmain.LabelData24.Visible = status
			Case 25
				formmain.TextBoxData25.Visible = status
				formmain.LabelData25.Visible = status
			Case 26
				formmain.TextBoxData26.Visible = status
				formmain.LabelData26.Visible = status
			Case 27
				formmain.TextBoxData27.Visible = status
				formmain.LabelData27.Visible = status
			Case 28
				formmain.TextBoxData28.Visible = status
				formmain.LabelData28.Visible = status
			Case 29
				formmain.TextBoxData29.Visible = status
				formmain.LabelData29.Visible = status
			Case 30
				formmain.TextBoxData30.Visible = status
				formmain.LabelData30.Visible = status
			Case 31
				formmain.TextBoxData31.Visible = status
				formmain.LabelData31.Visible = status
			Case 32
				formmain.TextBoxData32.Visible = status
				formmain.LabelData32.Visible = status
		End Select

		' Panel height is 36 for each visible column of the first table plus 190. Columns 31 and
		' 32 each add 33 more when visible. Example: four visible columns give 4 * 36 + 190 = 334;
		' if column 31 is one of them, 367.
		Dim hoehe, i As Integer
		hoehe = 0
		' Reads one flag per column of the first table, so dataColumnVisible must hold at least
		' that many entries. Indexes 31 and 32 are read directly below.
		For i = 0 To prg.dataset.Tables(0).Columns.Count - 1
			If prg.dataColumnVisible(i) Then hoehe += 36
		Next

		formmain.PanelDatenfelder.Height = hoehe + 190
		If prg.dataColumnVisible(31) Then formmain.PanelDatenfelder.Height += 33
		If prg.dataColumnVisible(32) Then formmain.PanelDatenfelder.Height += 33

		anzeige.paint()
	End Sub

	Private Sub PanelDataSteuerung_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelDataSteuerung.Paint
	End Sub

	Private Sub LabelData0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelData0.Click
	End Sub

	Private Sub PanelTabPageLinks3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPageLinks3.Paint
	End Sub

	''' <summary>
	''' Clears the box on entry so a new number can be typed without first deleting the old one;
	''' LostFocus restores the text.
	''' </summary>
	Private Sub TextBoxDataPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDataPos.GotFocus
		TextBoxDataPos.Text = ""
	End Sub

	''' <summary>
	''' Makes every frame on the current page whose key starts with "Data" visible and selectable.
	''' The loop runs from 0 through ClassRahmen.count inclusive, and Strings.Left returns the whole
	''' key when it is shorter than four characters.
	''' </summary>
	Private Sub LinkLabelDataView_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDataView.LinkClicked
		Dim i As Integer
		Dim rahmen As ClassRahmen
		For i = 0 To ClassRahmen.count
			rahmen = ModInit.rahmen(i)
			If rahmen.idSeite = ClassSeite.index Then
				If rahmen.key <> "" Then
					If Strings.Left(rahmen.key, 4) = "Data" Then
						rahmen.sichtbar = True
						rahmen.seleketierbar = True
					End If
				End If
			End If
			' Only the local reference is cleared; the frame in ModInit.rahmen keeps the flags
			' just set.
			rahmen = Nothing
		Next

		anzeige.paint()
	End Sub

	''' <summary>
	''' Mirror of the view handler: the same frames on the current page become hidden and
	''' unselectable.
	''' </summary>
	Private Sub LinkLabelDataHide_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDataHide.LinkClicked
		Dim i As Integer
		Dim rahmen As ClassRahmen

		For i = 0 To ClassRahmen.count
			rahmen = ModInit.rahmen(i)
			If rahmen.idSeite = ClassSeite.index Then
				If rahmen.key <> "" Then
					If Strings.Left(rahmen.key, 4) = "Data" Then
						rahmen.sichtbar = False
						rahmen.seleketierbar = False
					End If
				End If
			End If
			rahmen = Nothing
		Next

		anzeige.paint()

	End Sub

	''' <summary>
	''' Replaces the current selection with the visible "Data" frames of the current page.
	''' selektierenAlleAus runs first so frames selected earlier are not mixed in.
	''' </summary>
	Private Sub LinkLabelDataAlign_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDataAlign.LinkClicked
		Dim i As Integer
		Dim rahmen As ClassRahmen
		Dim selektiert As Boolean

		ModInit.rahmen(0).selektierenAlleAus()

		For i = 0 To ClassRahmen.count
			rahmen = ModInit.rahmen(i)
			If rahmen.idSeite = ClassSeite.index Then
				If rahmen.key <> "" Then
					If Strings.Left(rahmen.key, 4) = "Data" And rahmen.sichtbar Then
						rahmen.selektiert = True
						selektiert = True
					End If
				End If
			End If
			rahmen = Nothing
		Next

		' selektiert starts False, so optionen is called only when at least one frame was
		' selected.
		If selektiert Then
			ModInit.rahmen(0).optionen()
		End If

		anzeige.paint()
	End Sub

	Private Sub CheckedListBoxData_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxData.SelectedIndexChanged
	End Sub

	''' <summary>
	''' Enter works like Tab: SelectNextControl moves forward through tab-stop controls, including
	''' nested ones, and wraps at the end. The same handler is repeated for TextBoxData1 to
	''' TextBoxData30.
	''' </summary>
	Private Sub TextBoxData1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData1.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData2.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData3.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData4.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData5.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData6.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData7.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData8.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData9.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData10.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData11.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData12.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData13.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData14.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData15.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData16.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData17.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData18.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData19.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData20.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData21.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData22.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData23.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData24.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData25_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData25.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData26.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData27_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData27.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData28_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData28.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData29_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData29.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	Private Sub TextBoxData30_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxData30.KeyDown
		If e.KeyCode = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
	End Sub

	''' <summary>
	''' Writes the chosen font name to every selected text frame. SelectedIndexChanged also fires
	''' when code sets the combo, and the Focused check ignores those changes, so only the user's
	''' choice is written.
	''' </summary>
	Private Sub ComboBoxToolbarFontname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxToolbarFontname.SelectedIndexChanged
		If ComboBoxToolbarFontname.Focused Then
			Dim i As Integer
			' Starts at 1, leaving out rahmen(0), which serves here only as the receiver of
			' optionen.
			For i = 1 To ClassRahmen.count
				If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
					' The undo entry is added before the change for each frame.
					' schrift(0).getIndex then maps the frame id to its index in the schrift
					' array.
					prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
					schrift(schrift(0).getIndex(rahmen(i).id)).fontName = ComboBoxToolbarFontname.Text
				End If
			Next
			' Called once after all frames are changed, so the options are rebuilt from the final
			' state.
			rahmen(0).optionen()
			anzeige.paint()
		End If
	End Sub

	Private Sub ComboBoxToolbarFontgröße_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxToolbarFontgröße.SelectedIndexChanged
	End Sub

	''' <summary>
	''' Runs on every text change. Val reads the leading number and CInt rounds it, and the result
	''' is then clamped to 1..999. Examples: "12pt" gives 12, "12.6" gives 13, "1500" gives 999, and
	''' "abc" gives 0, which the Val check then blocks.
	''' </summary>
	Private Sub ComboBoxToolbarFontgröße_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxToolbarFontgröße.TextChanged
		Dim fontsize As Integer
		fontsize = CInt(Val(ComboBoxToolbarFontgröße.Text))
		If fontsize < 1 Then
			fontsize = 1
		End If
		If fontsize > 999 Then
			fontsize = 999
		End If

		If ComboBoxToolbarFontgröße.Focused Then
			' Tested on the raw Val, not the clamped value, so text without a positive number
			' leaves every frame unchanged. Each keystroke that passes adds its own undo entries:
			' typing "14" writes size 1, then 14.
			If Val(ComboBoxToolbarFontgröße.Text) > 0 Then
				Dim i As Integer
				For i = 1 To ClassRahmen.count
					If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
						prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
						schrift(schrift(0).getIndex(rahmen(i).id)).size = fontsize
					End If
				Next
				rahmen(0).optionen()
				anzeige.paint()
			End If
		End If
	End Sub

End Class
