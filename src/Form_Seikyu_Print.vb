' On load, the form takes the billing selection and date range held in sPri_Tori, sPri_DayS,
' sPri_DayE and sPri_Gen, and fills N_SEIKYU with the matching rows. It copies the rows exposed by
' BindingSource_SEIKYU into a detached table. That table, the jData_ values and the totals shown
' on MDIChild_Seikyu feed a Crystal report shown in the viewer. Visibility changes call WIN_LOAD
' or WIN_SAVE and keep the main toolbar button in step, and closing releases the report.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Form_Seikyu_Print
    'Form_Seikyu_Print----Form'
    '[機能] 請求書印刷
    '       DATAGRIDVIEWの値を新たなテーブルにインポートしクリスタルレポートに引き渡し
    Private Sub Form_Seikyu_Print_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            WIN_LOAD(Me)
            Form_Main.ToolStripButton_Seikyu.Checked = True
        Else
            WIN_SAVE(Me)
            Form_Main.ToolStripButton_Seikyu.Checked = False
        End If
    End Sub
    Private Sub Form_Seikyu_Print_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' TryCast yields Nothing when no report was assigned, as when Load closed the form early.
        Dim rpt As ReportDocument = TryCast(Me.CrystalReportViewer1.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            ' The viewer is detached before the report is closed so it no longer points at a
            ' disposed document.
            Me.CrystalReportViewer1.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub

    Private Sub Form_Seikyu_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty selection closes the form before any query runs.
        If sPri_Tori = "" Then   '空白時リターン
            MsgBox("印刷明細が選択されていません。")
            Me.Close()
            Exit Sub
        End If
        If Not IsDate(sPri_DayS) Or Not IsDate(sPri_DayE) Then
            MsgBox("日付設定が不備です！")
            Me.Close()
            Exit Sub
        End If

        '印刷対象の移し換え
        Me.TableAdapter_N_SEIKYU.FillBy_DDTG(Me.PriviVexDataSet1.N_SEIKYU, sPri_DayS, sPri_DayE, sPri_Tori, sPri_Gen)

        Dim dts As DataTable
        ' Clone copies only the schema, so dts starts empty and gets exactly the imported rows.
        dts = Me.PriviVexDataSet1.N_SEIKYU.Clone
        With Me.BindingSource_SEIKYU
            Dim i As Integer
            ' Rows follow the BindingSource's order, and a count of zero gives an empty report.
            For i = 0 To .Count - 1
                dts.ImportRow(.Item(i).Row)  ' データのコピー
            Next
        End With

        ' Called before the jData_ values are read as report parameters below.
        Call Jisya_Data_Set()

        Dim cr As New CrystalReport_Seikyu
        cr.SetDataSource(dts)
        cr.SetParameterValue("Para_Kaisya", jData_kaisya)
        cr.SetParameterValue("Para_Kaisya_Adl1", jData_Adl1)
        cr.SetParameterValue("Para_Kaisya_Adl2", jData_Adl2)
        cr.SetParameterValue("Para_Tel", jData_Tel)                 ' 電話番号
        cr.SetParameterValue("Para_Fax", jData_Fax)                 ' FAX番号
        cr.SetParameterValue("Para_FURIKOMI1", jData_FURIKOMI1)                 ' 振込先
        cr.SetParameterValue("Para_FURIKOMI2", jData_FURIKOMI2)                 ' 振込先
        cr.SetParameterValue("Para_FURIKOMI3", jData_FURIKOMI3)                 ' 振込先
        cr.SetParameterValue("Para_FURIKOMI4", jData_FURIKOMI4)                 ' 振込先
        cr.SetParameterValue("Para_FURIKOMI5", jData_FURIKOMI5)                 ' 振込先
        cr.SetParameterValue("Para_FURIKOMI6", jData_FURIKOMI6)                 ' 振込先
        ' The totals are taken as text from the other form, not recomputed from dts.
        cr.SetParameterValue("Para_Kei", Form_Main.MDIChild_Seikyu.TextBox_Kei.Text)      ' 計
        cr.SetParameterValue("Para_Syouhi", Form_Main.MDIChild_Seikyu.TextBox_Zei.Text)      ' 消費税
        cr.SetParameterValue("Para_Goukei", Form_Main.MDIChild_Seikyu.TextBox_Goukei.Text)      ' 合計
        Me.CrystalReportViewer1.ReportSource = cr

    End Sub

    Private Sub Button_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This prints an image of the form's client area, not the report itself.
        Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

End Class
