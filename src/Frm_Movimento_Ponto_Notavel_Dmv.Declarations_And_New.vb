' Builds the form, then copies an optional parameter object into the movement-date and
' movement-rule fields and into the OS sequence, protocol and subprotocol text boxes.
' Initialize_Value_Default fills the three point-type text boxes with default values.
Partial Public Class Frm_Movimento_Ponto_Notavel_Dmv
    Inherits System.Windows.Forms.Form

#Region "Fields"

    ''' <summary>
    ''' Keeps the zero time literal unless the constructor receives parameters.
    ''' </summary>
    Private idte_Moviment As Date = #00:00:00#
    Private idte_os_conclusion As Date = #00:00:00#
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True
    Private istr_aux_search As String = String.Empty
    Private istr_type_mov_eq As String = String.Empty

#End Region

#Region "Constructor"

    ''' <summary>
    ''' When Parameters_Forms is Nothing, only the designer controls are built and every field keeps
    ''' its declared default.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then

            '======== PARÂMETROS DE ENTRADA
            icls_Parameters_Forms = Parameters_Forms

            '======== PEGA VALORES
            idte_Moviment = Parameters_Forms.Dt_Movimento
            istr_type_mov_eq = Parameters_Forms.Rule_Mov
            Me.Txt_Sequencia_Os.Text = Parameters_Forms.Id_Sequencia_Os
            Me.Txt_Id_Os_Comercial.Text = Parameters_Forms.Protocol
            Me.Txt_Id_Sub_Os_Comercial.Text = Parameters_Forms.SubProtocol

        End If

    End Sub

#End Region

#Region "Methods"

    Private Sub Initialize_Value_Default()
        ' Each call looks up the sub-table field settings for the control by its name and fills
        ' that text box with its default value.
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Movimento, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Mov_Clas, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Causas, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Causas.Name, True, "", True, True, False, False, ""), Nothing, "")
    End Sub

#End Region

End Class
