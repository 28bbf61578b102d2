Partial Public Class DataSet_Gold
End Class
