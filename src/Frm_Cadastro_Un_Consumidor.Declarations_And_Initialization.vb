' Provides the edit form for a consumer-unit record, split across partial files. The constructor
' builds the backtick-quoted table name from the form name and keeps a "vw_" view name only when
' that view exists. Initialize_Controls then builds the field list from the view, or from the
' table when there is no view. The caller's Call_Forms parameters are kept in
' icls_Parameters_Forms, and a positive Id is held in idbl_Ctrl_Ids. Load uses both to locate the
' record and, when the owner is a pending-clients form, to set the meter, extension and date
' controls for a new client, an extension change or a meter swap.
Imports Falcon_Dic.Clas_Objetos
Imports FD = Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Procedimentos Construtor e Destruidor da Classe de Forms.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As FD.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with its backticks stripped and "vw_" put in front, so a
        ' table name `abc` gives `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' The view name is cleared when the view does not exist, so Initialize_Controls falls back
        ' to the table name.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' With no parameters passed, icls_Parameters_Forms keeps the instance created by its field
        ' initializer, so Load can read its members without a null check.
        If Not IsNothing(Parameters_Forms) Then
            Me.icls_Parameters_Forms = Parameters_Forms
            ' Only a positive Id is kept in idbl_Ctrl_Ids, and Load then uses it to locate the
            ' record.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                ' An empty string is passed when Criterion_Owner is Nothing.
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
                Me.Update()
                'Correção em 01/04/2023
                'Corrige bug eq. medidor dupicando na lista dos desvinculados.
                If IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) > 0 AndAlso _
                        Parameters_Forms.Id_Eq_Meterage_New > 0 Then
                    ' A non-numeric meter field counts as 0. When the shown meter differs from the
                    ' new meter and this is a new connection, the shown meter is written back to
                    ' the parameters as the old meter.
                    If Not IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) = Parameters_Forms.Id_Eq_Meterage_New Then
                        If Parameters_Forms.New_Connection Then
                            Parameters_Forms.Id_Eq_Meterage_Old = IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)
                        End If
                    End If
                End If
            End If
        End If

        ' Field lists and decimal formats are prepared before the constructor returns, so they are
        ' set when Load runs.
        Initialize_Controls()
    End Sub

#Region "Variaveis Privadas"
    ''' <summary>
    ''' Holds the record id given by the caller; 0 means Load locates nothing.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Set in Load from the owner form, and it gates the whole pending-client branch there.
    ''' </summary>
    Private ibln_Form_Clients_Pending As Boolean = False
    Private ibln_Show_Message_Save As Boolean = True
    Private ilng_eq_medidor As Long = 0
    Private ilng_ramal_ligacao As Long = 0
    ''' <summary>
    ''' Set in Load, and true only when both the new and old meter ids are positive.
    ''' </summary>
    Private ibln_trocar_medidor As Boolean = False
    Private istr_zlc_ctrl As String = String.Empty
#End Region

    ''' <summary>
    ''' Holds the caller's parameters once the constructor has copied them in; until then it is a
    ''' default instance.
    ''' </summary>
    Private icls_Parameters_Forms As New FD.Call_Forms
    Private Sub Initialize_Controls()
        ' The view is preferred over the table when the constructor kept a view name. Backticks
        ' are removed before the lookup, and the resulting list is later passed to
        ' Set_Fields_Controls_Clients_Pending_To_Un_Consumidor in Load.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        ' Decimal formats come from the table name, not the view.
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Each lookup id field receives its default from its own sub-table settings, which
    ''' Get_Control_Fields_Sub_Tables finds by the control's name; the class field passes extra
    ''' optional arguments.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Grupo_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Grupo_Tensao.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Unidade_Consumidor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Unidade_Consumidor.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Classe, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe.Name, , String.Empty, , , True))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Sub, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Classe_Sub.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Grupo_Tarifario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Grupo_Tarifario.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Situacao_Un_Consumidor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Un_Consumidor.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Posicao_Un_Consumidor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Posicao_Un_Consumidor.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Tensao.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Un_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Transformador.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Posto_Horario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Posto_Horario.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Vip, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Vip.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Sistema_Atendimento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Sistema_Atendimento.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Padrao_Medicao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Padrao_Medicao.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Cep_Uf, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Uf.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Cep_Cidade, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Cidade.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Cep_Distrito, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Distrito.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Cep_Bairro, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Bairro.Name))
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Cep_Logradouro, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Cep_Logradouro.Name))

        ' Applies number formatting to the coordinate, angle and distance boxes.
        Mod_Head.Format_Number_Tag(Txt_D_Nox)
        Mod_Head.Format_Number_Tag(Txt_D_Noy)
        Mod_Head.Format_Number_Tag(Txt_D_Angulo)
        Mod_Head.Format_Number_Tag(Txt_F_Nox)
        Mod_Head.Format_Number_Tag(Txt_F_Noy)
        Mod_Head.Format_Number_Tag(Txt_T_Nox)
        Mod_Head.Format_Number_Tag(Txt_T_Noy)
        Mod_Head.Format_Number_Tag(Txt_T_Angulo)
        Mod_Head.Format_Number_Tag(Txt_Distancia)

        ' The two F coordinate boxes are left editable, and Load later checks their values to
        ' decide whether Txt_Id_Ponto_Notavel can be edited.
        Txt_F_Nox.ReadOnly = False
        Txt_F_Noy.ReadOnly = False
    End Sub
#Region "26/01/2024"
#Region "Herdado de Frm_Bra_Search_Basi"
#Region "Formulario"
    Private Sub Frm_Cadastro_Un_Consumidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form takes the owner's icon. When the owner's name contains the list-form prefix,
        ' the form is centred on the owner and then moved down 30 pixels.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Owner.Icon
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then Clas_Main.Center_Form_By_Owner(Me, Owner) : Me.Top = Me.Top + 30
        End If

        ' With no Criterion_Owner, the default registration buttons are applied; otherwise the id
        ' box is disabled.
        If IIf(IsNothing(icls_Parameters_Forms.Criterion_Owner), "", icls_Parameters_Forms.Criterion_Owner).Trim().Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If


        ' Loads the record given by the constructor, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

        Set_Enable_Clear_Address(Me)

        If Not Owner Is Nothing Then
            ' The pending-client setup below runs only for such owners. When there is no owner,
            ' none of the date controls are touched.
            Me.ibln_Form_Clients_Pending = Is_Form_Owner_Clients_Pending(Owner)

            If ibln_Form_Clients_Pending Then
                ' Repeats the constructor's old-meter check, this time after the record lookup
                ' above has run.
                If IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) > 0 AndAlso _
                    icls_Parameters_Forms.Id_Eq_Meterage_New > 0 Then
                    If Not IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0) = icls_Parameters_Forms.Id_Eq_Meterage_New Then
                        If icls_Parameters_Forms.New_Connection Then
                            icls_Parameters_Forms.Id_Eq_Meterage_Old = IIf(IsNumeric(Txt_Id_Eq_Medidor.Text), Txt_Id_Eq_Medidor.Text, 0)
                        End If
                    End If
                End If
                ' For example, new meter 12 and old meter 7 give True, while an old meter of 0
                ' gives False.
                Me.ibln_trocar_medidor = (icls_Parameters_Forms.Id_Eq_Meterage_New > 0 AndAlso icls_Parameters_Forms.Id_Eq_Meterage_Old > 0)

                ' For a new client, Novo is clicked to start a blank record. Fields are then
                ' copied from the pending-connection table or the pending-clients table, depending
                ' on New_Connection, and both dates take Dt_Conection and stay editable.
                If icls_Parameters_Forms.Client_New Then
                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    If icls_Parameters_Forms.New_Connection Then
                        Set_Fields_Controls_Clients_Pending_To_Un_Consumidor(Me, ICtrl_Fields_Control_Search, Clas_Objetos.CO_Table_Clientes_Pendentes_Ligacao, icls_Parameters_Forms.Id_Clients_Pending)
                    Else
                        Set_Fields_Controls_Clients_Pending_To_Un_Consumidor(Me, ICtrl_Fields_Control_Search, Clas_Objetos.CO_Table_Clientes_Pendentes, icls_Parameters_Forms.Id_Clients_Pending)
                    End If
                    ' The id is forced to 0 so the record is treated as new.
                    Txt_Id.Text = 0
                    Btn_Eq_Medidor_Dmv.Enabled = False

                    Dtp_Dt_Conexao.Value = icls_Parameters_Forms.Dt_Conection
                    Dtp_Dt_Ligacao.Value = icls_Parameters_Forms.Dt_Conection

                    Dtp_Dt_Conexao.Enabled = True
                    Dtp_Dt_Conexao.TabStop = True
                    Dtp_Dt_Ligacao.Enabled = True
                    Dtp_Dt_Ligacao.TabStop = True

                Else
                    ' For an existing client, the id comes from the constructor and the connection
                    ' date stays locked.
                    Txt_Id.Text = idbl_Ctrl_Ids
                    Dtp_Dt_Conexao.Enabled = False
                    Dtp_Dt_Conexao.TabStop = False

                    ' For an extension change, only the extension buttons stay active, and the
                    ' meter and removal buttons are disabled.
                    If icls_Parameters_Forms.Change_Call_Extension Then
                        Dtp_Dt_Ligacao.Enabled = False
                        Dtp_Dt_Ligacao.TabStop = False

                        Btn_Eq_Medidor_Dmv.Enabled = False
                        Btn_Eq_Medidor_Dmv.TabStop = False

                        Btn_Ramal_Ligacao_Dmv.Enabled = True
                        Btn_Ramal_Ligacao_Dmv.TabStop = True

                        Btn_Ramal_Ligacao_Desagrupa_Dmv.Enabled = True
                        Btn_Ramal_Ligacao_Desagrupa_Dmv.TabStop = True

                        Btn_Remove_Ramal_Ligacao.Enabled = False
                        Btn_Remove_Ramal_Ligacao.TabStop = False
                        Btn_Remove_Eq_Medidor.Enabled = False
                        Btn_Remove_Eq_Medidor.TabStop = False

                    Else
                        ' Without a meter change, the connection date takes Dt_New_Conection and
                        ' stays editable. With a meter change, the date is locked and only the
                        ' meter button is enabled, with meter removal disabled.
                        If Not icls_Parameters_Forms.Change_Eq_Meterage Then
                            Dtp_Dt_Ligacao.Value = icls_Parameters_Forms.Dt_New_Conection
                            Dtp_Dt_Ligacao.Enabled = True
                            Dtp_Dt_Ligacao.TabStop = True
                            Btn_Eq_Medidor_Dmv.Enabled = False
                            Btn_Eq_Medidor_Dmv.TabStop = False
                        Else 'troca
                            Dtp_Dt_Ligacao.Enabled = False
                            Dtp_Dt_Ligacao.TabStop = False
                            Btn_Eq_Medidor_Dmv.Enabled = True
                            Btn_Eq_Medidor_Dmv.TabStop = True

                            Btn_Remove_Eq_Medidor.Enabled = False
                            Btn_Remove_Eq_Medidor.TabStop = False

                        End If
                    End If
                End If
                ' A description supplied by the caller replaces the one loaded from the record.
                If Not IsNothing(icls_Parameters_Forms.Ds_Un_Consumer) Then
                    Txt_Descricao.Text = icls_Parameters_Forms.Ds_Un_Consumer
                End If
                ' For an existing record or a new client, a positive new meter id is put in the
                ' meter field and its sub-table data is looked up.
                If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Or icls_Parameters_Forms.Client_New Then
                    If icls_Parameters_Forms.Id_Eq_Meterage_New > 0 Then
                        'Trago o código do equipamento e descrição.
                        Txt_Id_Eq_Medidor.Text = icls_Parameters_Forms.Id_Eq_Meterage_New
                        Localizar_Sub_Tabelas(icls_Parameters_Forms.Id_Eq_Meterage_New, CO_Table_Eq_Medidor)
                    End If
                End If

                ' In the pending-client flow, zone, book, account and ZLC are always read-only and
                ' skipped by Tab.
                Txt_Zona.ReadOnly = True
                Txt_Livro.ReadOnly = True
                Txt_Conta.ReadOnly = True

                Txt_Zona.TabStop = False
                Txt_Livro.TabStop = False
                Txt_Conta.TabStop = False

                Txt_Zlc.ReadOnly = True
                Txt_Zlc.TabStop = False

            Else
                ' For an owner that is not a pending-clients form, both dates are locked.
                Dtp_Dt_Conexao.Enabled = False
                Dtp_Dt_Conexao.TabStop = False
                Dtp_Dt_Ligacao.Enabled = False
                Dtp_Dt_Ligacao.TabStop = False

            End If
        End If

        ' The notable-point id can be edited only when both F coordinates are 0 or not numeric;
        ' otherwise it is read-only and shown with the ButtonFace background.
        If IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0) = 0 Then
            Txt_Id_Ponto_Notavel.ReadOnly = False
            Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.Window
        Else
            Txt_Id_Ponto_Notavel.ReadOnly = True
            Txt_Id_Ponto_Notavel.BackColor = System.Drawing.SystemColors.ButtonFace
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front, then disposes of this form once it has closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Consumidor_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()

        Me.Dispose()

    End Sub

#End Region
#End Region
#End Region

End Class
