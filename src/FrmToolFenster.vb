' A tool window that embeds the five forms formColor, formSchrift, formRahmen, formFormen and
' formSchatten, each in its own docked panel, and switches between them with owner-drawn picture
' boxes that act as tab buttons. The field buttonSelect holds the chosen tab number. Each click
' handler sets it and calls buttonRefresh, which repaints the tab boxes and shows only the
' matching panel. Each Paint handler passes its own number to TabButtonPaint, which picks the
' selected or unselected colours by comparing that number with buttonSelect. Load disables
' formmain and Closing enables it again.
Imports System.Drawing.Drawing2D
Partial Public Class FrmToolFenster

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent() - Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Number of the selected tab, from 2 to 6. buttonRefresh maps 2 to PanelSchrift, 3 to
    ''' PanelForm, 4 to PanelRahmen, 5 to PanelColor and 6 to PanelSchatten; any other value leaves
    ''' every panel hidden.
    ''' </summary>
    Private buttonSelect As Integer
    Private Sub FrmToolSchrift_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'wenn schriftrahmen soinst schriftrahmen ansonsten rechteck rahmen button verdecken
        Select Case rahmen(rahmen(0).getIndex(ToolId)).typ
            ' getIndex turns ToolId into an index into rahmen. A Schrift entry hides tab box 2,
            ' and every other type hides tab box 1.
            Case ClassRahmen.MyRahmentyp.Schrift
                Me.PictureBoxTabPage2.Visible = False
            Case Else
                Me.PictureBoxTabPage1.Visible = False
        End Select
        PanelSchrift.Dock = DockStyle.Fill
        PanelColor.Dock = DockStyle.Fill
        PanelForm.Dock = DockStyle.Fill
        PanelRahmen.Dock = DockStyle.Fill
        PanelSchatten.Dock = DockStyle.Fill
        ' Removes every control from formmain.PanelTabPage5 before the sub-forms are hosted here.
        formmain.PanelTabPage5.Controls.Clear()
        ' A Form must have TopLevel set to False before it can join another control's Controls
        ' collection, or WinForms throws; the same step repeats for each of the five sub-forms.
        formColor.TopLevel = False
        PanelColor.Controls.Add(formColor)
        formColor.Dock = DockStyle.Top
        formColor.Show()
        formSchrift.TopLevel = False
        PanelSchrift.Controls.Add(formSchrift)
        formSchrift.Dock = DockStyle.Top
        formSchrift.Show()
        formRahmen.TopLevel = False
        PanelRahmen.Controls.Add(formRahmen)
        formRahmen.Dock = DockStyle.Top
        formRahmen.Show()
        formFormen.TopLevel = False
        PanelForm.Controls.Add(formFormen)
        formFormen.Dock = DockStyle.Top
        formFormen.Show()
        formSchatten.TopLevel = False
        PanelSchatten.Controls.Add(formSchatten)
        formSchatten.Dock = DockStyle.Top
        formSchatten.Show()
        ' ColorOff must be set before the form loads, because the starting tab is chosen only
        ' here.
        If Me.ColorOff Then
            'richtigen button anzeigen
            If LCase(Me.typ) = "schrift" Then
                PanelSchrift.Visible = True
                buttonSelect = 2
            Else
                PanelRahmen.Visible = True
                Me.buttonSelect = 4
            End If
            ' When ColorOff is set, tab 4 is hidden and the colour panel is not shown.
            Me.PictureBoxTabPage4.Visible = False
        Else
            ' With ColorOff False, the colour tab (5) is the starting selection.
            PanelColor.Visible = True
            Me.buttonSelect = 5
        End If
        ' Disabling the main form makes this window act modally; FrmToolFenster_Closing is the
        ' only place shown that enables it again.
        formmain.Enabled = False
        ' Processes queued messages, so the window and its embedded forms can paint before
        ' optionen runs.
        Application.DoEvents()
        ' Runs last, after all sub-forms are hosted and visible.
        rahmen(0).optionen(ToolId)
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Draws one tab button into a rectangle at the origin with size größe. Button 0 is the title
    ''' and shows tab(1) in the title colours. Any other number is drawn as selected only when it
    ''' equals buttonSelect; for example, with buttonSelect 4, button 4 gets the select colours and
    ''' button 5 the not-select colours.
    ''' </summary>
    Public Sub TabButtonPaint(ByVal gr As System.Drawing.Graphics, ByVal größe As System.Drawing.Size, ByVal button As Integer)
        Dim r As Rectangle
        r.Size = größe
        Dim font As Font
        ' The font is created on every call and disposed at the end of the method.
        font = New Font("Arial", 10, FontStyle.Bold)
        If button = 0 Then 'wenn titel
            Dim Backgr As New Drawing2D.LinearGradientBrush(r, design.ColorTitel1, design.ColorTitel2, 90)
            ' With a gradient angle of 90 the colours run top to bottom, and a triangular blend of
            ' 0.3 puts the second colour at full strength 30% of the way down before fading back.
            Backgr.SetBlendTriangularShape(0.3)
            gr.FillRectangle(Backgr, r)
            gr.DrawRectangle(System.Drawing.Pens.Black, r)
            ' An angle of 360 equals 0, so the text gradient runs left to right.
            Dim schr As New Drawing2D.LinearGradientBrush(r, design.ColorTitelText, design.ColorTitelText, 360)
            Dim strFormat As New StringFormat
            strFormat.LineAlignment = StringAlignment.Center
            strFormat.Alignment = StringAlignment.Center
            gr.DrawString(tab(1), font, schr, sf.RecToRecF(r), strFormat)
            strFormat.Dispose()
            schr.Dispose()
            Backgr.Dispose()
        Else
            If Me.buttonSelect = button Then 'wenn button selected
                Dim Backgr As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonSelect, design.ColorTabButtonSelect2, 90)
                Backgr.SetBlendTriangularShape(0.3)
                gr.FillRectangle(Backgr, r)
                gr.DrawRectangle(System.Drawing.Pens.Black, r)
                Dim schr As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonSchriftSelect1, design.ColorTabButtonSchriftSelect2, 360)
                Dim strFormat As New StringFormat
                strFormat.LineAlignment = StringAlignment.Center
                strFormat.Alignment = StringAlignment.Center
                gr.DrawString(tab(button), font, schr, sf.RecToRecF(r), strFormat)
                strFormat.Dispose()
                schr.Dispose()
                Backgr.Dispose()
            Else 'wenn button nicht selected
                Dim Backgr As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonNotSelect1, design.ColorTabButtonNotSelect2, 90)
                Backgr.SetBlendTriangularShape(0.3)
                gr.FillRectangle(Backgr, r)
                gr.DrawRectangle(System.Drawing.Pens.Black, r)
                Dim schr As New Drawing2D.LinearGradientBrush(r, design.ColorTabButtonNotSchriftSelect1, design.ColorTabButtonNotSchriftSelect2, 360)
                Dim strFormat As New StringFormat
                strFormat.LineAlignment = StringAlignment.Center
                strFormat.Alignment = StringAlignment.Center
                gr.DrawString(tab(button), font, schr, sf.RecToRecF(r), strFormat)
                ' When formmain's PictureBoxTabPage1 is disabled, button 1 gets its text drawn a
                ' second time in LightBlue over the first.
                If formmain.PictureBoxTabPage1.Enabled = False And button = 1 Then
                    gr.DrawString(tab(button), font, Brushes.LightBlue, sf.RecToRecF(r), strFormat)
                End If
                strFormat.Dispose()
                schr.Dispose()
                Backgr.Dispose()
            End If
        End If
        font.Dispose()

    End Sub


    'SCHRIFT
    Private Sub PictureBoxTabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage1.Click
        buttonSelect = 2
        buttonRefresh()
    End Sub

    Private Sub PictureBoxTabPage1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage1.Paint
        TabButtonPaint(e.Graphics, PictureBoxTabPage1.Size, 2)
    End Sub

    'ERSCHEINUNG
    Private Sub PictureBoxTabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage2.Click
        buttonSelect = 3
        buttonRefresh()
    End Sub

    Private Sub PictureBoxTabPage2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage2.Paint
        ' Like the other tab handlers, this one passes PictureBoxTabPage1's size, so each button
        ' is drawn at the first box's dimensions.
        TabButtonPaint(e.Graphics, PictureBoxTabPage1.Size, 3)
    End Sub


    'RAHMEN
    Private Sub PictureBoxTabPage3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage3.Click
        buttonSelect = 4
        buttonRefresh()
    End Sub

    Private Sub PictureBoxTabPage3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage3.Paint
        TabButtonPaint(e.Graphics, PictureBoxTabPage1.Size, 4)
    End Sub

    'FÜLLUNG
    Private Sub PictureBoxTabPage4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage4.Click
        buttonSelect = 5
        buttonRefresh()
    End Sub

    Private Sub PictureBoxTabPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage4.Paint
        TabButtonPaint(e.Graphics, PictureBoxTabPage1.Size, 5)
    End Sub

    'SCHATTEN
    Private Sub PictureBoxTabpage5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabpage5.Click
        buttonSelect = 6
        buttonRefresh()
    End Sub

    Private Sub PictureBoxTabpage5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabpage5.Paint
        TabButtonPaint(e.Graphics, PictureBoxTabPage1.Size, 6)
    End Sub

    ''' <summary>
    ''' Refresh repaints each tab box so the highlight follows buttonSelect. All panels are then
    ''' hidden before one is shown, which leaves at most one visible.
    ''' </summary>
    Public Sub buttonRefresh()
        PictureBoxTabPage1.Refresh()
        PictureBoxTabPage2.Refresh()
        PictureBoxTabPage3.Refresh()
        PictureBoxTabPage4.Refresh()
        PictureBoxTabpage5.Refresh()
        PanelSchrift.Visible = False
        PanelSchatten.Visible = False
        PanelRahmen.Visible = False
        PanelForm.Visible = False
        PanelColor.Visible = False
        Select Case buttonSelect
            Case 2
                PanelSchrift.Visible = True
            Case 3
                PanelForm.Visible = True
            Case 4
                PanelRahmen.Visible = True
            Case 5
                PanelColor.Visible = True
            Case 6
                PanelSchatten.Visible = True
        End Select
    End Sub
    Private typ As String
    ''' <summary>
    ''' Must be set before the form is shown; Load uses it to look up the rahmen entry and passes it
    ''' to optionen.
    ''' </summary>
    Public ToolId As Integer
    Public ColorOff As Boolean
    ''' <summary>
    ''' Closing the window raises Closing, which enables formmain again; after that the first
    ''' kalender entry, if present, redraws its image.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        If Not IsNothing(kalender(0)) Then kalender(0).imageNeuzeichnen()
        'farben kommen ins kalender ctrl
    End Sub

    ''' <summary>
    ''' Runs on every way the window can close, including the title-bar close box, so formmain never
    ''' stays disabled after the window is gone.
    ''' </summary>
    Private Sub FrmToolFenster_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        formmain.Enabled = True
    End Sub
End Class
