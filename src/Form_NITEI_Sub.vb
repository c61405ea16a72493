' Declares the designer-held members of a Windows Forms form: many DataGridView columns (text
' columns plus three checkbox columns), a group box with a button and a pair of text boxes,
' several panels, an add button and a label. It also declares private fields for mode strings,
' selection counts and two groups of row values. No methods appear here, so the Form base supplies
' the window behaviour, and because the class is Partial, other parts of the same class can assign
' and use every one of these fields. The DesignerGenerated attribute marks the members as produced
' by the form designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field routes its events to handlers declared with Handles in this class.
    ''' Assigning a new object to the field detaches those handlers from the old object and attaches
    ''' them to the new one. Friend access makes the columns reachable from any code in the same
    ''' assembly, not only from this form.
    ''' </summary>
    Friend WithEvents ME_RENBAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_MOTO_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_SYAIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_BUNRUI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_HIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_SAGYO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_SAGYO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_MONEY_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_KOSU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_ZANGYO_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_JITU_KAI_Zan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_CHIKOKU_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_JITU_KAI_Cikoku As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_JITU__Add_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_JITU_KAI_Add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_GOUKEI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_NITEI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_TORIHIKI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_GENBA_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_Sort1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_Sort2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CY_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YC_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YC_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAR_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAR_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAGYO_NAME2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAR_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YC_CAR_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a checkbox column among text columns. Its cells carry check states (Boolean by
    ''' default) rather than strings, so reading them as text needs a conversion.
    ''' </summary>
    Friend WithEvents SY_YOTEI_FLG1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SY_DAY_BIKOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCY_NITEI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCY_TORIHIKI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCY_GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the second of the three checkbox columns. Code that walks cells by index must not
    ''' assume that every cell holds text.
    ''' </summary>
    Friend WithEvents CAR_END_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents END_STATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAR_SHIME_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents JITU_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JITU_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_TIME_KYUKEI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHIKOKU_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZANGYO_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCY_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCY_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declaring these fields creates no controls. Until something assigns them they are Nothing,
    ''' and touching one earlier throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents GroupBox_Sagyo As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Yotei_S7_Cls As System.Windows.Forms.Button
    Friend WithEvents TextBox_Yotei_sCode7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Yotei_sName7 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buai_Add As System.Windows.Forms.Panel
    Friend WithEvents Button_Bihin_Add As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel_Yotei_Main As System.Windows.Forms.Panel
    Friend WithEvents Panel_Yotei As System.Windows.Forms.Panel
    Friend WithEvents Panel_Uke As System.Windows.Forms.Panel

#Region "変数"
#Region "変数　画面遷移系"
    '処理モード
    Private openMode As String
    '選択モード
    Private selMode As String

    ''' <summary>
    ''' This flag is held as a String rather than a Boolean, so any test on it compares text. It
    ''' starts as Nothing until assigned.
    ''' </summary>
    Private ViewWrite_Flg As String
    '表示コントロール
    Private yotCarCnt As Integer '車両選択可能台数
    ''' <summary>
    ''' Both available counts start at 0 when the form is constructed, so a limit check run before
    ''' they are set compares against zero.
    ''' </summary>
    Private yotSyaCnt As Integer '社員選択可能人数
    '入力コントロール
    Private setCarCnt As Integer '車両選択台数
    ''' <summary>
    ''' These chosen counts pair with the available counts above and, like them, start at 0.
    ''' </summary>
    Private setSyaCnt As Integer '社員選択人数
#End Region


#Region "変数　請求データ系"
    ''' <summary>
    ''' The String members of this group start as Nothing, not as an empty string. VB concatenation
    ''' treats Nothing as empty, but calling a method on one of them throws.
    ''' </summary>
    Private SEI_mKey As String
    Private SEI_tCode As String
    Private SEI_gCode As String
    Private SEI_nCode As String
    Private SEI_mtCode As String
    Private SEI_kName As String
    Private SEI_gName As String

    Private SEI_setDay As String
    Private SEI_dClass As String
    Private SEI_timeS As String
    Private SEI_timeE As String
    Private SEI_BUNRUI As String
    Private SEI_HIN_NAME As String
    Private SEI_SAGYO As String
    Private SEI_SAGYO2 As String
    ''' <summary>
    ''' The unit amount, count and total are Doubles that start at 0. A total not yet computed
    ''' therefore reads as 0 rather than as missing.
    ''' </summary>
    Private SEI_TANKA As Double
    Private SEI_KOSU As Double
    Private SEI_GOUKEI As Double

    ''' <summary>
    ''' This Integer starts at 0 when the form is created.
    ''' </summary>
    Private SEI_ren As Integer

#End Region
#Region "変数　請求書定義系"
    Private MEI_NAME As String
    ''' <summary>
    ''' Time values in this group are Strings while the amounts are Doubles. Any arithmetic on the
    ''' times needs parsing first, and a time never assigned is Nothing.
    ''' </summary>
    Private MEI_Zan_Time As String
    Private MEI_Cikoku_Time As String
    Private MEI_Add_Name As String
    ''' <summary>
    ''' The four amounts and the count default to 0, so a sum built from them before assignment
    ''' yields 0 rather than failing.
    ''' </summary>
    Private MEI_Money_Kai As Double
    Private MEI_Money_Zan As Double
    Private MEI_Money_Cikoku As Double
    Private MEI_Money_Add As Double
    Private MEI_Kosu As Double

#End Region

#End Region

End Class
