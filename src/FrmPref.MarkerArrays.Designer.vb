Partial Class FrmPref
    Inherits System.Windows.Forms.Form

    Public WithEvents _marub_9 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_8 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_7 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_6 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_5 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_4 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_3 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_2 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_1 As System.Windows.Forms.PictureBox
    Public WithEvents _marub_0 As System.Windows.Forms.PictureBox
    Public WithEvents marub As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents mesb As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
