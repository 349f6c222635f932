Partial Class msPBdbDataSet
End Class
