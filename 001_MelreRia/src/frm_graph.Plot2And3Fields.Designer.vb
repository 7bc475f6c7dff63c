Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents Label32 As Label
    Friend WithEvents txtDist2Crops2 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents txtDist2lines2 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Num_Dripper2 As NumericUpDown
    Friend WithEvents cmb_Online2 As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents cmb_Pik2 As ComboBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Btn_Show4Sides2 As Button
    Friend WithEvents TBWestLen2 As TextBox
    Friend WithEvents TBSouthLen2 As TextBox
    Friend WithEvents TBEastLen2 As TextBox
    Friend WithEvents TBNorthLen2 As TextBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents Rad_LatDirectionHori3 As RadioButton
    Friend WithEvents Rad_LatDirectionVert3 As RadioButton
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents txt_GatNo3 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents txtAcre3 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents txtHector3 As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents txtTotCrops3 As TextBox
    Friend WithEvents txtTotLines3 As TextBox
    Friend WithEvents txtCropinLine3 As TextBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents Label49 As Label
    Friend WithEvents txtDist2Crops3 As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents txtDist2lines3 As TextBox
    Friend WithEvents Label52 As Label
End Class
