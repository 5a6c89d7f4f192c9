Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form

End Class
