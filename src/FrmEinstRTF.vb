''' <summary>
''' Form whose constructor runs the base constructor and then InitializeComponent.
''' </summary>
Public Class FrmEinstRTF

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
