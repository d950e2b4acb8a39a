''' <summary>
''' A message dialog whose buttons write a fixed answer word ("ja", "nein", "abbruch") into
''' TextBoxEingabe and then close the form, so the result is left in that text box; ButtonOk closes
''' without touching the text.
''' </summary>
Public Class FrmMsg
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Hier können neue Initialisierungen eingefügt werden.

    End Sub

    Private Sub FrmMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Leaves TextBoxEingabe unchanged, so any typed input stays as the result.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Me.Close()
    End Sub

    Private Sub ButtonJa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJa.Click
        ' The text is set before Close, so it is already in place once the form closes.
        Me.TextBoxEingabe.Text = "ja"
        Me.Close()
    End Sub

    Private Sub ButtonNein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNein.Click
        Me.TextBoxEingabe.Text = "nein"
        Me.Close()
    End Sub

    Private Sub FrmMsg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so focus returns to the input box each time.
        Me.TextBoxEingabe.Focus()
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    ''' <summary>
    ''' Handles ButtonAbbruch; it returns DialogResult.Cancel, and callers read this text.
    ''' </summary>
    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        Me.TextBoxEingabe.Text = "abbruch"
        Me.Close()
    End Sub

End Class
