Partial Class Quarinor_mainDataSet1

End Class
