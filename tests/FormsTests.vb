' The forms whose designer code reads their resources can be made and shown.
Public Class FormsTests

    <Fact>
    Public Sub FormsWithResourcesOpen()
        Dim main = StartMain()
        Dim forms = {GetType(PRIVIVEX.Form_Bihin), GetType(PRIVIVEX.Form_Car), GetType(PRIVIVEX.Form_Genba_Mst),
                     GetType(PRIVIVEX.Form_N_Genba_Sel), GetType(PRIVIVEX.Form_SYAIN), GetType(PRIVIVEX.Form_Tantou),
                     GetType(PRIVIVEX.Form_TorihikiSaki), GetType(PRIVIVEX.Form_N_Torihiki_Sel),
                     GetType(PRIVIVEX.Form_Seikyu_Print), GetType(PRIVIVEX.Form_Sya_Meisai_Print1)}
        ' What the billing and staff screens set before they open the two print forms.
        PRIVIVEX.Module_PRIVIVEX.sPri_Tori = "T1" : PRIVIVEX.Module_PRIVIVEX.S_Mei_Code = "S1"
        PRIVIVEX.Module_PRIVIVEX.sPri_DayS = "2026/01/01" : PRIVIVEX.Module_PRIVIVEX.sPri_DayE = "2026/01/31"
        PRIVIVEX.Module_PRIVIVEX.S_Mei_Day_S = "2026/01/01" : PRIVIVEX.Module_PRIVIVEX.S_Mei_Day_E = "2026/01/31"
        UI(Sub()
               Assert.True(main.Visible)
               For Each type In forms
                   Using form = CType(Activator.CreateInstance(type), Form)
                       form.Show()
                       Assert.True(form.Visible, type.Name)
                   End Using
               Next
               ' Form_Main makes the schedule detail when it starts; its loading is a job of its own.
               Assert.False(main.MDIChild_N_Sub.IsDisposed)
           End Sub)
    End Sub

End Class
