' Declares the designer-maintained half of the Form_Syohin window: its constructor, its disposal
' logic, Friend WithEvents fields for its controls, data components and grid columns, and six
' groups of private string arrays. The constructor calls InitializeComponent, so the control
' fields are filled in as soon as the form is built. Because the fields are WithEvents, Handles
' clauses in the class follow a field when it is reassigned. Disposal releases the components
' container first and then lets the base Form tear down its window and child controls.
Imports helps.Basic
Imports helps.Db
Imports helps.Controls
Imports vb = Microsoft.VisualBasic
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Syohin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DebuggerNonUserCode marks this constructor as non-user code, so with Just My Code enabled
    ''' the debugger steps over it. The control fields hold Nothing until something assigns them, so
    ''' no code should touch them before InitializeComponent has run.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own handle and child controls are still released.
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so the container is disposed only on an explicit Dispose call. AndAlso
            ' skips the call when no container was ever created and components is still Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets Form apply the same explicit-versus-finalizer split
            ' to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls directly. With WithEvents,
    ''' assigning a new instance to a field detaches Handles-bound handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents TabControl_Sel As System.Windows.Forms.TabControl
    Friend WithEvents 車両 As System.Windows.Forms.TabPage
    Friend WithEvents 社員 As System.Windows.Forms.TabPage
    Friend WithEvents Panel_Main As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Down As System.Windows.Forms.Button
    Friend WithEvents Button_Up As System.Windows.Forms.Button
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Add As System.Windows.Forms.Button
    Friend WithEvents TextBox_MONEY_KAI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are typed data components. The adapter type comes from the TableAdapters namespace
    ''' generated with PRIVIVEXDataSet, which pairs one adapter class with each table, here
    ''' J_SYOHIN_MST.
    ''' </summary>
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_SHO As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_J_SYOHIN_MST As PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_MSTTableAdapter
    Friend WithEvents DataGridView_Main As System.Windows.Forms.DataGridView
    Friend WithEvents スキル As System.Windows.Forms.TabPage
    Friend WithEvents 備品 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_OYA_CODE As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SHO_CODE As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_OYA As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Day_Class As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MONEY_URI As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_SYOHIN_NAME As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents その他 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_SAGYO_NAME As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button_Del As System.Windows.Forms.Button
    Friend WithEvents 出来高 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_Yotei_Flg As System.Windows.Forms.CheckBox
    Friend WithEvents Button_No_Set As System.Windows.Forms.Button
    Friend WithEvents CheckBox_yotei_Sel As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_SAGYO_NAME2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_SYOHIN_SEL As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Deki_Flg As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Yasumi_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_End_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Start_Time As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Jitu_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_SAGYO2_SEL As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_SAGYO1_SEL As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_View_Set As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TabControl_TYPE and TabControl_Sel are separate controls, so each keeps its own selected tab
    ''' and raises its own events.
    ''' </summary>
    Friend WithEvents TabControl_TYPE As System.Windows.Forms.TabControl
    Friend WithEvents A As System.Windows.Forms.TabPage
    Friend WithEvents B As System.Windows.Forms.TabPage
    Friend WithEvents C As System.Windows.Forms.TabPage
    Friend WithEvents D As System.Windows.Forms.TabPage
    Friend WithEvents E As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Grid columns are held as fields so code can refer to a column by name rather than by index,
    ''' which keeps working if the column order changes. SYOHIN_Flg and BUAI_Flg are check-box
    ''' columns; every other column declared here is a text-box column.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JISYACODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPE_S As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYOHIN_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHANGE_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OYA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OYA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYOHIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAGYO_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAGYO_NAME2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIEW_ORDER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYOHIN_Flg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BUAI_Flg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MONEY_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_URI_Zan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_URI_Cikoku As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_URI_CyakuCyusi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_KAI_Zan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_KAI_Cikoku As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONEY_KAI_CyakuCyusi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEF_KOUSOKU_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEF_Yasumi_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEF_S_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEF_E_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Button_TYPE_COPY, Button_CSV_Read and Button_CSV_Write are declared WithEvents like the
    ''' rest, so their Click handlers can be bound with Handles clauses.
    ''' </summary>
    Friend WithEvents Button_TYPE_COPY As System.Windows.Forms.Button
    Friend WithEvents TextBox_Cnt As System.Windows.Forms.TextBox
    Friend WithEvents Button_CSV_Read As System.Windows.Forms.Button
    Friend WithEvents Button_CSV_Write As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these fields Private. The arrays are declared without bounds, so
    ''' each one is Nothing until code assigns it or ReDims it. Reading Length or an element before
    ''' that throws NullReferenceException.
    ''' </summary>
    Dim caList() As String        '格納用配列
    Dim caList2() As String '配列
    Dim caList3() As String '配列

    ''' <summary>
    ''' Like the ca group, the sy group has three arrays. They are independent fields, so filling
    ''' one leaves the other two Nothing.
    ''' </summary>
    Dim syList() As String        '格納用配列
    Dim syList2() As String '配列
    Dim syList3() As String '配列

    ''' <summary>
    ''' This group and the two that follow have only two arrays each. Any code that builds field
    ''' names or loops by suffix must stop at 2 for these groups.
    ''' </summary>
    Dim skList() As String        '格納用配列
    Dim skList2() As String '配列

    Dim biList() As String        '格納用配列
    Dim biList2() As String '配列

    Dim otList() As String        '格納用配列
    Dim otList2() As String '配列

    ''' <summary>
    ''' None of the arrays is Shared, so each open instance of the form has its own copies. All of
    ''' that instance's methods see the same contents.
    ''' </summary>
    Dim dkList() As String        '格納用配列
    Dim dkList2() As String '配列
End Class
