Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    Friend WithEvents Num_Dripper3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmb_Online3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cmb_Pik3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Btn_Show4Sides3 As System.Windows.Forms.Button
    Friend WithEvents TBWestLen3 As System.Windows.Forms.TextBox
    Friend WithEvents TBSouthLen3 As System.Windows.Forms.TextBox
    Friend WithEvents TBEastLen3 As System.Windows.Forms.TextBox
    Friend WithEvents TBNorthLen3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Rad_LatDirectionHori4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_LatDirectionVert4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_GatNo4 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtAcre4 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtHector4 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTotCrops4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotLines4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCropinLine4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtDist2Crops4 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtDist2lines4 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Num_Dripper4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmb_Online4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmb_Pik4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
End Class
