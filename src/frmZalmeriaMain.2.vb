Partial Public Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

End Class
