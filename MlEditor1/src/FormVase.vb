Partial Public Class FormVase

End Class
