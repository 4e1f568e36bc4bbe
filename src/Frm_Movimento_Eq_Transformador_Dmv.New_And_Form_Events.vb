' Drives an equipment-movement form whose fields are set up for installation, removal or
' replacement according to the movement rule passed in by the caller. The constructor copies the
' caller's parameters into class fields and header text boxes. Load then checks the user's access
' profile and collaborator registration, closing the form if either fails. It then fills asset and
' unit data, configures which fields are editable for the rule, runs the initial lookups and
' applies defaults. Closing notifies the owner through a method named in the parameters, and
' closing the form disposes it.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Movimento_Eq_Transformador_Dmv
    Inherits System.Windows.Forms.Form

#Region "Variáveis_de_Escopo"

#End Region

#Region "Construtores"
    ''' <summary>
    ''' Parameters are optional; without them the class fields keep their initial values. The title
    ''' suffix is still appended afterwards from whatever icls_Parameters_Forms holds at that point.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Essa chamada é necessária pelo Windows Form Designer.
        InitializeComponent()

        ' icls_Parameters_Forms is kept for later use: Load reads the rule, asset, unit and
        ' old-equipment data from it, and FormClosing reads the owner's callback name from it.
        If Not IsNothing(Parameters_Forms) Then
            '
            ' Variável de Classe para uso no Movimento
            '
            icls_Parameters_Forms = Parameters_Forms
            ' Load seeds both date pickers from this value only when its year is after 1900;
            ' otherwise it uses the server date.
            idte_moviment = Parameters_Forms.Dt_Movimento
            '
            ' Parâmentros de Designer
            '
            istr_type_mov_eq = Parameters_Forms.Rule_Mov
            Me.Txt_Sequencia_Os.Text = Parameters_Forms.Id_Sequencia_Os
            Me.Txt_Id_Os_Comercial.Text = Parameters_Forms.Protocol
            Me.Txt_Id_Sub_Os_Comercial.Text = Parameters_Forms.SubProtocol
            '

        End If

        ' Adiciona quaisquer inicializações após a chamada InitializeComponent().
        Me.Text += Get_Title_Project_In_Form(icls_Parameters_Forms)

    End Sub
    ''' <summary>
    ''' For each of the four type fields, looks up that control's sub-table settings by the
    ''' control's name and hands them to Fill_Fields_Value_Default. Load calls it near the end,
    ''' after the rule-specific setup and the lookups.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        '
        '
        '
        Call Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Movimento, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Movimento.Name))
        Call Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Mov_Clas, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name))
        Call Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Causas, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Causas.Name))
        Call Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Motivo_Movimento, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Motivo_Movimento.Name))
    End Sub
#End Region

#Region "Rotinas_e_Funções_Privadas"

#End Region

#Region "Rotinas_e_Funções_de_Eventos"

    ''' <summary>
    ''' The steps run in a fixed order: server date, access and registration checks, asset and unit
    ''' data, rule-specific layout, point type, dates, old-equipment lookup, service-order lookup,
    ''' defaults, first tab. Any exception shows a message and leaves the form open in whatever
    ''' partial state it reached.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Transformador_Dmv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The server date is read first so it is ready as the fallback for both date pickers.
        Dim dte_Server_Date As Date = Nothing

        Try

            ' Data do Servidor MySQL
            dte_Server_Date = Clas_MySQL.Get_Date_Hour_MySQL

            ' A denied profile closes the form through the toolbar Close button, so the same Close
            ' path and FormClosing owner notification run as for a user close; Exit Sub stops the
            ' rest of the setup.
            If Not Falcon_Dic.Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then
                MessageBox.Show(Mod_Business_Rules.Message_Mov_Acess_Profile_Denied, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If


            '
            ' Pré-Requisitos:
            '                  - Validação de Cadastro de Colaborador Funcionário
            '                  - Pré-Cadastro de Unidade Operativa
            '                  -
            '
            If Not Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador, "`id_user` = " & Usuario.Id, Integracao.BD_Falcon) Then
                ' Reached when no collaborator row has id_user equal to the logged user's Id; the
                ' form closes the same way as on a denied profile.
                MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Exit Sub
            End If

            '
            ' Váriável de controle de busca de registros desabilitada
            '
            If Not IsNothing(Me.Owner) Then Me.Icon = Me.Owner.Icon
            ' The search flag is held False while the code below fills fields programmatically. It
            ' is set back to True only at the end of a successful load, so an exception leaves it
            ' False.
            Me.ibln_control_search = False
            With icls_Parameters_Forms
                If Not IsNothing(icls_Parameters_Forms) Then
                    '
                    ' Um dos pontos principais...
                    '
                    ' Disponiblizar o ID do PAT para evitar o processo 
                    ' desnecessário de digitação por parte do usuário
                    '
                    If .Id_Pat > 0 Then
                        ' An asset id above zero fills its description and start and end dates. A
                        ' missing date falls back to the literal 01/01/1900 before formatting as
                        ' dd/MM/yyyy.
                        Me.Txt_Id_Pat.Text = .Id_Pat
                        Me.Txt_Ds_Pat.Text = IIf(Not IsNothing(.Ds_Pat), .Ds_Pat, "")
                        Me.Txt_Dt_Inicio.Text = Format(IIf(Not IsNothing(.Dt_Pat_Start), .Dt_Pat_Start, "01/01/1900"), "dd/MM/yyyy")
                        Me.Txt_Dt_Termino.Text = Format(IIf(Not IsNothing(.Dt_Pat_Finish), .Dt_Pat_Finish, "01/01/1900"), "dd/MM/yyyy")
                        '
                        ' Objetos de Escrita
                        '
                        Me.Txt_Id_Pat.ReadOnly = True
                        ' Once the asset comes from the caller, its id box and its register and
                        ' search buttons are locked so the user cannot pick a different one.
                        Me.Txt_Id_Pat.TabStop = False
                        Me.Btn_Cadastro_Pat.Enabled = False
                        Me.Btn_Localiza_Pat.Enabled = False
                        '
                        Me.Update()
                        ' Me.Update repaints the prefilled values before Search_Patrimony runs the
                        ' asset lookup.
                        Call Search_Patrimony()
                    End If
                    '
                    Me.Txt_Id_Un_Transformador.Text = .Id_Un_Transformador
                    ' The unit fields are copied whenever parameters exist, whether or not an
                    ' asset id was supplied.
                    Me.Txt_In_Un_Transformador.Text = .In_Un_Transformador
                    Me.Txt_Ds_Un_Transformador.Text = .Ds_Un_Transformador
                    '
                End If
                '
                Select Case .Rule_Mov
                    ' Installation: there is no equipment to remove, so the old id is fixed at 0
                    ' and locked. The stock report id is locked at 0, the new equipment and stock
                    ' exit ids are editable, and only the installation date is enabled.
                    Case Clas_Objetos.CO_Rule_Mov_Eq_Install
                        '
                        ' Cabeçalho do Formulário
                        '
                        Me.Text += " - Instalação"
                        '
                        ' Equipamento a ser Instalado
                        '
                        Me.Txt_Id_Eq_Transformador_New.Text = "0"
                        Me.Txt_Id_Eq_Transformador_New.ReadOnly = False
                        Me.Txt_Id_Eq_Transformador_New.TabStop = True
                        Me.Txt_Ds_Eq_Transformador_New.Clear()
                        '

                        '
                        ' Equipamento a ser Retirado -> Não existe
                        '
                        Me.Txt_Id_Eq_Transformador_Old.Text = "0"
                        Me.Txt_Ds_Eq_Transformador_Old.Clear()
                        Me.Txt_Id_Eq_Transformador_Old.ReadOnly = True
                        Me.Txt_Id_Eq_Transformador_Old.TabStop = False
                        '
                        ' Estoque / Almoxarifado -> Não existe
                        '
                        Me.Txt_Id_Laudo_Almox.Text = "0"
                        Me.Txt_Id_Laudo_Almox.ReadOnly = True
                        Me.Txt_Id_Laudo_Almox.TabStop = False
                        Me.Btn_Localiza_Outro_Laudo.Enabled = False
                        Me.Btn_Localiza_Outro_Laudo.TabStop = False
                        '
                        ' Saída de Almoxarifado
                        '
                        Me.Txt_Id_Saida_Almox.Text = "0"
                        Me.Txt_Id_Saida_Almox.ReadOnly = False
                        Me.Txt_Id_Saida_Almox.TabStop = True
                        '
                        Me.Dtp_Dt_Instalacao.Enabled = True
                        Me.Dtp_Dt_Retirada.Enabled = False
                        Me.Btn_Localiza_Eq_Transformador_New.Enabled = True
                        Me.Btn_Cadastro_Eq_Transformador_New.Enabled = True
                        Me.Btn_Localiza_Eq_Transformador_Old.Enabled = False
                        '
                    Case Clas_Objetos.CO_Rule_Mov_Eq_Remove
                        '
                        ' Cabeçalho do Formulário
                        '
                        Me.Text += " - Retirada / Desativação"
                        '
                        ' Equipamento a ser Instalado
                        '
                        Me.Txt_Id_Eq_Transformador_New.Text = "0"
                        ' Removal is the mirror of installation: the new id is locked at 0 and the
                        ' old id comes from Id_Old and stays read-only. The stock report id and
                        ' its search button become usable, the stock exit id is locked, and only
                        ' the removal date is enabled.
                        Me.Txt_Id_Eq_Transformador_New.ReadOnly = True
                        Me.Txt_Id_Eq_Transformador_New.TabStop = False
                        Me.Txt_Ds_Eq_Transformador_New.Clear()
                        '
                        ' Equipamento a ser Retirado
                        '
                        Me.Txt_Id_Eq_Transformador_Old.Text = .Id_Old
                        Me.Txt_Ds_Eq_Transformador_Old.Clear()
                        Me.Txt_Id_Eq_Transformador_Old.ReadOnly = True
                        Me.Txt_Id_Eq_Transformador_Old.TabStop = False
                        '
                        ' Estoque / Almoxarifado NA IMPLANTAÇÃO...
                        '
                        Me.Txt_Id_Laudo_Almox.Text = "0"
                        Me.Txt_Id_Laudo_Almox.ReadOnly = False
                        Me.Txt_Id_Laudo_Almox.TabStop = True
                        Me.Btn_Localiza_Outro_Laudo.Enabled = True
                        Me.Btn_Localiza_Outro_Laudo.TabStop = True
                        '
                        ' Saída de Almoxarifado
                        '
                        Me.Txt_Id_Saida_Almox.Text = "0"
                        Me.Txt_Id_Saida_Almox.ReadOnly = True
                        Me.Txt_Id_Saida_Almox.TabStop = False
                        '
                        Me.Dtp_Dt_Instalacao.Enabled = False
                        Me.Dtp_Dt_Retirada.Enabled = True
                        '
                        Me.Btn_Localiza_Eq_Transformador_New.Enabled = False
                        Me.Btn_Cadastro_Eq_Transformador_New.Enabled = False
                        Me.Btn_Localiza_Eq_Transformador_Old.Enabled = True
                        '
                    Case Clas_Objetos.CO_Rule_Mov_Eq_Replace
                        '
                        ' Cabeçalho do Formulário
                        '
                        Me.Text += " - Substituição"
                        '
                        ' Equipamento a ser Instalado
                        '
                        Me.Txt_Id_Eq_Transformador_New.Text = "0"
                        ' Replacement combines both cases: new equipment, stock report and stock
                        ' exit are all editable, the old id comes from Id_Old read-only, and both
                        ' dates and all three equipment buttons are enabled.
                        Me.Txt_Id_Eq_Transformador_New.ReadOnly = False
                        Me.Txt_Id_Eq_Transformador_New.TabStop = True
                        Me.Txt_Ds_Eq_Transformador_New.Clear()
                        '
                        ' Equipamento a ser Retirado
                        '
                        Me.Txt_Id_Eq_Transformador_Old.Text = .Id_Old
                        Me.Txt_Id_Eq_Transformador_Old.ReadOnly = True
                        Me.Txt_Id_Eq_Transformador_Old.TabStop = False
                        '
                        ' Estoque / Almoxarifado NA SUBSTITUCAO...
                        '
                        Me.Txt_Id_Laudo_Almox.Text = "0"
                        Me.Txt_Id_Laudo_Almox.ReadOnly = False
                        Me.Txt_Id_Laudo_Almox.TabStop = True
                        Me.Btn_Localiza_Outro_Laudo.Enabled = True
                        Me.Btn_Localiza_Outro_Laudo.TabStop = True
                        '
                        ' Saída de Almoxarifado
                        '
                        Me.Txt_Id_Saida_Almox.Text = "0"
                        Me.Txt_Id_Saida_Almox.ReadOnly = False
                        Me.Txt_Id_Saida_Almox.TabStop = True
                        '
                        Me.Dtp_Dt_Instalacao.Enabled = True
                        Me.Dtp_Dt_Retirada.Enabled = True
                        '
                        Me.Btn_Localiza_Eq_Transformador_New.Enabled = True
                        Me.Btn_Cadastro_Eq_Transformador_New.Enabled = True
                        Me.Btn_Localiza_Eq_Transformador_Old.Enabled = True
                        '
                    Case Else
                        '
                        ' Cabeçalho do Formulário
                        '
                        Me.Text += " - Instalação /  Retirada"
                        '
                End Select
                '
            End With
            '
            ' Tipo de Ponto de Movimento
            '
            With Me.Txt_Id_Tipo_Pnt_Movimento
                ' The owner is matched by type name: an owner of type Frm_Cadastro_Prj gets the
                ' construction point type. Any other owner, or no owner, gets the emergency type.
                ' The text is then selected so typing replaces it.
                If Not IsNothing(Me.Owner) AndAlso Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name Then
                    .Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Construction
                Else
                    .Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency
                End If
                .Select()
                .SelectAll()
            End With
            '
            '
            Me.Dtp_Dt_Instalacao.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, dte_Server_Date)
            Me.Dtp_Dt_Retirada.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, dte_Server_Date)
            '
            '
            With Me.Txt_Id_Eq_Transformador_Old
                ' Non-numeric text counts as 0, so the lookup runs only for a positive id, which
                ' is set only in the removal and replacement cases. For
                ' Txt_Id_Eq_Transformador_Old the last three characters give istr_aux_search =
                ' "Old" before Localizar_Sub_Tabelas runs with the normalized table name.
                If Convert.ToDouble(IIf(IsNumeric(.Text), .Text, 0)) > 0 Then
                    '
                    istr_aux_search = .Name.Substring(.Name.Length - 3, 3)
                    Call Localizar_Sub_Tabelas(.Text, Normalize_Table_Name(.Name))
                    '
                End If
            End With
            '
            ' Localiza Os Numero:
            ' 
            If CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)) > 0 Then
                ' Procura pela OS-Planejamento
                Call Search_Service_Order_Commercial(CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)), 0, 0)
            End If
            '
            ' Força a Inicialização 
            '
            Call Initialize_Value_Default()
            '
            '
            ' Seleciona primeira página
            '
            Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Principal
            '
            ' Variável de controle de busca de registros Liberada para uso
            '
            Me.ibln_control_search = True
        Catch ex As Exception
            ' The message is "Erro!" followed directly by the exception text; the form is not
            ' closed.
            MessageBox.Show("Erro!" & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Brings the owner back to the front, then disposes this form so its controls and resources
    ''' are released as soon as it closes.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Transformador_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(Me.Owner) Then Call Owner.BringToFront()
        Call Me.Dispose()
    End Sub
    ''' <summary>
    ''' Runs on every close, including the early closes from the Load checks. When there is an owner
    ''' and the callback name is not blank, CallByName invokes that method on the owner at run time,
    ''' passing this form. A name the owner does not have fails only at this point.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Transformador_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            If Not IsNothing(icls_Parameters_Forms.Method_Exclude_Form_List) Then
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    CallByName(Me.Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+S saves and Ctrl+F closes through the toolbar buttons, so they share the buttons'
    ''' handlers. Without Ctrl, Esc closes and Enter moves focus forward like Tab: tab-stop controls
    ''' only, nested containers included, with no wrap past the last control. SuppressKeyPress keeps
    ''' the key from reaching the focused control.
    ''' </summary>
    Private Sub Frm_Movimento_Eq_Transformador_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.S
                    e.SuppressKeyPress = True
                    Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
            End Select
            '
        Else
            '
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                Case Keys.Enter
                    e.SuppressKeyPress = True
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select
        End If
        '
    End Sub
    ''' <summary>
    ''' Close raises FormClosing, which notifies the owner, and then FormClosed, which disposes the
    ''' form.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

#End Region

End Class
