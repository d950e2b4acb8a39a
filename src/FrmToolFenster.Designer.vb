Partial Class FrmToolFenster
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents PanelSchrift As System.Windows.Forms.Panel
    Friend WithEvents PanelColor As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabPage1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelRahmen As System.Windows.Forms.Panel
    Friend WithEvents PanelSchatten As System.Windows.Forms.Panel
    Friend WithEvents PanelForm As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabPage3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPage4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabpage5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTabPage2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PictureBoxTabPage1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage2 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelForm = New System.Windows.Forms.Panel
        Me.PanelSchatten = New System.Windows.Forms.Panel
        Me.PanelRahmen = New System.Windows.Forms.Panel
        Me.PanelColor = New System.Windows.Forms.Panel
        Me.PanelSchrift = New System.Windows.Forms.Panel
        Me.PictureBoxTabPage3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabPage4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxTabpage5 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBoxTabPage1
        '
        Me.PictureBoxTabPage1.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxTabPage1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxTabPage1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxTabPage1.Name = "PictureBoxTabPage1"
        Me.PictureBoxTabPage1.Size = New System.Drawing.Size(186, 24)
        Me.PictureBoxTabPage1.TabIndex = 0
        Me.PictureBoxTabPage1.TabStop = False
        '
        'PictureBoxTabPage2
        '
        Me.PictureBoxTabPage2.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxTabPage2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxTabPage2.Location = New System.Drawing.Point(0, 24)
        Me.PictureBoxTabPage2.Name = "PictureBoxTabPage2"
        Me.PictureBoxTabPage2.Size = New System.Drawing.Size(186, 24)
        Me.PictureBoxTabPage2.TabIndex = 1
        Me.PictureBoxTabPage2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PanelForm)
        Me.Panel1.Controls.Add(Me.PanelSchatten)
        Me.Panel1.Controls.Add(Me.PanelRahmen)
        Me.Panel1.Controls.Add(Me.PanelColor)
        Me.Panel1.Controls.Add(Me.PanelSchrift)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 120)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(186, 400)
        Me.Panel1.TabIndex = 2
        '
        'PanelForm
        '
        Me.PanelForm.AutoScroll = True
        Me.PanelForm.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.PanelForm.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelForm.Location = New System.Drawing.Point(0, 160)
        Me.PanelForm.Name = "PanelForm"
        Me.PanelForm.Size = New System.Drawing.Size(182, 40)
        Me.PanelForm.TabIndex = 5
        Me.PanelForm.Visible = False
        '
        'PanelSchatten
        '
        Me.PanelSchatten.AutoScroll = True
        Me.PanelSchatten.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.PanelSchatten.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSchatten.Location = New System.Drawing.Point(0, 120)
        Me.PanelSchatten.Name = "PanelSchatten"
        Me.PanelSchatten.Size = New System.Drawing.Size(182, 40)
        Me.PanelSchatten.TabIndex = 4
        Me.PanelSchatten.Visible = False
        '
        'PanelRahmen
        '
        Me.PanelRahmen.AutoScroll = True
        Me.PanelRahmen.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.PanelRahmen.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelRahmen.Location = New System.Drawing.Point(0, 80)
        Me.PanelRahmen.Name = "PanelRahmen"
        Me.PanelRahmen.Size = New System.Drawing.Size(182, 40)
        Me.PanelRahmen.TabIndex = 3
        Me.PanelRahmen.Visible = False
        '
        'PanelColor
        '
        Me.PanelColor.AutoScroll = True
        Me.PanelColor.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.PanelColor.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelColor.Location = New System.Drawing.Point(0, 40)
        Me.PanelColor.Name = "PanelColor"
        Me.PanelColor.Size = New System.Drawing.Size(182, 40)
        Me.PanelColor.TabIndex = 1
        Me.PanelColor.Visible = False
        '
        'PanelSchrift
        '
        Me.PanelSchrift.AutoScroll = True
        Me.PanelSchrift.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(223, Byte), CType(247, Byte))
        Me.PanelSchrift.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSchrift.Location = New System.Drawing.Point(0, 0)
        Me.PanelSchrift.Name = "PanelSchrift"
        Me.PanelSchrift.Size = New System.Drawing.Size(182, 40)
        Me.PanelSchrift.TabIndex = 0
        Me.PanelSchrift.Visible = False
        '
        'PictureBoxTabPage3
        '
        Me.PictureBoxTabPage3.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxTabPage3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxTabPage3.Location = New System.Drawing.Point(0, 48)
        Me.PictureBoxTabPage3.Name = "PictureBoxTabPage3"
        Me.PictureBoxTabPage3.Size = New System.Drawing.Size(186, 24)
        Me.PictureBoxTabPage3.TabIndex = 3
        Me.PictureBoxTabPage3.TabStop = False
        '
        'PictureBoxTabPage4
        '
        Me.PictureBoxTabPage4.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxTabPage4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxTabPage4.Location = New System.Drawing.Point(0, 72)
        Me.PictureBoxTabPage4.Name = "PictureBoxTabPage4"
        Me.PictureBoxTabPage4.Size = New System.Drawing.Size(186, 24)
        Me.PictureBoxTabPage4.TabIndex = 4
        Me.PictureBoxTabPage4.TabStop = False
        '
        'PictureBoxTabpage5
        '
        Me.PictureBoxTabpage5.BackColor = System.Drawing.Color.RosyBrown
        Me.PictureBoxTabpage5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxTabpage5.Location = New System.Drawing.Point(0, 96)
        Me.PictureBoxTabpage5.Name = "PictureBoxTabpage5"
        Me.PictureBoxTabpage5.Size = New System.Drawing.Size(186, 24)
        Me.PictureBoxTabpage5.TabIndex = 5
        Me.PictureBoxTabpage5.TabStop = False
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(0, 520)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Ok"
        '
        'FrmToolFenster
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(186, 544)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBoxTabpage5)
        Me.Controls.Add(Me.PictureBoxTabPage4)
        Me.Controls.Add(Me.PictureBoxTabPage3)
        Me.Controls.Add(Me.PictureBoxTabPage2)
        Me.Controls.Add(Me.PictureBoxTabPage1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmToolFenster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
