' TEMPORARY placeholders so that the compiler reaches method bodies: the helper that writes these classes deletes this file.
Public Class Form_Msg : Inherits Form : End Class
Public Class Form_SqlTest : Inherits Form : End Class
Public Class AboutBox : Inherits Form : End Class
Public Class CrystalReport_Seikyu : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class CrystalReport_Sya_Meisai1 : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportClass : Inherits System.ComponentModel.Component : End Class
    Public Class Section : End Class
End Namespace
Namespace Global.CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer : Inherits Control : End Class
End Namespace
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm : Inherits System.ComponentModel.Component : End Class
End Namespace
