Partial Class Frm_Movimento_Trecho_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

End Class
