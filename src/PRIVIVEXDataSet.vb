Partial Class PRIVIVEXDataSet
    Partial Class J_BIHIN_MOVEDataTable

    End Class

End Class
