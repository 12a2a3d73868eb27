Public Class Dialog3評価版

End Class
