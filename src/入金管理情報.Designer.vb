<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入金管理情報
    Inherits System.Windows.Forms.Form

End Class
