'//Clas_Forms: parâmetros que uma janela passa à janela que abre (Mod_Forms, ModChamaForm e as telas).
Public Class Clas_Forms

    '//Parâmetros de abertura de uma janela: registro a exibir, critério do dono, métodos de retorno do dono
    '//(chamados por nome) e os dados de projeto, patrimônio e movimentação que a janela aberta herda.
    Public Class Call_Forms

        Public Property Id As Double
        Public Property Criterion_Owner As String = String.Empty
        Public Property Method_Exclude_Form_List As String = String.Empty
        Public Property Method_Add_Form_List As String = String.Empty
        Public Property Rule_Alias As String = String.Empty
        Public Property Rule_Mov As String = String.Empty
        Public Property Table_Name As String = String.Empty
        Public Property Id_Aux As Double
        Public Property Value_Aux As Boolean
        Public Property Id_Project As Double
        Public Property Sg_Project As String = String.Empty
        Public Property Ds_Project As String = String.Empty
        Public Property Id_Tipo_Prj_Movto_Item As Double
        Public Property Sg_Tipo_Prj_Movto_Item As String = String.Empty
        Public Property Ds_Tipo_Prj_Movto_Item As String = String.Empty
        Public Property Id_Pat As Object = 0
        Public Property Ds_Pat As String = String.Empty
        Public Property Dt_Pat_Start As Date
        Public Property Dt_Pat_Finish As Date
        Public Property Id_Pat_Det As Integer
        Public Property Id_Pat_Det_Old As Integer
        Public Property Id_Ordem As Double
        Public Property Id_Old As Object = 0
        Public Property Dt_Movimento As Date
        Public Property Id_Sequencia_Os As Object = 0
        Public Property Id_Sub_Sequencia_Os As Object = 0
        Public Property Protocol As Object = 0
        Public Property SubProtocol As Object = 0
        Public Property Id_Saida_Almox As Double
        Public Property Ds_Saida_Almox As String = String.Empty
        Public Property Id_Situation_Table As Object = 0
        Public Property Id_Position_Table As String = String.Empty
        Public Property Id_Region As Object = 0
        Public Property Sg_Region As String = String.Empty
        Public Property Ds_Region As String = String.Empty
        Public Property Id_Un_Consumer As Object = 0
        Public Property Ds_Un_Consumer As String = String.Empty
        Public Property Identifier_Zone As String = String.Empty
        Public Property Identifier_Book As String = String.Empty
        Public Property Identifier_Account As String = String.Empty
        Public Property Id_Clients_Pending As Double
        Public Property Client_New As Boolean
        Public Property New_Connection As Boolean
        Public Property Dt_Conection As Date
        Public Property Dt_New_Conection As Date
        Public Property Id_Class_Comercial As String = String.Empty
        Public Property Ds_Class_Comercial As String = String.Empty
        Public Property Id_Class_Comercial_Sub As String = String.Empty
        Public Property Ds_Class_Comercial_Sub As String = String.Empty
        Public Property Change_Eq_Meterage As Boolean
        Public Property Id_Eq_Meterage_Old As Long
        Public Property Sg_Eq_Meterage_Old As String = String.Empty
        Public Property Ds_Eq_Meterage_Old As String = String.Empty
        Public Property Id_Eq_Meterage_New As Double
        Public Property Sg_Eq_Meterage_New As String = String.Empty
        Public Property Ds_Eq_Meterage_New As String = String.Empty
        Public Property Id_Type_Default_Meterage As Object = 0
        Public Property Sg_Type_Default_Meterage As String = String.Empty
        Public Property Ds_Type_Default_Meterage As String = String.Empty
        Public Property Change_Call_Extension As Boolean
        Public Property Id_Call_Extension_Old As Object = 0
        Public Property Sg_Call_Extension_Old As String = String.Empty
        Public Property Ds_Call_Extension_Old As String = String.Empty
        Public Property Id_Call_Extension_New As Integer
        Public Property Sg_Call_Extension_New As String = String.Empty
        Public Property Ds_Call_Extension_New As String = String.Empty
        Public Property Coodernada_xy As String()
        Public Property Id_Un_Disconnector As Object = 0
        Public Property In_Un_Disconnector As String = String.Empty
        Public Property Ds_Un_Disconnector As String = String.Empty
        Public Property Id_Un_Transformador As Object = 0
        Public Property In_Un_Transformador As String = String.Empty
        Public Property Ds_Un_Transformador As String = String.Empty

    End Class

End Class
