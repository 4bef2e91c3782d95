Public Class 入金管理情報

End Class
