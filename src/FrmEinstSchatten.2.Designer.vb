Partial Class FrmEinstSchatten
    Inherits System.Windows.Forms.Form

End Class
