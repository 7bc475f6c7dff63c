' Declares the fields of a rate form as one part of the partial frm_rate class. The Friend
' WithEvents fields hold its controls, and the plain Dim fields hold one DataRow array for each
' item category plus a single originalValue object. Any other part of frm_rate can read and write
' these fields directly. The controls include a tab control with a list box for each category, a
' grid with named columns, and several panels, buttons and text boxes.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_rate
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Panel2 As Panel
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them moves any
    ''' Handles-clause handlers to that new instance. Code that swaps a control should assign it
    ''' through the field, not through a local variable.
    ''' </summary>
    Friend WithEvents GroupBox2 As GroupBox
    ''' <summary>
    ''' The grid's columns are declared as fields at the end of this list, from Sr_No to CMLNo. This
    ''' lets code address cells by those column names as well as by index.
    ''' </summary>
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ListBox_drip As ListBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    ''' <summary>
    ''' Each category has a tab field and a list box field with a shared suffix, for example
    ''' tab_drip and ListBox_drip, or tab_hdpe and ListBox_HDPE. Keep that pairing when you add a
    ''' category, and declare a matching DataRow array field as well.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tab_drip As TabPage
    Friend WithEvents tab_sprinkler As TabPage
    Friend WithEvents tab_microsp As TabPage
    Friend WithEvents tab_minisp As TabPage
    Friend WithEvents tab_raingun As TabPage
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel_Shift_items As Panel
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents ListBox_sprinkler As ListBox
    Friend WithEvents ListBox_microsp As ListBox
    Friend WithEvents ListBox_minisp As ListBox
    Friend WithEvents ListBox_raingun As ListBox
    Friend WithEvents tab_all As TabPage
    Friend WithEvents ListBox_allItems As ListBox
    Friend WithEvents Cmd_SalesEng As Button
    Friend WithEvents Btn_DeleteItem_Size As Button
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Btn_Converttomarathi As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents tab_hdpe As TabPage
    Friend WithEvents ListBox_HDPE As ListBox
    Friend WithEvents tab_pvc As TabPage
    Friend WithEvents ListBox_PVC As ListBox
    Friend WithEvents tab_pump As TabPage
    Friend WithEvents ListBox_motor As ListBox
    Friend WithEvents tab_powertiller As TabPage
    Friend WithEvents ListBox_powertiller As ListBox
    Friend WithEvents tab_other As TabPage
    Friend WithEvents ListBox_other As ListBox
    Friend WithEvents Panel_Add_Company As Panel
    Friend WithEvents Btn_AddNotListedCompany As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents btnAddNewComp As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Panel_Add_Item As Panel
    Friend WithEvents TextBIS As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label19 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents txt_displayName As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextCML As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextHSN As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents lblAddItemCompName As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents Cmd_Browse As Button
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Cmd_AddSalesEng As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Btn_AddReadyItems As Button
    ''' <summary>
    ''' These seven column fields belong to DataGridView1 and run in the order serial number, item
    ''' name, size, rate, sale rate, GST and CMLNo.
    ''' </summary>
    Friend WithEvents Sr_No As DataGridViewTextBoxColumn
    Friend WithEvents ItemName As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Inside this class, the field name Size shadows the Size property that the form inherits from
    ''' Form. An unqualified Size therefore refers to this column. The form's own dimensions must be
    ''' reached another way, such as through MyBase.Size.
    ''' </summary>
    Friend WithEvents Size As DataGridViewTextBoxColumn
    Friend WithEvents Rate As DataGridViewTextBoxColumn
    Friend WithEvents sale_rate As DataGridViewTextBoxColumn
    Friend WithEvents GST As DataGridViewTextBoxColumn
    Friend WithEvents CMLNo As DataGridViewTextBoxColumn
    Friend WithEvents BtnGST5 As Button
    Friend WithEvents tab_powervider As TabPage
    ''' <summary>
    ''' The spellings differ across this category. The list box is named powerweeder, while the tab
    ''' and the DataRow array use powervider, so a search by one spelling will not find the other.
    ''' </summary>
    Friend WithEvents ListBox_powerweeder As ListBox
    Friend WithEvents tab_tokenyantra As TabPage
    Friend WithEvents tab_kuttiyantra As TabPage
    Friend WithEvents ListBox_tokenyantra As ListBox
    ''' <summary>
    ''' This list box and its tab use kuttiyantra, while the DataRow array field uses Puttiyantra.
    ''' Rename these together if you rename any of them.
    ''' </summary>
    Friend WithEvents ListBox_kuttiyantra As ListBox
    Friend WithEvents tab_chafcutter As TabPage
    Friend WithEvents ListBox_Chafcutter As ListBox
    Friend WithEvents tab_SprayPump As TabPage
    Friend WithEvents ListBox_SprayPump As ListBox
    Friend WithEvents btnShort As Button
    ''' <summary>
    ''' The short-name controls btnShort, btnSaveShortName, TBShort and Label29 share this Short
    ''' naming with PanelShort.
    ''' </summary>
    Friend WithEvents PanelShort As Panel
    Friend WithEvents btnSaveShortName As Button
    Friend WithEvents TBShort As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents PictureBox7 As PictureBox

    'GLOBAL DECLARING

    'DATAROW LIKE MYSQL QUERY STORE ARRAY
    Dim foundAllItemsRows As DataRow()
    'DRIP
    Dim foundDripItemsRows As DataRow()
    'Sprinkler
    Dim foundSprinklerItemsRows As DataRow()
    'miniSP
    Dim foundMiniSPItemsRows As DataRow()
    'micro SP
    Dim foundMicroSPItemsRows As DataRow()
    'rain gun
    Dim foundRainGunItemsRows As DataRow()
    'HDPE
    Dim foundHDPEItemsRows As DataRow()
    'PVC
    Dim foundPVCItemsRows As DataRow()
    'motor
    Dim foundMotorItemsRows As DataRow()
    'powertiller
    Dim foundPowertillerItemsRows As DataRow()
    'powerweeder
    Dim foundPowerviderItemsRows As DataRow()
    'sprayPump
    Dim foundSprayPumpItemsRows As DataRow()
    'tokenyantra
    Dim foundTokenyantraItemsRows As DataRow()
    'puttiyantra
    Dim foundPuttiyantraItemsRows As DataRow()
    'chafcutter
    Dim foundChafcutterItemsRows As DataRow()
    'other
    Dim foundOtherItemsRows As DataRow()

    'defined global for is_GST_before filling data of TEXT BOX
    Dim originalValue As Object

End Class
