Partial Class DatabaseDataSet7
End Class
