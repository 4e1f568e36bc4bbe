''' <summary>
''' Controls and layout of this form are declared in its Designer partial class.
''' </summary>
Partial Public Class frm_Importa_Dados

End Class
