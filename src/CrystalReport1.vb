Partial Public Class CrystalReport1

End Class
