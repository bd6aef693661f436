Partial Class DataSet1

    Partial Class DSDSDataTable
    End Class

    Partial Class DSDDDataTable
    End Class

End Class
