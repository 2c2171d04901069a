Partial Class PrinterSetupDataSet
    Partial Class PrinterSetupDataTable

    End Class

End Class
