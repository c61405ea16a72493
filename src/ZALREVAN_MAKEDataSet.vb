Partial Class ZALREVAN_MAKEDataSet
    Partial Public Class SYOHINDataTable

    End Class

End Class
