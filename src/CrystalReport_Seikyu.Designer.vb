<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrystalReport_Seikyu
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    'メモ: 以下のプロシージャは Crystal Reports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Public WithEvents ReportHeaderSection1 As CrystalDecisions.CrystalReports.Engine.Section
    Public WithEvents PageHeaderSection1 As CrystalDecisions.CrystalReports.Engine.Section
    Public WithEvents DetailSection1 As CrystalDecisions.CrystalReports.Engine.Section
    Public WithEvents PageFooterSection1 As CrystalDecisions.CrystalReports.Engine.Section
    Public WithEvents ReportFooterSection1 As CrystalDecisions.CrystalReports.Engine.Section
End Class
