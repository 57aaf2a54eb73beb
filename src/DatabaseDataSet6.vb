Partial Class DatabaseDataSet6
End Class
