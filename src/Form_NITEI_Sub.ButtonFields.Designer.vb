Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_Yotei_sCode2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Yotei_sName2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Yotei_cCode As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Yotei_sCode1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Yotei_sName1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Yotei_cName As System.Windows.Forms.TextBox
    Friend WithEvents Button_Yotei_S5_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Yotei_S4_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Yotei_S3_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Yotei_S2_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Yotei_S1_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Yotei_C_Cls As System.Windows.Forms.Button
    Friend WithEvents ComboBox_C_Jitu_Time_KYUKEI As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Car_End As System.Windows.Forms.Button
    Friend WithEvents ComboBox_C_Chikoku_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_C_Zangyo_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_SA_Chikoku_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_SA_Zangyo_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_SA_JITU_TIME_KYUKEI As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Car_Cls As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Button_Sya_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Sya_End As System.Windows.Forms.Button
    Friend WithEvents Button_Car_Kei As System.Windows.Forms.Button
    Friend WithEvents Button_Sya_Kei As System.Windows.Forms.Button
    Friend WithEvents Button_Car_CyakuCyusi As System.Windows.Forms.Button
    Friend WithEvents Button_Car_Cyusi As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button_Sya_CyakuCyusi As System.Windows.Forms.Button
    Friend WithEvents Button_Sya_Cyusi As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button_Bihi_CyakuCyusi As System.Windows.Forms.Button
    Friend WithEvents Button_Bihi_Cyusi As System.Windows.Forms.Button
    Friend WithEvents Button_Bihi_End As System.Windows.Forms.Button
    Friend WithEvents Button_Bihi_Cls As System.Windows.Forms.Button
    Friend WithEvents Button_Bi_Kei As System.Windows.Forms.Button
    Friend WithEvents Button_Oth_End As System.Windows.Forms.Button
    Friend WithEvents Button_Deki_End As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Sagyo_Min As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_End As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
End Class
