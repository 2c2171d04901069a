Partial Class CompanyDataSet

End Class
