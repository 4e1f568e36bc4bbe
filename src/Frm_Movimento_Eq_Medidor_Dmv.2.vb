Partial Public Class Frm_Movimento_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

End Class
