Partial Class Frm_Cadastro_Barramento
    Inherits System.Windows.Forms.Form

End Class
