Public Class 損害保険管理

End Class
