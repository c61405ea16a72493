Public Class StartTests

    ' The main window starts on the database files that the build makes, opens the database, reads the system row
    ' and records the share-key ID and the install day on the first start.
    <Fact>
    Public Sub MainWindowStartsAndRecordsTheFirstStart()
        Dim main = StartMain()
        Dim title = UI(Function() main.Text)
        Assert.Equal("ばんわり番長　[" & PRIVIVEX.Module_PRIVIVEX.PG_Ver & " - " & PRIVIVEX.Module_PRIVIVEX.DB_Ver & "]", title)
        Assert.False(String.IsNullOrEmpty(PRIVIVEX.Module_PRIVIVEX.DB_Ver))
        Assert.True(UI(Function() main.MenuStrip1.Visible AndAlso main.ToolStrip1.Visible))
        Dim row = Query("SELECT BAN_ID, BAN_INS_DAY FROM ZALREVAN_SYSTEM WHERE History_Flg='0'").Rows(0)
        Assert.Matches("^\d{4}-\d{4}-\d{4}-\d{4}$", CStr(row("BAN_ID")))
        Assert.Equal(Now.ToString("yyyy/MM/dd"), CStr(row("BAN_INS_DAY")))
        Assert.Equal("OK", PRIVIVEX.Module_PRIVIVEX.BAN_Use_FLG)
        Assert.Empty(Messages)
    End Sub

End Class
