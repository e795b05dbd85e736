Partial Public Class OPDDataSet
    Partial Class AbookDataTable

    End Class

End Class
