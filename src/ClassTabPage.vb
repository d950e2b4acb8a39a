' Holds the captions and selection state for two strips of tab tiles on the main form and paints
' those tiles. The right strip is switched by a MyTabpage status, and the left strip is filled
' from the current page and document. Captions are appended with add and addLinks and later read
' back by index in the paint methods. Index 0 is painted as a title, and every other index is
' painted selected or unselected by comparing it with TabpageRechtsSelect or TabpageLinksSelect.
' TabPageStatusÄndern and the select methods store the new state before forcing repaints, so paint
' handlers read the current selection. The caption arrays must be filled through add or addLinks
' before any caption is read or written, because they start as Nothing.
Imports System.Drawing.Drawing2D

Public Class ClassTabPage


#Region "Eigenschaften"
    ''' <summary>
    ''' Values run from Startinfo = 0 to RTF = 10. TabPageStatusÄndern has a case only for Schrift,
    ''' Form, Kalender and Startinfo. Any other value just hides all right tiles and enables the
    ''' edit items.
    ''' </summary>
    Enum MyTabpage
        Startinfo
        Schrift
        Form
        Multi
        Seiteneinstellung
        Hintergrund
        Rahmen
        Bild
        Text
        Kalender
        RTF
    End Enum
    ''' <summary>
    ''' Both fields start at the enum's zero value, Startinfo. A new instance therefore already
    ''' reports Startinfo, and the equality guard in TabPageStatusÄndern skips a first call made
    ''' with Startinfo.
    ''' </summary>
    Private tab, m_TabpageLinksStatus As MyTabpage
    Property TabpageRechtsStatus() As MyTabpage
        Get
            Return tab
        End Get
        Set(ByVal Value As MyTabpage)
            tab = Value
        End Set
    End Property
    Property TabpageLinksStatus() As MyTabpage
        Get
            Return m_TabpageLinksStatus
        End Get
        Set(ByVal Value As MyTabpage)
            m_TabpageLinksStatus = Value
        End Set
    End Property
    ''' <summary>
    ''' The selected tile index for each strip starts at 0, which is the title tile. Because of the
    ''' "already selected" guard, selectButtonRechts(0) or selectButtonLinks(0) does nothing on a
    ''' fresh instance.
    ''' </summary>
    Private m_TabpageRechtsSelect, m_TabpageLinksSelect As Integer
    Property TabpageRechtsSelect() As Integer
        Get
            Return m_TabpageRechtsSelect
        End Get
        Set(ByVal Value As Integer)
            m_TabpageRechtsSelect = Value
        End Set
    End Property
    Property TabpageLinksSelect() As Integer
        Get
            Return m_TabpageLinksSelect
        End Get
        Set(ByVal Value As Integer)
            m_TabpageLinksSelect = Value
        End Set
    End Property

    ''' <summary>
    ''' These counters are Shared, so every instance advances the same counters. Both start at 0,
    ''' and each add or addLinks call raises its counter by one before storing the caption.
    ''' </summary>
    Private Shared m_count, m_countLinks As Integer
    Shared Property count() As Integer
        Get
            Return m_count
        End Get
        Set(ByVal Value As Integer)
            m_count = Value
        End Set
    End Property
    Shared Property countLinks() As Integer
        Get
            Return m_countLinks
        End Get
        Set(ByVal Value As Integer)
            m_countLinks = Value
        End Set
    End Property

    ''' <summary>
    ''' Both arrays are Nothing until the first add or addLinks call. Until then, reading or writing
    ''' any index, including the title slot 0, throws.
    ''' </summary>
    Private m_text(), m_textLinks() As String
    ''' <summary>
    ''' This is the Default property, so instance(n) reads caption n. An index above the current
    ''' upper bound throws IndexOutOfRangeException rather than returning an empty caption.
    ''' </summary>
    Default Property text(ByVal nr As Integer) As String
        Get
            Return m_text(nr)
        End Get
        Set(ByVal Value As String)
            m_text(nr) = Value
        End Set
    End Property
    Property textLinks(ByVal nr As Integer) As String
        Get
            Return m_textLinks(nr)
        End Get
        Set(ByVal Value As String)
            m_textLinks(nr) = Value
        End Set
    End Property
#End Region


    ''' <summary>
    ''' add never writes index 0. That slot is left for the title text that TabPageStatusÄndern puts
    ''' there for each status.
    ''' </summary>
    Function add(ByVal buttonName As String)
        count += 1
        ' count is Shared but m_text belongs to each instance, so count numbers the add calls made
        ' across all instances. The array is grown to count + 1, one slot past the last name:
        ' after three calls count is 3, the upper bound is 4 and the names sit at 1 to 3.
        ReDim Preserve m_text(count + 1)
        m_text(count) = buttonName
    End Function
    ''' <summary>
    ''' This mirrors add for the left strip with its own Shared counter, so left captions also start
    ''' at index 1. Index 0, which TabButtonLinksPaint draws as the title, is not written here.
    ''' </summary>
    Function addLinks(ByVal buttonName As String)
        countLinks += 1
        ReDim Preserve m_textLinks(countLinks + 1)
        m_textLinks(countLinks) = buttonName
    End Function
    ''' <summary>
    ''' The rectangle stays at origin 0,0 with the given size, so drawing uses the target surface's
    ''' own coordinates. The background is a diagonal gradient from OptionenColor2 to
    ''' OptionenColor1.
    ''' </summary>
    Sub TabButtonPaint(ByVal gr As Graphics, ByVal größe As Size, ByVal text As String)
        Dim r As New Rectangle
        r.Size = größe
        Dim f As New Font("Arial", 10, FontStyle.Bold)
        Dim b As New Drawing2D.LinearGradientBrush(r, design.OptionenColor2, design.OptionenColor1, LinearGradientMode.BackwardDiagonal)
        gr.FillRectangle(b, r)
        Dim sf As Drawing.StringFormat
        sf = New Drawing.StringFormat
        ' StringAlignment value 1 is Center, so the text is centered both horizontally and
        ' vertically.
        sf.LineAlignment = 1
        sf.Alignment = 1
        ' Me.text is needed because the parameter named text hides the Default property. When tile
        ' 1 is disabled and this string equals caption 1, the string is drawn once in gray without
        ' the centering format, so it starts at the top-left corner.
        If Not formmain.PictureBoxTabPage1.Enabled And text = Me.text(1) Then
            gr.DrawString(text, f, Brushes.Gray, ModInit.sf.RecToRecF(r))
        Else
            ' This draws an embossed look: gray copies at offsets 0,0 and 1,1, then black at 2,2.
            ' The black copy covers most of the second gray copy, so the first gray copy reads as
            ' the shadow.
            gr.DrawString(text, f, Brushes.Gray, ModInit.sf.RecToRecF(r), sf)
            r.X += 1
            r.Y += 1
            gr.DrawString(text, f, Brushes.Gray, ModInit.sf.RecToRecF(r), sf)
            r.X += 1
            r.Y += 1
            gr.DrawString(text, f, Brushes.Black, ModInit.sf.RecToRecF(r), sf)
        End If
    End Sub
    ''' <summary>
    ''' Paints tile number button of the right strip. Index 0 gets the title colors, the index equal
    ''' to TabpageRechtsSelect gets the selected colors, and every other index gets the unselected
    ''' colors.
    ''' </summary>
    Sub TabButtonPaint(ByVal gr As Graphics, ByVal größe As Size, ByVal button As Integer)
        Dim r As New Rectangle
        r.Size = größe
        Dim f As New Font("Arial", 10, FontStyle.Bold)
        If button = 0 Then
            Dim sf As New Drawing2D.LinearGradientBrush(r, design.ColorTitel1, design.ColorTitel2, LinearGradientMode.BackwardDiagonal)
            ' SetBlendTriangularShape(0.3) peaks the second color 30 percent of the way across the
            ' gradient and falls back to the first color at both ends.
            sf.SetBlendTriangularShape(0.3)
            gr.FillRectangle(sf, r)
            gr.DrawRectangle(Pens.Black, r)
            Dim sf2 As Drawing.StringFormat
            sf2 = New Drawing.StringFormat
            sf2.LineAlignment = 1
            sf2.Alignment = 1
            ' The shadow is drawn at offsets 1,1 and 2,2. The text is then drawn at 2,2 on top of
            ' the second shadow copy, so only the 1,1 copy shows as a shadow.
            r.X += 1
            r.Y += 1

            Dim schattenPinsel As New SolidBrush(design.ColorTitelSchatten)
            gr.DrawString(Me.text(button), f, schattenPinsel, ModInit.sf.RecToRecF(r), sf2)
            r.X += 1
            r.Y += 1
            gr.DrawString(Me.text(button), f, schattenPinsel, ModInit.sf.RecToRecF(r), sf2)
            ' These brushes are created per paint call and disposed right after their last
            ' DrawString.
            schattenPinsel.Dispose()

            Dim textPinsel As New SolidBrush(design.ColorTitelText)
            gr.DrawString(Me.text(button), f, textPinsel, ModInit.sf.RecToRecF(r), sf2)
            textPinsel.Dispose()
        ElseIf TabpageRechtsSelect = button Then
            Dim sf As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonSelect, design.ColorTabButtonSelect2, LinearGradientMode.BackwardDiagonal)
            sf.SetBlendTriangularShape(0.3)
            gr.FillRectangle(sf, r)
            gr.DrawRectangle(Pens.Black, r)
            ' The caption is drawn with a gradient brush over the tile rectangle instead of a
            ' solid color, so its color shifts diagonally across the letters.
            Dim sf2 As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonSchriftSelect1, design.ColorTabButtonSchriftSelect2, LinearGradientMode.BackwardDiagonal)
            Dim sf3 As New Drawing.StringFormat
            sf3.LineAlignment = 1
            sf3.Alignment = 1

            gr.DrawString(Me.text(button), f, sf2, ModInit.sf.RecToRecF(r), sf3)
        Else
            Dim sf As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonNotSelect1, design.ColorTabButtonNotSelect2, LinearGradientMode.BackwardDiagonal)
            sf.SetBlendTriangularShape(0.3)
            gr.FillRectangle(sf, r)
            gr.DrawRectangle(Pens.Black, r)
            Dim sf2 As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonNotSchriftSelect1, design.ColorTabButtonNotSchriftSelect2, LinearGradientMode.BackwardDiagonal)
            Dim sf3 As New Drawing.StringFormat
            sf3.LineAlignment = 1
            sf3.Alignment = 1
            gr.DrawString(Me.text(button), f, sf2, ModInit.sf.RecToRecF(r), sf3)  'nicht Klickbar
            ' When tile 1 is disabled, its caption is overprinted in light blue on top of the
            ' normal unselected text.
            If Not formmain.PictureBoxTabPage1.Enabled And button = 1 Then
                gr.DrawString(Me.text(button), f, Brushes.LightBlue, ModInit.sf.RecToRecF(r), sf3)     'deaktivisert
            End If

        End If
    End Sub
    ''' <summary>
    ''' This is the left-strip counterpart of the integer overload above. It reads textLinks and
    ''' compares against TabpageLinksSelect, and it has no disabled overprint.
    ''' </summary>
    Sub TabButtonLinksPaint(ByVal gr As Graphics, ByVal größe As Size, ByVal button As Integer)
        Dim r As New Rectangle
        r.Size = größe

        Dim f As New Font("Arial", 10, FontStyle.Bold)
        If button = 0 Then
            Dim sf As New Drawing2D.LinearGradientBrush(r, design.ColorTitel1, design.ColorTitel2, LinearGradientMode.BackwardDiagonal)
            sf.SetBlendTriangularShape(0.3)
            gr.FillRectangle(sf, r)
            gr.DrawRectangle(Pens.Black, r)
            Dim sf2 As Drawing.StringFormat
            sf2 = New Drawing.StringFormat
            sf2.LineAlignment = 1
            sf2.Alignment = 1
            ' The offsets and draw order follow the right-strip title: shadows at 1,1 and 2,2,
            ' then the text at 2,2.
            r.X += 1
            r.Y += 1

            Dim schattenPinsel As New SolidBrush(design.ColorTitelSchatten)
            gr.DrawString(textLinks(button), f, schattenPinsel, ModInit.sf.RecToRecF(r), sf2)
            r.X += 1
            r.Y += 1
            gr.DrawString(textLinks(button), f, schattenPinsel, ModInit.sf.RecToRecF(r), sf2)
            schattenPinsel.Dispose()

            Dim textPinsel As New SolidBrush(design.ColorTitelText)
            gr.DrawString(textLinks(button), f, textPinsel, ModInit.sf.RecToRecF(r), sf2)
            textPinsel.Dispose()
        ElseIf TabpageLinksSelect = button Then
            Dim sf As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonSelect, design.ColorTabButtonSelect2, LinearGradientMode.BackwardDiagonal)
            sf.SetBlendTriangularShape(0.3)
            gr.FillRectangle(sf, r)
            gr.DrawRectangle(Pens.Black, r)
            Dim sf2 As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonSchriftSelect1, design.ColorTabButtonSchriftSelect2, LinearGradientMode.BackwardDiagonal)
            Dim sf3 As New Drawing.StringFormat
            sf3.LineAlignment = 1
            sf3.Alignment = 1
            gr.DrawString(textLinks(button), f, sf2, ModInit.sf.RecToRecF(r), sf3)
        Else
            Dim sf As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonNotSelect1, design.ColorTabButtonNotSelect2, LinearGradientMode.BackwardDiagonal)
            sf.SetBlendTriangularShape(0.3)
            gr.FillRectangle(sf, r)
            gr.DrawRectangle(Pens.Black, r)
            Dim sf2 As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonNotSchriftSelect1, design.ColorTabButtonNotSchriftSelect2, LinearGradientMode.BackwardDiagonal)
            Dim sf3 As New Drawing.StringFormat
            sf3.LineAlignment = 1
            sf3.Alignment = 1
            gr.DrawString(textLinks(button), f, sf2, ModInit.sf.RecToRecF(r), sf3)    'nicht Klickbar


        End If
    End Sub

    ''' <summary>
    ''' The method returns at once when the status is unchanged, so repeated calls leave menus,
    ''' tiles and the title untouched.
    ''' </summary>
    Sub TabPageStatusÄndern(ByVal status As MyTabpage)
        If Not status = TabpageRechtsStatus Then
            With formmain
                ' All eleven right tiles are hidden first, and each case below shows only its own
                ' subset.
                .PictureBoxTabPage1.Visible = False
                .PictureBoxTabPage2.Visible = False
                .PictureBoxTabPage3.Visible = False
                .PictureBoxTabPage4.Visible = False
                .PictureBoxTabPage5.Visible = False
                .PictureBoxTabPage6.Visible = False
                .PictureBoxTabPage7.Visible = False
                .PictureBoxTabPage8.Visible = False
                .PictureBoxTabPage9.Visible = False
                .PictureBoxTabPage10.Visible = False
                .PictureBoxTabPage11.Visible = False

                ' The calls run in order 1 to 11, so among these tiles number 11 ends topmost.
                ' This resets their stacking order on every status change.
                .PictureBoxTabPage1.BringToFront()
                .PictureBoxTabPage2.BringToFront()
                .PictureBoxTabPage3.BringToFront()
                .PictureBoxTabPage4.BringToFront()
                .PictureBoxTabPage5.BringToFront()
                .PictureBoxTabPage6.BringToFront()
                .PictureBoxTabPage7.BringToFront()
                .PictureBoxTabPage8.BringToFront()
                .PictureBoxTabPage9.BringToFront()
                .PictureBoxTabPage10.BringToFront()
                .PictureBoxTabPage11.BringToFront()

                ' Each case writes the localized title into caption 0, sets the selected index
                ' directly, shows its tiles and raises its matching panel. Panels shown earlier
                ' are not hidden here, except under Startinfo; the new panel is brought to the
                ' front over them. For example, Schrift selects 2 and shows tiles 1, 2, 4, 5, 6
                ' and 7, leaving tile 3 hidden.
                Select Case status
                    Case MyTabpage.Schrift
                        Me.text(0) = sprache.GetString("Schrift")
                        TabpageRechtsSelect = 2
                        .PictureBoxTabPage7.Visible = True
                        .PictureBoxTabPage6.Visible = True
                        .PictureBoxTabPage5.Visible = True
                        .PictureBoxTabPage4.Visible = True
                        .PictureBoxTabPage2.Visible = True
                        .PictureBoxTabPage1.Visible = True
                        .PanelTabPage2.Visible = True

                        .PanelTabPage2.BringToFront()

                        .MenuItemDiaForm.Enabled = True
                        .MenuItemDiaFüllung.Enabled = True
                        .MenuItemDiaRand.Enabled = True
                        .MenuItemDiaSchrift.Enabled = True
                        .MenuItemDiaForm.Enabled = False
                        .MenuItemDiaPositioin.Enabled = True
                    ' Form selects 5 and shows tiles 1, 3, 4, 5, 6 and 7, leaving tile 2 hidden.
                    Case MyTabpage.Form
                        Me.text(0) = sprache.GetString("Form")
                        TabpageRechtsSelect = 5
                        .PictureBoxTabPage7.Visible = True
                        .PictureBoxTabPage6.Visible = True
                        .PictureBoxTabPage5.Visible = True
                        .PictureBoxTabPage4.Visible = True
                        .PictureBoxTabPage3.Visible = True
                        .PictureBoxTabPage1.Visible = True
                        .PanelTabPage5.Visible = True

                        .PanelTabPage5.BringToFront()

                        .MenuItemDiaForm.Enabled = True
                        .MenuItemDiaFüllung.Enabled = True
                        .MenuItemDiaRand.Enabled = True
                        .MenuItemDiaSchrift.Enabled = False
                        .MenuItemDiaForm.Enabled = True
                        .MenuItemDiaPositioin.Enabled = True
                    ' Kalender selects 8, shows only tiles 1, 8, 9 and 10, and disables every
                    ' slide menu item.
                    Case MyTabpage.Kalender
                        Me.text(0) = sprache.GetString("Kalender")
                        TabpageRechtsSelect = 8
                        .PictureBoxTabPage10.Visible = True

                        .PictureBoxTabPage9.Visible = True

                        .PictureBoxTabPage8.Visible = True
                        .PictureBoxTabPage1.Visible = True

                        .PanelTabPage8.Visible = True

                        .PanelTabPage8.BringToFront()

                        .MenuItemDiaForm.Enabled = False
                        .MenuItemDiaFüllung.Enabled = False
                        .MenuItemDiaRand.Enabled = False
                        .MenuItemDiaSchrift.Enabled = False
                        .MenuItemDiaForm.Enabled = False
                        .MenuItemDiaPositioin.Enabled = False
                    Case MyTabpage.Startinfo
                        Me.text(0) = sprache.GetString("Programminfo")
                        ' All tool panels are hidden, not only covered: with nothing selected their
                        ' tiles have no frame to paint, and Mono paints covered controls too.
                        selectButtonRechts(0)
                        ' selectButtonRechts hides the program-info panel along with all other
                        ' panels. That is why it is shown and raised again below, after that call.
                        .MenuItemDiaForm.Enabled = False
                        .MenuItemDiaFüllung.Enabled = False
                        .MenuItemDiaRand.Enabled = False
                        .MenuItemDiaSchrift.Enabled = False
                        .MenuItemDiaForm.Enabled = False
                        .MenuItemDiaPositioin.Enabled = False

                        .PanelTabPageProgramminfo.Visible = True

                        .PanelTabPageProgramminfo.BringToFront()

                End Select

                ' Any status other than Startinfo turns the cut, copy, delete, position, rotate,
                ' duplicate and edit items on. It also sets ClassRahmen.selektiertRahmen to True.
                If status <> MyTabpage.Startinfo Then
                    .MenuItemAusschneiden.Enabled = True
                    .MenuItemConAusschneiden.Enabled = True
                    .MenuItemKopieren.Enabled = True
                    .MenuItemConKopieren.Enabled = True
                    .MenuItemLöschen.Enabled = True
                    .MenuItemConlöschen.Enabled = True
                    .MenuItemPosition.Enabled = True
                    .MenuItemRotate.Enabled = True
                    .MenuItemVerdoppeln.Enabled = True
                    .MenuItemBearbeiten.Enabled = True
                    .MenuItemConPosition.Enabled = True
                    .MenuItemRotate.Enabled = True
                    .ToolBarButtonLöschen.Enabled = True
                    .ToolBarButtonCopy.Enabled = True
                    .ToolBarButtonCenterH.Enabled = True
                    .ToolBarButtonCenterV.Enabled = True
                    .ToolBarButtonFront.Enabled = True
                    .ToolBarButtonBack.Enabled = True
                    ClassRahmen.selektiertRahmen = True

                Else
                    ' Startinfo turns the same items off and clears selektiertRahmen. It also
                    ' disables PanelToobar2, which the other branch does not touch.
                    formmain.MenuItemAusschneiden.Enabled = False
                    formmain.MenuItemConAusschneiden.Enabled = False
                    formmain.MenuItemKopieren.Enabled = False
                    formmain.MenuItemConKopieren.Enabled = False
                    formmain.MenuItemLöschen.Enabled = False
                    formmain.MenuItemConlöschen.Enabled = False
                    formmain.MenuItemPosition.Enabled = False
                    formmain.MenuItemRotate.Enabled = False
                    formmain.MenuItemVerdoppeln.Enabled = False
                    formmain.MenuItemBearbeiten.Enabled = False
                    .MenuItemConPosition.Enabled = False
                    formmain.ToolBarButtonLöschen.Enabled = False
                    formmain.ToolBarButtonCopy.Enabled = False
                    .ToolBarButtonCenterH.Enabled = False
                    .ToolBarButtonCenterV.Enabled = False
                    .ToolBarButtonFront.Enabled = False
                    .ToolBarButtonBack.Enabled = False
                    ClassRahmen.selektiertRahmen = False
                    formmain.PanelToobar2.Enabled = False

                End If

                ' The status is stored only after the interface is switched, so the guard at the
                ' top compares against the previous status during this call.
                Me.TabpageRechtsStatus = status
                ' Refresh repaints the title box at once, after caption 0 has changed.
                formmain.PictureBoxTabPageTitel.Refresh()

            End With
        End If
    End Sub
    ''' <summary>
    ''' The method does nothing when button is already selected. Otherwise it stores the index
    ''' first, so the paint handlers triggered below read the new selection when they call
    ''' TabButtonPaint.
    ''' </summary>
    Sub selectButtonRechts(ByVal button As Integer)
        If Not TabpageRechtsSelect = button Then
            TabpageRechtsSelect = button
            With formmain


                ' Only visible tiles are refreshed. Hidden ones repaint with the current selection
                ' once they are shown.
                If .PictureBoxTabPage1.Visible Then .PictureBoxTabPage1.Refresh()
                If .PictureBoxTabPage2.Visible Then .PictureBoxTabPage2.Refresh()
                If .PictureBoxTabPage3.Visible Then .PictureBoxTabPage3.Refresh()
                If .PictureBoxTabPage4.Visible Then .PictureBoxTabPage4.Refresh()
                If .PictureBoxTabPage5.Visible Then .PictureBoxTabPage5.Refresh()
                If .PictureBoxTabPage6.Visible Then .PictureBoxTabPage6.Refresh()
                If .PictureBoxTabPage7.Visible Then .PictureBoxTabPage7.Refresh()
                If .PictureBoxTabPage8.Visible Then .PictureBoxTabPage8.Refresh()
                If .PictureBoxTabPage9.Visible Then .PictureBoxTabPage9.Refresh()
                If .PictureBoxTabPage10.Visible Then .PictureBoxTabPage10.Refresh()
                If .PictureBoxTabPage11.Visible Then .PictureBoxTabPage11.Refresh()
                ' Every right panel is hidden, including the program-info panel, before at most
                ' one panel is shown again.
                If .PanelTabPage1.Visible Then .PanelTabPage1.Visible = False
                If .PanelTabPage2.Visible Then .PanelTabPage2.Visible = False
                If .PanelTabPage3.Visible Then .PanelTabPage3.Visible = False
                If .PanelTabPage4.Visible Then .PanelTabPage4.Visible = False
                If .PanelTabPage5.Visible Then .PanelTabPage5.Visible = False
                If .PanelTabPage6.Visible Then .PanelTabPage6.Visible = False
                If .PanelTabPage7.Visible Then .PanelTabPage7.Visible = False
                If .PanelTabPage8.Visible Then .PanelTabPage8.Visible = False
                If .PanelTabPage9.Visible Then .PanelTabPage9.Visible = False
                If .PanelTabPage10.Visible Then .PanelTabPage10.Visible = False
                If .PanelTabPage11.Visible Then .PanelTabPage11.Visible = False
                If .PanelTabPageProgramminfo.Visible Then .PanelTabPageProgramminfo.Visible = False

                ' Indices 1 to 11 show the panel with the same number. Index 0, or any number
                ' outside that range, leaves all panels hidden.
                Select Case button
                    Case 1
                        .PanelTabPage1.BringToFront()
                        .PanelTabPage1.Visible = True
                    Case 2
                        .PanelTabPage2.BringToFront()
                        .PanelTabPage2.Visible = True
                    Case 3
                        .PanelTabPage3.BringToFront()
                        .PanelTabPage3.Visible = True
                    Case 4
                        .PanelTabPage4.BringToFront()
                        .PanelTabPage4.Visible = True
                    Case 5
                        .PanelTabPage5.BringToFront()
                        .PanelTabPage5.Visible = True
                    Case 6
                        .PanelTabPage6.BringToFront()
                        .PanelTabPage6.Visible = True
                    Case 7
                        .PanelTabPage7.BringToFront()
                        .PanelTabPage7.Visible = True
                    Case 8
                        .PanelTabPage8.BringToFront()
                        .PanelTabPage8.Visible = True
                    Case 9
                        .PanelTabPage9.BringToFront()
                        .PanelTabPage9.Visible = True
                    Case 10
                        .PanelTabPage10.BringToFront()
                        .PanelTabPage10.Visible = True
                    Case 11
                        .PanelTabPage11.BringToFront()
                        .PanelTabPage11.Visible = True

                End Select
            End With
        End If
    End Sub
    ''' <summary>
    ''' This is the left-strip version with six tiles and six panels. It uses the same store-first,
    ''' refresh-visible-tiles, hide-all, then show-one order.
    ''' </summary>
    Sub selectButtonLinks(ByVal button As Integer)
        If Not TabpageLinksSelect = button Then
            TabpageLinksSelect = button

            With formmain
                If .PictureBoxTabPageLinks1.Visible Then .PictureBoxTabPageLinks1.Refresh()
                If .PictureBoxTabPageLinks2.Visible Then .PictureBoxTabPageLinks2.Refresh()
                If .PictureBoxTabPageLinks3.Visible Then .PictureBoxTabPageLinks3.Refresh()
                If .PictureBoxTabpageLinks4.Visible Then .PictureBoxTabpageLinks4.Refresh()
                If .PictureBoxTabPageLinks5.Visible Then .PictureBoxTabPageLinks5.Refresh()
                If .PictureBoxTabPageLinks6.Visible Then .PictureBoxTabPageLinks6.Refresh()
                If .PanelTabPageLinks1.Visible Then .PanelTabPageLinks1.Visible = False
                If .PanelTabPageLinks2.Visible Then .PanelTabPageLinks2.Visible = False
                If .PanelTabPageLinks3.Visible Then .PanelTabPageLinks3.Visible = False
                If .PanelTabPageLinks4.Visible Then .PanelTabPageLinks4.Visible = False
                If .PanelTabPageLinks5.Visible Then .PanelTabPageLinks5.Visible = False
                If .PanelTabPageLinks6.Visible Then .PanelTabPageLinks6.Visible = False



                ' Indices 1 to 6 show their panel. Any other index leaves every left panel hidden.
                Select Case button
                    Case 1
                        .PanelTabPageLinks1.BringToFront()
                        .PanelTabPageLinks1.Visible = True
                    Case 2
                        .PanelTabPageLinks2.BringToFront()
                        .PanelTabPageLinks2.Visible = True
                    Case 3
                        .PanelTabPageLinks3.BringToFront()
                        .PanelTabPageLinks3.Visible = True
                    Case 4
                        .PanelTabPageLinks4.BringToFront()
                        .PanelTabPageLinks4.Visible = True
                    Case 5
                        .PanelTabPageLinks5.BringToFront()
                        .PanelTabPageLinks5.Visible = True
                    Case 6
                        .PanelTabPageLinks6.BringToFront()
                        .PanelTabPageLinks6.Visible = True

                End Select
            End With

        End If
    End Sub
    ''' <summary>
    ''' Fills the left option controls from the current page (seite(ClassSeite.index)), the grid
    ''' settings and document 1. It clears undo and redo, reveals the left tiles the first time
    ''' pages exist, and refreshes the calendar list.
    ''' </summary>
    Sub optionenLinks()
        With formmain
            ' The flag stays True for every control value written until the matching reset after
            ' the frame scan. Any handler that reads it during these writes sees True.
            prg.optionenSetzen = True
            ' In inch mode each margin is divided by 2.54, so a stored 2.54 shows as 1. The grid
            ' values are copied unchanged in both branches. NumericUpDown.Value throws
            ' ArgumentOutOfRangeException if a value falls outside the control's Minimum to
            ' Maximum.
            If prg.inch Then
                .NumericUpDownRandLinks.Value = seite(ClassSeite.index).randlinks / 2.54
                .NumericUpDownRandOben.Value = seite(ClassSeite.index).randoben / 2.54
                .NumericUpDownRandRechts.Value = seite(ClassSeite.index).randrechts / 2.54
                .NumericUpDownRandUnten.Value = seite(ClassSeite.index).randunten / 2.54

                .NumericUpDownGridWidht.Value = prg.rasterLinieX
                .NumericUpDownGridHeight.Value = prg.rasterLinieY
            Else
                .NumericUpDownRandLinks.Value = seite(ClassSeite.index).randlinks
                .NumericUpDownRandOben.Value = seite(ClassSeite.index).randoben
                .NumericUpDownRandRechts.Value = seite(ClassSeite.index).randrechts
                .NumericUpDownRandUnten.Value = seite(ClassSeite.index).randunten
                .NumericUpDownGridWidht.Value = prg.rasterLinieX
                .NumericUpDownGridHeight.Value = prg.rasterLinieY
            End If
            ' Both history lists are emptied and their menu and toolbar buttons disabled, so no
            ' undo or redo can reach back across this refresh.
            prg.listRedo.Clear()
            prg.listUndo.Clear()
            formmain.MenuItemRückgängig.Enabled = False
            formmain.ToolBarButtonUndo.Enabled = False
            formmain.MenuItemWiederholen.Enabled = False
            formmain.ToolBarButtonRedo.Enabled = False

            ' The four checkboxes and the key box are reset first. The scan below then only ever
            ' turns checkboxes on, so a box ends checked when at least one matching frame on the
            ' current page is visible.
            .CheckBoxHintergrundAnzeigen.Checked = False
            .CheckBoxTextanzeigen.Checked = False
            .CheckBoxBildLaden.Checked = False
            .CheckBoxRahmenAnzeigen.Checked = False
            .TextBoxTextKey.Text = ""
            For i = 1 To ClassRahmen.count
                If rahmen(i).idSeite = ClassSeite.index And rahmen(i).key = "Hintergrund" Then
                    If rahmen(i).sichtbar Then .CheckBoxHintergrundAnzeigen.Checked = True
                ElseIf rahmen(i).idSeite = ClassSeite.index And rahmen(i).key = "Frame" Then
                    If rahmen(i).sichtbar Then .CheckBoxRahmenAnzeigen.Checked = True
                ElseIf rahmen(i).idSeite = ClassSeite.index And rahmen(i).key = "Bild" Then
                    If rahmen(i).sichtbar Then .CheckBoxBildLaden.Checked = True
                ElseIf rahmen(i).idSeite = ClassSeite.index And rahmen(i).key = "Text" Then
                    If rahmen(i).sichtbar Then .CheckBoxTextanzeigen.Checked = True
                    ' schrift(0).getIndex maps the frame's id to the index of its entry in the
                    ' schrift array, and that entry's text is shown.
                    .TextBoxTextKey.Text = schrift(schrift(0).getIndex(rahmen(i).id)).text
                End If
            Next
        End With
        prg.optionenSetzen = False

        With formmain

            ' Nothing below runs until at least one page exists. The calendar refresh at the end
            ' still runs either way.
            If ClassSeite.count > 0 Then
                ' The tiles are revealed and the card values and selection are set only while left
                ' tile 1 is still hidden. Later calls skip that block and only update the page
                ' navigation.
                If Not .PictureBoxTabPageLinks1.Visible Then
                    .PictureBoxTabPageLinks1.Visible = True
                    ' The program name decides the tiles: tile 1 always; tile 2 for every program
                    ' but the calendar; tile 4 for the calendar; tile 3 for the business-card and
                    ' label programs.
                    If Not sf.ProgrammName = "SF-Kalender" Then .PictureBoxTabPageLinks2.Visible = True
                    If sf.ProgrammName = "SF-Kalender" Then .PictureBoxTabpageLinks4.Visible = True
                    If sf.ProgrammName = "SF-Visitenkarte" Or sf.ProgrammName = "SF-Etikett" Then .PictureBoxTabPageLinks3.Visible = True
                    .PictureBoxTabPageLinks1.BringToFront()
                    .PictureBoxTabPageLinks2.BringToFront()
                    .PictureBoxTabPageLinks3.BringToFront()
                    .PictureBoxTabpageLinks4.BringToFront()
                    If sf.ProgrammName = "SF-Visitenkarte" Or sf.ProgrammName = "SF-Etikett" Then

                        ' Card size, spacing, counts per row and column, and the left and top
                        ' offsets are copied from document 1 into the card controls.
                        .NumericUpDownKarteBreite.Value = dokument(1).breite
                        .NumericUpDownKarteHöhe.Value = dokument(1).höhe
                        .NumericUpDownKarteAbstandX.Value = dokument(1).KarteAbstandX
                        .NumericUpDownKarteAbstandY.Value = dokument(1).KarteAbstandY
                        .NumericUpDownKarteAnzahlX.Value = dokument(1).KarteAnzahlX
                        .NumericUpDownKarteAnzahlY.Value = dokument(1).KarteAnzahlY
                        .NumericUpDownKarteRandLinks.Value = dokument(1).KarteRandlins
                        .NumericUpDownKarteRandOben.Value = dokument(1).KarteRandoben
                    ElseIf sf.ProgrammName = "SF-Kalender" Then
                        .CheckBoxUseBackside.Checked = dokument(1).benutzeRückseite
                        selectButtonLinks(4)
                    ElseIf sf.ProgrammName = "SF-CDHülle" Then
                        selectButtonLinks(2)
                    End If

                End If
                ' PerformClick runs the whole-page view item's Click handler, just as a user click
                ' would.
                .MenuItemAnsichtGanzeSeite.PerformClick()
                ' This builds the page label from localized words. With page index 3 of 5 it reads
                ' the localized "Seite", then 3, the localized "von", then 5.
                .TextBoxSeitenzahl.Text = sprache.GetString("Seite") & " " & dokument(1).seiteIndex & " " & sprache.GetString("von") & " " & dokument(1).seiteAnzahl
                ' Subtraction binds tighter than the & operator, so index 3 gives "2<". On page 1
                ' the text is replaced by "1".
                .ButtonSeiteVor.Text = dokument(1).seiteIndex - 1 & "<"
                If dokument(1).seiteIndex = 1 Then formmain.ButtonSeiteVor.Text = "1"
                ' Index 3 gives ">4". On the last page the text becomes the page count itself, for
                ' example "5" for page 5 of 5.
                .ButtonSeiteNach.Text = ">" & dokument(1).seiteIndex + 1
                If dokument(1).seiteIndex = dokument(1).seiteAnzahl Then formmain.ButtonSeiteNach.Text = dokument(1).seiteAnzahl
                ' The page's bezeichnung is used as the lookup key for the localized label text.
                .LabelSeitenbezeichnung.Text = sprache.GetString((seite(ClassSeite.index).bezeichnung))
            End If
        End With
        ' The calendar list is refreshed on every call, whether or not any page exists.
        kalender(0).terminrefreshListbox()
    End Sub

End Class
