Partial Public Class CrystalReport_Seikyu

End Class
