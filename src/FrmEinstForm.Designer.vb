Partial Public Class FrmEinstForm
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()
    End Sub

    'Form überschreibt den Löschvorgang zum Bereinigen der Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich
    'Sie kann mit dem Windows Form Designer modifiziert werden.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents PictureBoxFormen As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PictureBoxFormen = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'PictureBoxFormen
        '
        Me.PictureBoxFormen.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.PictureBoxFormen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxFormen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxFormen.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxFormen.Name = "PictureBoxFormen"
        Me.PictureBoxFormen.Size = New System.Drawing.Size(168, 266)
        Me.PictureBoxFormen.TabIndex = 1
        Me.PictureBoxFormen.TabStop = False
        '
        'FrmEinstForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.ClientSize = New System.Drawing.Size(168, 266)
        Me.Controls.Add(Me.PictureBoxFormen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmEinstForm"
        Me.Text = "FrmEinstForm"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
