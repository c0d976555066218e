Partial Class configDataSet


    Partial Class FLAGDataTable

    End Class

End Class
