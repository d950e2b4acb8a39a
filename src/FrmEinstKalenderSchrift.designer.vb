Partial Public Class FrmEinstKalenderSchrift
    Inherits System.Windows.Forms.Form

    Friend WithEvents TrackBarCWeek As System.Windows.Forms.TrackBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxHoliday As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxHoliday As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarHoliday As System.Windows.Forms.TrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TrackBarCHoliday As System.Windows.Forms.TrackBar
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTitle As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxTitle As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarTitle As System.Windows.Forms.TrackBar
End Class
