<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 損害保険管理
    Inherits System.Windows.Forms.Form

End Class
