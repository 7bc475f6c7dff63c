Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmb_Online6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents cmb_Pik6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents txtTotCrops6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotLines6 As System.Windows.Forms.TextBox
    Friend WithEvents txtCropinLine6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents btn_Dishabadal2 As System.Windows.Forms.Button
    Friend WithEvents btn_Dishabadal3 As System.Windows.Forms.Button
    Friend WithEvents btn_Dishabadal4 As System.Windows.Forms.Button
    Friend WithEvents btn_Dishabadal5 As System.Windows.Forms.Button
    Friend WithEvents btn_Dishabadal6 As System.Windows.Forms.Button
    Friend WithEvents lblSelectedLine As System.Windows.Forms.Label

    Public WithEvents NoAnchor1 As PictureBox
    Public WithEvents NoAnchor2 As PictureBox
    Public WithEvents NoAnchor3 As PictureBox
    Public WithEvents NoAnchor4 As PictureBox
    Public WithEvents NoAnchor5 As PictureBox
    Public WithEvents NoAnchor6 As PictureBox
    Public WithEvents NoAnchor7 As PictureBox
    Public WithEvents NoAnchor8 As PictureBox
    Public WithEvents NoAnchor9 As PictureBox
    Public WithEvents NoAnchor10 As PictureBox
    Public WithEvents NoAnchor11 As PictureBox
    Public WithEvents NoAnchor12 As PictureBox
    Public WithEvents NoAnchor13 As PictureBox
    Public WithEvents NoAnchor14 As PictureBox
    Public WithEvents NoAnchor15 As PictureBox
    Public WithEvents NoAnchor16 As PictureBox
    Public WithEvents NoAnchor17 As PictureBox
    Public WithEvents NoAnchor18 As PictureBox
    Public WithEvents NoAnchor19 As PictureBox
    Public WithEvents NoAnchor20 As PictureBox
    Public WithEvents NoAnchor21 As PictureBox
    Public WithEvents NoAnchor22 As PictureBox
    Public WithEvents NoAnchor23 As PictureBox
    Public WithEvents NoAnchor24 As PictureBox
    Public WithEvents EaAnchor1 As PictureBox
    Public WithEvents EaAnchor2 As PictureBox
    Public WithEvents EaAnchor3 As PictureBox
    Public WithEvents EaAnchor4 As PictureBox
    Public WithEvents EaAnchor5 As PictureBox
    Public WithEvents EaAnchor6 As PictureBox
    Public WithEvents EaAnchor7 As PictureBox
    Public WithEvents EaAnchor8 As PictureBox
    Public WithEvents EaAnchor9 As PictureBox
    Public WithEvents EaAnchor10 As PictureBox
    Public WithEvents EaAnchor11 As PictureBox
    Public WithEvents EaAnchor12 As PictureBox
    Public WithEvents EaAnchor13 As PictureBox
    Public WithEvents EaAnchor14 As PictureBox
    Public WithEvents EaAnchor15 As PictureBox
    Public WithEvents EaAnchor16 As PictureBox
    Public WithEvents EaAnchor17 As PictureBox

End Class
