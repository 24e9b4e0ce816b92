Partial Class ChillerDataSet
    Partial Public Class tbl_FattoriConverisoneOlioDataTable

    End Class

End Class
