Partial Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    Friend WithEvents CMB_A_DataConversion_DataType As System.Windows.Forms.ComboBox
    Friend WithEvents GBX_A_Pin_DataOutput As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_A_Pin_DataOutput As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Pin_DataOutputLimit As System.Windows.Forms.Label
    Friend WithEvents CMB_A_Unit As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_A_NameMaxChar As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Name As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Active As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_A_DataConversion_Table_DecPlaces As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CopyTo As System.Windows.Forms.Label
    Friend WithEvents CMB_A_CopyTo As System.Windows.Forms.ComboBox
    Friend WithEvents PNL_A_Can_Message As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CanStatus_Default As System.Windows.Forms.Label
    Friend WithEvents PNL_A_CanStatus_Default As System.Windows.Forms.Panel
    Friend WithEvents PNL_A_CanStatus_Online As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CanStatus_Online As System.Windows.Forms.Label
    Friend WithEvents LBL_A_CanStatus_TimeOut As System.Windows.Forms.Label
    Friend WithEvents PNL_A_CanStatus_TimeOut As System.Windows.Forms.Panel
    Friend WithEvents PNL_A_CanStatus As System.Windows.Forms.Panel
End Class
