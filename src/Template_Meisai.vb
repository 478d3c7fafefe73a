Partial Public Class Template_Meisai

End Class
