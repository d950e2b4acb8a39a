Partial Public Class FrmEinstKalenderRahmen
    Inherits System.Windows.Forms.Form

#Region "Const & Var"
#End Region

End Class
