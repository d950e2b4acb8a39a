Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Benutzeroberfläche " ' ======================================================================================================= '

#End Region

End Class
