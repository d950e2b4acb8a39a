Imports System.Data.SqlClient
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

End Class
