Partial Public Class ds740_026
End Class
