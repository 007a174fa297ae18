Partial Class xlic10DataSet
    Partial Class tblCountDataTable

    End Class
End Class
