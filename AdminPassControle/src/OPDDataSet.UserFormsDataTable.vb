Partial Class OPDDataSet

    Partial Class UserFormsDataTable

    End Class

End Class
