Imports Falcon_Dic
Imports Falcon_Sys

Partial Public Class Frm_Cadastro_Clientes_Pendentes
    Inherits Form

#Region "Rotinas Solicitadas Popup Menu"

    ''' <summary>
    ''' Backticks are stripped only when matching this form's controls to the sub-table; the shared
    ''' search still receives Table_Name unchanged.
    ''' </summary>
    Public Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        '/// ROTINA PADRÃO ÚNICA CHAMADA EM TODAS AS TELAS
        Mod_Query.Search_Sub_Table_Default(Id,
                                       Table_Name,
                                       Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True),
                                       "",
                                       Clas_Objetos.CO_Navigate_Broad)

        '//O período digitado traz também as suas datas, com que o Localizar valida a data
        If Table_Name.Replace("`", "") = Clas_Objetos.CO_Table_Pat Then Mod_Query.Set_Pat_Period(Me, Id, True, False)

    End Sub

#End Region


End Class
