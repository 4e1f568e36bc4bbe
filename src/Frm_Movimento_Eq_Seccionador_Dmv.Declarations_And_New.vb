' Holds the starting state of the movement form and fills it from the caller's parameters. The
' constructor runs the designer setup first. When a parameters object is passed, it copies the
' movement date and rule into fields and the order sequence, protocol and subprotocol into text
' boxes. It then adds a project title to the caption. Initialize_Value_Default puts default values
' into four type and reason text boxes.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Suporte
Imports Falcon_Sys.Clas_ADO
Imports Falcon_Sys.Clas_DAO
Imports Falcon_Dic
Imports Falcon_Dic.Clas_PNT_MOVIMENT_CLAS
Imports Falcon_Dic.Clas_Global_Module
Partial Public Class Frm_Movimento_Eq_Seccionador_Dmv
    Inherits System.Windows.Forms.Form

#Region "Proprietario New"
#End Region
#Region "Posicao_Eq_Seccionador New"
#End Region
#Region "Situacao_Eq_Seccionador New"
#End Region

#Region "Variaveis"
    ''' <summary>
    ''' Stays Date.MinValue when the form is built without parameters.
    ''' </summary>
    Dim idte_moviment As Date = Date.MinValue
    Private idbl_Ctrl_Ids As Double = 0
    Dim ibln_control_search As Boolean = True
    Private istr_aux_search As String = String.Empty
    Dim istr_type_mov_eq As String = String.Empty
#End Region
#Region "Construtor"
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Chamada necessária ao Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            ' The fields and text boxes are set only when parameters are passed; with Nothing they
            ' keep their declared defaults.
            icls_Parameters_Forms = Parameters_Forms
            idte_moviment = Parameters_Forms.Dt_Movimento
            istr_type_mov_eq = Parameters_Forms.Rule_Mov
            Txt_Sequencia_Os.Text = Parameters_Forms.Id_Sequencia_Os
            Txt_Id_Os_Comercial.Text = Parameters_Forms.Protocol
            Txt_Id_Sub_Os_Comercial.Text = Parameters_Forms.SubProtocol
        End If

        ' The title suffix comes from icls_Parameters_Forms, which this constructor sets only when
        ' parameters are passed.
        Text = Text + Get_Title_Project_In_Form(icls_Parameters_Forms)
    End Sub
#End Region
    Private Sub Initialize_Value_Default()
        ' Each call finds the control's default through its own Name on this form, so renaming a
        ' text box changes that lookup.
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Pnt_Movimento, _
                                          Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pnt_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Pnt_Mov_Clas, _
                                          Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pnt_Mov_Clas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Pnt_Causas, _
                                          Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pnt_Causas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Fill_Fields_Value_Default(Txt_Id_Tipo_Motivo_Movimento, _
                                          Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Motivo_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")
    End Sub
End Class
