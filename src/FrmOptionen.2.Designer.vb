Partial Class FrmOptionen
    Inherits System.Windows.Forms.Form

End Class
