Partial Class Frm_Cadastro_Eq_Seccionador
    Inherits System.Windows.Forms.Form

End Class
