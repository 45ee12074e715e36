Partial Public Class frm_Syouyo
    Inherits System.Windows.Forms.Form

End Class
