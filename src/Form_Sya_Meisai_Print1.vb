Public Class Form_Sya_Meisai_Print1

    Private m_Report As CrystalReport_Sya_Meisai1

    Private Sub Form_Sya_Meisai_Print1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If any of the three shared selection values is empty, loading stops after the message
        ' and the viewer is left with no report source.
        If S_Mei_Code = "" Or S_Mei_Day_S = "" Or S_Mei_Day_E = "" Then
            MsgBox("印刷のステータス設定エラー")
            Exit Sub
        End If

        Me.TableAdapter_MEISAI.FillBy_mCode_DayDay(Me.PriviVexDataSet1.N_MEISAI, S_Mei_Code, S_Mei_Day_S, S_Mei_Day_E)

        ' Clone copies only the table's schema, so the report receives a separate table holding
        ' just the rows reachable through BindingSource_MEISAI.
        Dim dt As DataTable = PriviVexDataSet1.N_MEISAI.Clone()
        For i As Integer = 0 To BindingSource_MEISAI.Count - 1
            dt.ImportRow(BindingSource_MEISAI.Item(i).Row)
        Next

        '事業所情報の作成------------------------------------------------
        Call Jisya_Data_Set()
        '--------------------------------------------- -----------------

        Dim d_cray As New CrystalReport_Sya_Meisai1 'レポート名を設定してください
        ' The report is kept in the field so FormClosed can release it.
        m_Report = d_cray
        d_cray.SetDataSource(dt)

        ' クリスタルレポートのパラメーター値として渡す
        d_cray.SetParameterValue("Para_Kaisya", jData_kaisya)
        d_cray.SetParameterValue("Para_Kaisya_Adl1", jData_Adl1)
        d_cray.SetParameterValue("Para_Kaisya_Adl2", jData_Adl2)

        d_cray.SetParameterValue("Para_Tel", jData_Tel)
        d_cray.SetParameterValue("Para_Fax", jData_Fax)


        ' This value is read from the other form's text box once at load, so later edits there do
        ' not change this report.
        d_cray.SetParameterValue("Para_Kei", Form_Main.MDIChildSyain.TextBox_Mei_Kei.Text)

        Me.CrystalReportViewer1.ReportSource = d_cray

    End Sub

    Private Sub Form_Sya_Meisai_Print1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If m_Report IsNot Nothing Then
            ' The viewer is detached before the report is closed and disposed, and clearing the
            ' field makes a second call do nothing.
            Me.CrystalReportViewer1.ReportSource = Nothing
            m_Report.Close()
            m_Report.Dispose()
            m_Report = Nothing
        End If
    End Sub

End Class
