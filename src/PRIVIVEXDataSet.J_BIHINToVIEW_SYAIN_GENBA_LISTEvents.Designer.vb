Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub J_BIHINRowChangeEventHandler(ByVal sender As Object, ByVal e As J_BIHINRowChangeEvent)
    
    Public Delegate Sub J_BIHIN_MOVERowChangeEventHandler(ByVal sender As Object, ByVal e As J_BIHIN_MOVERowChangeEvent)
    
    Public Delegate Sub N_BUAIRowChangeEventHandler(ByVal sender As Object, ByVal e As N_BUAIRowChangeEvent)
    
    Public Delegate Sub N_OTHERRowChangeEventHandler(ByVal sender As Object, ByVal e As N_OTHERRowChangeEvent)
    
    Public Delegate Sub VIEW_NITEI_ALL_LISTRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_NITEI_ALL_LISTRowChangeEvent)
    
    Public Delegate Sub N_SEIKYURowChangeEventHandler(ByVal sender As Object, ByVal e As N_SEIKYURowChangeEvent)
    
    Public Delegate Sub N_SYOHINRowChangeEventHandler(ByVal sender As Object, ByVal e As N_SYOHINRowChangeEvent)
    
    Public Delegate Sub ZALREVAN_SYSTEMRowChangeEventHandler(ByVal sender As Object, ByVal e As ZALREVAN_SYSTEMRowChangeEvent)
    
    Public Delegate Sub VIEW_NITEI_CAR_LISTRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_NITEI_CAR_LISTRowChangeEvent)
    
    Public Delegate Sub N_SITAUKERowChangeEventHandler(ByVal sender As Object, ByVal e As N_SITAUKERowChangeEvent)
    
    Public Delegate Sub T_GENBA_SYOHINRowChangeEventHandler(ByVal sender As Object, ByVal e As T_GENBA_SYOHINRowChangeEvent)
    
    Public Delegate Sub DM_TMPRowChangeEventHandler(ByVal sender As Object, ByVal e As DM_TMPRowChangeEvent)
    
    Public Delegate Sub N_MEISAIRowChangeEventHandler(ByVal sender As Object, ByVal e As N_MEISAIRowChangeEvent)
    
    Public Delegate Sub VIEW_CAR_GENBA_LISTRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_CAR_GENBA_LISTRowChangeEvent)
    
    Public Delegate Sub BPS_GROUPRowChangeEventHandler(ByVal sender As Object, ByVal e As BPS_GROUPRowChangeEvent)
    
    Public Delegate Sub BPS_PURURowChangeEventHandler(ByVal sender As Object, ByVal e As BPS_PURURowChangeEvent)
    
    Public Delegate Sub BPS_USERRowChangeEventHandler(ByVal sender As Object, ByVal e As BPS_USERRowChangeEvent)
    
    Public Delegate Sub J_CARRowChangeEventHandler(ByVal sender As Object, ByVal e As J_CARRowChangeEvent)
    
    Public Delegate Sub J_CAR_YOTEIRowChangeEventHandler(ByVal sender As Object, ByVal e As J_CAR_YOTEIRowChangeEvent)
    
    Public Delegate Sub J_DAY_KUBUN_MSTRowChangeEventHandler(ByVal sender As Object, ByVal e As J_DAY_KUBUN_MSTRowChangeEvent)
    
    Public Delegate Sub J_KAISYARowChangeEventHandler(ByVal sender As Object, ByVal e As J_KAISYARowChangeEvent)
    
    Public Delegate Sub J_STATUS_MSTRowChangeEventHandler(ByVal sender As Object, ByVal e As J_STATUS_MSTRowChangeEvent)
    
    Public Delegate Sub J_SYAINRowChangeEventHandler(ByVal sender As Object, ByVal e As J_SYAINRowChangeEvent)
    
    Public Delegate Sub J_SYAIN_STATUSRowChangeEventHandler(ByVal sender As Object, ByVal e As J_SYAIN_STATUSRowChangeEvent)
    
    Public Delegate Sub J_SYAIN_YOTEIRowChangeEventHandler(ByVal sender As Object, ByVal e As J_SYAIN_YOTEIRowChangeEvent)
    
    Public Delegate Sub J_SYOHIN_MSTRowChangeEventHandler(ByVal sender As Object, ByVal e As J_SYOHIN_MSTRowChangeEvent)
    
    Public Delegate Sub J_SYOHIN_USERowChangeEventHandler(ByVal sender As Object, ByVal e As J_SYOHIN_USERowChangeEvent)
    
    Public Delegate Sub NITEI_MSTRowChangeEventHandler(ByVal sender As Object, ByVal e As NITEI_MSTRowChangeEvent)
    
    Public Delegate Sub T_GENBARowChangeEventHandler(ByVal sender As Object, ByVal e As T_GENBARowChangeEvent)
    
    Public Delegate Sub T_GENBA_YOTEI_SRowChangeEventHandler(ByVal sender As Object, ByVal e As T_GENBA_YOTEI_SRowChangeEvent)
    
    Public Delegate Sub T_KAISYARowChangeEventHandler(ByVal sender As Object, ByVal e As T_KAISYARowChangeEvent)
    
    Public Delegate Sub T_TANTOURowChangeEventHandler(ByVal sender As Object, ByVal e As T_TANTOURowChangeEvent)
    
    Public Delegate Sub VIEW_GENBA_TANTOURowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_GENBA_TANTOURowChangeEvent)
    
    Public Delegate Sub VIEW_GENBA_YOTEIRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_GENBA_YOTEIRowChangeEvent)
    
    Public Delegate Sub VIEW_NITEI_NAMERowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_NITEI_NAMERowChangeEvent)
    
    Public Delegate Sub VIEW_NITEI_SYAIN_LISTRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_NITEI_SYAIN_LISTRowChangeEvent)
    
    Public Delegate Sub VIEW_SYAIN_GENBA_LISTRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_SYAIN_GENBA_LISTRowChangeEvent)
    
    Public Delegate Sub VIEW_SYAIN_STRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_SYAIN_STRowChangeEvent)
    
    Public Delegate Sub VIEW_SYAIN_YOTEIRowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW_SYAIN_YOTEIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class J_BIHINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As J_BIHINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As J_BIHINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As J_BIHINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class J_BIHIN_MOVERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As J_BIHIN_MOVERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As J_BIHIN_MOVERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As J_BIHIN_MOVERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class N_BUAIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As N_BUAIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As N_BUAIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As N_BUAIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class N_OTHERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As N_OTHERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As N_OTHERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As N_OTHERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VIEW_NITEI_ALL_LISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIEW_NITEI_ALL_LISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As VIEW_NITEI_ALL_LISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As VIEW_NITEI_ALL_LISTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class N_SEIKYURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As N_SEIKYURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As N_SEIKYURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As N_SEIKYURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class N_SYOHINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As N_SYOHINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As N_SYOHINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As N_SYOHINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ZALREVAN_SYSTEMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ZALREVAN_SYSTEMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ZALREVAN_SYSTEMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ZALREVAN_SYSTEMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VIEW_NITEI_CAR_LISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIEW_NITEI_CAR_LISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As VIEW_NITEI_CAR_LISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As VIEW_NITEI_CAR_LISTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class N_SITAUKERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As N_SITAUKERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As N_SITAUKERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As N_SITAUKERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class T_GENBA_SYOHINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_GENBA_SYOHINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As T_GENBA_SYOHINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As T_GENBA_SYOHINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DM_TMPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DM_TMPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As DM_TMPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As DM_TMPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class N_MEISAIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As N_MEISAIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As N_MEISAIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As N_MEISAIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VIEW_CAR_GENBA_LISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIEW_CAR_GENBA_LISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As VIEW_CAR_GENBA_LISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As VIEW_CAR_GENBA_LISTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VIEW_SYAIN_GENBA_LISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIEW_SYAIN_GENBA_LISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As VIEW_SYAIN_GENBA_LISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As VIEW_SYAIN_GENBA_LISTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
