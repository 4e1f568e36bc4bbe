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

    End Sub

#End Region


End Class
