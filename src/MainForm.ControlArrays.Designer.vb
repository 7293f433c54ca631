Partial Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "


    Public WithEvents _alberi_17 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_16 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_15 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_14 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_13 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_12 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_11 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_10 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_9 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_8 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_7 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_6 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_5 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_4 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_3 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_2 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_1 As System.Windows.Forms.PictureBox
    Public WithEvents _alberi_0 As System.Windows.Forms.PictureBox
    Public WithEvents _monti_9 As System.Windows.Forms.Label
    Public WithEvents _monti_8 As System.Windows.Forms.Label
    Public WithEvents _cittA_1 As System.Windows.Forms.Label
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Quit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents alberi As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents botto As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents cittA As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents colori As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents linea As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents monti As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents piedi As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
