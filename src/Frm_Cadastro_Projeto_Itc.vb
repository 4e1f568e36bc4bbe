''' <summary>
''' Controls, layout and disposal come from the designer-generated partial class.
''' </summary>
Partial Public Class Frm_Cadastro_Projeto_Itc

End Class
