Imports System.Data.SqlClient
Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Car
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is Nothing until the other part of the class assigns it, so any code that uses it must
    ''' check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because the field is declared WithEvents, any method that names it in a Handles clause is
    ''' attached to whichever Button the field holds; assigning a different Button moves those
    ''' handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button_Y_Day_Set As System.Windows.Forms.Button
    ''' <summary>
    ''' A DateTimePicker's Value is never Nothing and stays between its MinDate and MaxDate, so code
    ''' reading it gets a date even if the user has not touched the control; setting Value outside
    ''' that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DateTimePicker_K_ST As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' When no item is chosen the ComboBox reports SelectedIndex -1 and SelectedItem Nothing, so
    ''' code reading the selection from this field or the next one has to handle that case before
    ''' using the value.
    ''' </summary>
    Friend WithEvents ComboBox_Y_Simebi As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Y_Month As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The columns from here to END_STATE are Friend, so other classes in the same assembly can
    ''' reach them by name; renaming or removing one breaks those references as well as any Handles
    ''' clause in this class that names it.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARCODEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HISTORYFLGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIVISIONFLGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARTYPEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARNAMEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARNODataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SETDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYYOUBIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYDAYCLASSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewCheckBoxColumn shows each cell value as a check box, so the value a cell holds
    ''' is read as a Boolean or check state; switching this column to a text column, or the reverse,
    ''' changes the kind of value that code reading these cells gets back.
    ''' </summary>
    Friend WithEvents SYYOTEIFLG1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SYDAYBIKOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTIMESTARTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTIMEENDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKINAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBANAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NITEICODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NTORIHIKICODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGENBACODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This check box column and the next one sit among text columns, so values read from their
    ''' cells are check-state values rather than display text, unlike their neighbours.
    ''' </summary>
    Friend WithEvents KA_CAR_END_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents KA_CAR_SHIME_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents JITUTIMESTARTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JITUTIMEENDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JITUTIMEKYUKEIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHIKOKUTIMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZANGYOTIMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMONEYKAIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMONEYURIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMONEYKAIZanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMONEYURIZanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMONEYKAICikokuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMONEYURICikokuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' If a text column's ValueType is not String, text the user types that cannot be parsed to
    ''' that type raises the grid's DataError event rather than being stored in the cell.
    ''' </summary>
    Friend WithEvents C_JITU_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUKAIZanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUURIZanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUKAICikokuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUURICikokuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUAddNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUKAIAddDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CJITUURIAddDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' END_STATE is a text column, unlike the check box columns just before it, so its cells hold
    ''' whatever object is bound or typed and code reading them gets that value rather than a
    ''' Boolean.
    ''' </summary>
    Friend WithEvents END_STATE As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' As with the other button, this WithEvents field routes Click to any method whose Handles
    ''' clause names it, and a handler stays attached only while the field holds a control.
    ''' </summary>
    Friend WithEvents Button_Data_Chk As System.Windows.Forms.Button
    ''' <summary>
    ''' ope_mode is Private, unlike the Friend controls above, so only this class (in any of its
    ''' partial files) can read or set it. As a String field it holds Nothing until it is first
    ''' assigned, so comparisons against it must allow for that.
    ''' </summary>
    Private ope_mode As String
End Class
