Partial Public Class CrystalReport_Sya_Meisai1

End Class
