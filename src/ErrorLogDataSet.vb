Partial Class ErrorLogDataSet
End Class
