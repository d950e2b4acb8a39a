Public Class FrmOrder3
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form-Designer generierter Code "

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie eine beliebige Initialisierung nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

#End Region

    Private Sub FrmOrder3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ButtonOrder's DialogResult is OK, so the dialog closes with OK after this handler, whether
    ''' or not a shop page was opened.
    ''' </summary>
    Private Sub ButtonOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrder.Click
        bestellen()
    End Sub

    ''' <summary>
    ''' Opens the shop page of this program; FrmOrder2 orders through it as well. If no browser
    ''' can be started, the error is swallowed and nothing is shown, as for the other web links.
    ''' </summary>
    Public Shared Sub bestellen()
        ' sf.ProgrammName must equal one of these names exactly; any other value opens no page.
        Try
        Select Case sf.ProgrammName
            Case "SF-Visitenkarte"
                Process.Start("http://www.shareit.com/product.html?cart=1&productid=136572")
            Case "SF-Kalender"
                Process.Start("http://www.shareit.com/product.html?cart=1&productid=102230")
            Case "SF-CDHülle"
                Process.Start("http://www.shareit.com/product.html?cart=1&productid=102114")
            Case "SF-Etikett"
                Process.Start("http://www.shareit.com/product.html?cart=1&productid=300053087")
            Case "SF-Karte"
                Process.Start("http://www.shareit.com/product.html?cart=1&productid=300053088")
        End Select
        Catch
        End Try
    End Sub
End Class
