Partial Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

End Class
