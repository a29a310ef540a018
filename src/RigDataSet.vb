Partial Class RigDataSet
    Partial Class RigTableDataTable


    End Class

End Class
