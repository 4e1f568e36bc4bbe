Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Rel.mod_Impressao

'++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
''' <summary>
''' Objetivo: Efetuar o Cadastro da Conclusão dos Itens do Projeto 
''' </summary>
''' <remarks></remarks>
'++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
Partial Public Class Frm_Cadastro_Projeto_Itc
    'Globais
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Id value captured when an id field gains focus, or passed in by the caller. LostFocus
    ''' compares against it to decide whether a search is needed.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = Cero
    ''' <summary>
    ''' Gate for the GotFocus and LostFocus handlers. It is false while shortcuts or Localizar run,
    ''' so focus moves made by code do not fire searches.
    ''' </summary>
    Dim ibln_control_search As Boolean = True 'Habilitar ou não pesquisa do controle

    Dim istr_Method_Exclude_Form_List As String = String.Empty 'Variável que obtém o nome do método para rotina de remoção de forms dentro dá lista de forms ativos
    Dim istr_Table_Name As String = String.Empty          'Nome da tabela atual
    Dim istr_View_Name As String = String.Empty           'Nome da view atual
    Dim ICtrl_Fields_Control_Search As Control() = Nothing 'Objeto de controles mapeados para pesquisa 

    'Construtor
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        InitializeComponent()

        ' Table name is taken from the form name and wrapped in backticks.
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' Backticks are stripped before adding the prefix, so quotes do not nest. For example,
        ' `abc` becomes `vw_abc`.
        istr_View_Name = "`" & "vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Verifica se view existe
        If Not Valid_Table_Exists(istr_View_Name) Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then

            ' Missing values become empty strings, so the later .Trim calls on these fields never
            ' see Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept. The Load handler then opens that record with a broad
            ' navigation.
            If Parameters_Forms.Id > Cero Then

                'Corrige Id do callform
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Verifica se há critérios de chamada para então dar regra no botão padrão de registro
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        'chamada para controles
        Initialize_Controls()

    End Sub

    'Method: Initialize_Controls
    'Objective: Inicializar controles para processamento rotinas
    'Date: 10/09/2015
    Private Sub Initialize_Controls()

        'Processamento normal mapeamento de campos view ou tabela
        'Mapeamento de todos os campos para pesquisas
        'obtendo os do próprio objeto ou heranças dependendo da chamada
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = Cero, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))

    End Sub

    'Method: Initialize_Value_Default
    'Objective: Inicializar valores padrões do objetos chave estrangeira
    'Date: 22/12/2016
    Private Sub Initialize_Value_Default()
        'Carrega valor padrão para objeto de chave estrangeira
        Fill_Fields_Value_Default(Txt_Id_Tipo_Item_Projeto, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Item_Projeto.Name))
    End Sub

#Region "Controls"
    'Botões 
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        'Exibe os dados da ultima movimentação identificada no cadastro local deste formulário
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
    End Sub


    'Eventos do form
    Private Sub Frm_Cadastro_Projeto_Itc_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Centraliza form
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            ' Centering and the 30-pixel downward shift apply only when the owner's name contains
            ' the form-list prefix. Other owners only pass on their icon.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        ' With no criterion, buttons get their default state. With a criterion, the code field is
        ' locked instead, so the user cannot move to another record.
        If istr_Criterion_Owner.Trim.Length = Cero Then
            'Set valor padrão para os botões
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            'Rotina para demais atividades 
            Txt_Id.Enabled = False 'Desabilita pesquisa no campo id
        End If

        'Verifica se houve chamada do cadastro mas com id para editar
        If Me.idbl_Ctrl_Ids > Cero Then Call Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front once this form is gone.
    ''' </summary>
    Private Sub Frm_Cadastro_Projeto_Itc_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then Owner.BringToFront()
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Projeto_Itc_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'Retira o nome do form desta aplicação na lista de formulários abertos
        If Not Me.Owner Is Nothing AndAlso Me.istr_Method_Exclude_Form_List.Trim.Length > Cero Then
            ' Calls a method on the owner by the name the caller supplied, passing this form. The
            ' owner must expose a public method with that name taking one argument, or the
            ' late-bound call fails at runtime.
            CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+arrow navigation and Ctrl+F3 run only without Alt or Shift. KeyPreview on the form lets
    ''' these keys arrive before the focused control.
    ''' </summary>
    Private Sub Frm_Cadastro_Projeto_Itc_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Primeiro registro 
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Registro anterior
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Próximo registro
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Último registro
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Localizar registro
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub
    Private Sub Frm_Cadastro_Projeto_Itc_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Comando: Comsando para gerar evento no toolstripbar
        If e.Control Then
            ' Cleared while a Ctrl shortcut runs, so focus changes caused by PerformClick do not
            ' start LostFocus lookups. It is restored once the Select ends. This branch does not
            ' check Alt or Shift.
            Me.ibln_control_search = False
            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True 'Desabilita os key_press

                Case Keys.N
                    e.SuppressKeyPress = True

                    'Novo
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If

                Case Keys.S

                    e.SuppressKeyPress = True

                    'Salvar
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True

                    'Excluir
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    End If

                Case Keys.L
                    e.SuppressKeyPress = True 'Desabilita os key_press

                    'Localizar registro
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True

                    'Imprimir 
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    End If

                ' Ctrl+B, like Ctrl+A above, is swallowed with no action.
                Case Keys.B
                    e.SuppressKeyPress = True 'Desabilita os key_press

                Case Keys.P
                    e.SuppressKeyPress = True 'Desabilita os key_press

                    'Padrão
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    End If
                ' When Close is disabled, Ctrl+F acts as New instead. Escape follows the same
                ' rule.
                Case Keys.F
                    e.SuppressKeyPress = True

                    'Fechar ou novo
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These keys are not suppressed, so they still reach the focused control.
                Case Keys.C
                    'Campo
                Case Keys.D
                    'Campo
                Case Keys.G
                    'Campo
                Case Keys.H
                    'Campo
                Case Keys.M
                    'Campo
                Case Keys.O
                    'Campo
            End Select

            Me.ibln_control_search = True
        Else
            ' Function keys, Escape and Enter are handled only without Alt or Shift.
            If e.Alt = False AndAlso e.Shift = False Then

                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True ' Desabilita os key_press

                        'Novo
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Localizar registro 
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                            End If
                        End If

                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True 'Desabilita os key_press

                    Case Keys.F6
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Salvar
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                            End If
                        End If

                    Case Keys.F7
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Imprimir registro
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                            End If
                        End If

                    Case Keys.F8
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Excluir
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                            End If
                        End If

                    Case Keys.F10
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Padrão
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                            End If
                        End If

                    Case Keys.F11
                        e.SuppressKeyPress = True 'Desabilita os key_press

                    Case Keys.F12
                        e.SuppressKeyPress = True 'Desabilita os key_press
                    Case Keys.Escape
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Fechar ou novo
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is set back to true before moving focus on purpose, so the
                    ' LostFocus handler of the field being left still runs its lookup. Focus moves
                    ' forward through tab stops and into nested containers, without wrapping, so
                    ' on the last control it stays put.
                    Case Keys.Enter
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True 'Desabilita os key_press

                        'Processa pular proximo campo, levar em consideração que componentes dentro de componentes
                        'PS: Parametrização RightToLeft -> Inherit em todo form
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 are not suppressed either.
                    Case Keys.F4
                        'F4

                    Case Keys.F9
                        'F9
                End Select
                Me.ibln_control_search = True
            End If
        End If

    End Sub

    'Método: Tsp_Barra_Opcoes_Tsb_Fechar_Click
    'Objetivo: Fechar o formulário
    '31-08-2015
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    'Método: Tsp_Barra_Opcoes_Tsb_Novo_Click
    'Objetivo: Chamar novo registro
    '31-08-2015
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text)

        ' The clicked text is compared lowercased and without the mnemonic, so "&Novo" compares as
        ' "novo". When it differs from CO_Rule_New, foreign-key defaults are filled and input
        ' starts at the project code. Otherwise the code field gets focus.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            'Set default values fields
            Initialize_Value_Default()

            'Ajustar meste ponto para não setar o focos e focar caso esteja invisível
            'Como as duas opções estão previstas o certo seria deixar de forma dinâmica 
            'Input para o projeto
            If Txt_Id_Projeto.Enabled Then Txt_Id_Projeto.Focus()
        Else
            'Input para Localizar
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    'Método: Tsp_Barra_Opcoes_Tsb_Salvar_Click
    'Objetivo: Efetuar inclusões e alterações registros
    '31-08-2015
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Error_System As Integer = -1
        ' Non-numeric code text is saved as Cero.
        Dim mdbl_Id As Double = System.Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, Cero))

        'Salva o dado
        Error_System = Save(Me, istr_Table_Name, mdbl_Id)

        ' A return of 1 means the save succeeded. A return of 2 means the record exists but is
        ' deactivated, and the user is offered reactivation. Button2 makes No the default.
        If Error_System = 1 Then

            'Retorna o cadastro ao seu estado padrão para Ações Button_Registration
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        ElseIf Error_System = 2 Then
            'Verifica se o cadastro está desativado
            Dim Result_Message As DialogResult = MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            'Reativar
            If Result_Message = Windows.Forms.DialogResult.Yes AndAlso Save_Reactivate({istr_Table_Name}, mdbl_Id) Then _
                  Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        End If

    End Sub

    'Método: Tsp_Barra_Opcoes_Tsb_Excluir_Click
    'Objetivo: Efetuar exclusão do regitro corrente
    '31-08-2015
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, Cero)) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
    End Sub

    'Método: Tsp_Barra_Opcoes_Tsb_Localizar_Click
    'Objetivo: Efetuae pesquisa e navegação dos registros
    '31-08-2015
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles _
      Tsp_Barra_Opcoes_Tsb_Localizar.Click,
      Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
      Tsp_Barra_Opcoes_Tsb_Anterior.Click,
      Tsp_Barra_Opcoes_Tsb_Proximo.Click,
      Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim mstr_Sender As String = sender.Name.ToString.ToLower

        ' All five toolbar buttons share this handler, which dispatches on the lowercased control
        ' name. The first matching constant wins, so the check order matters if one name contains
        ' another's constant.
        If mstr_Sender.Contains(CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)
        ElseIf mstr_Sender.Contains(CO_Btn_Manager_Next) Then

            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, Cero), CO_Navigate_Next)
        ElseIf mstr_Sender.Contains(CO_Btn_Manager_Previous) Then

            ' Previous falls back to 1 when the code is not numeric, while Next falls back to
            ' Cero.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf mstr_Sender.Contains(CO_Btn_Manager_First) Then

            ' First and Last ignore the current code.
            Localizar(Cero, CO_Navigate_First)
        ElseIf mstr_Sender.Contains(CO_Btn_Manager_Last) Then

            Localizar(Cero, CO_Navigate_Last)
        End If

        ' The local is cleared before the handler exits.
        mstr_Sender = Nothing

    End Sub

    ''' <summary>
    ''' Prints the standard registration layout. The last argument is fixed at 1.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        'Imprimir o cadastro padrão
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub

    'Método: Tsp_Barra_Opcoes_Tsb_Padrao_Click
    'Objetivo: Efetuar set padrão
    '31-08-2015
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Only positive numeric codes can be made the default. The "0" shown on a new record
            ' is never sent.
            If Convert.ToDouble(Txt_Id.Text) > Cero Then _
                Set_Default_Registry(istr_Table_Name, Txt_Id.Text)
        End If
    End Sub

    'Mehtod: Btn_Localiza_Sub_Tabelas_Click
    '20-08-2015
    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Tipo_Item_Projeto.Click
        ' Public, because late-bound calls by name reach only public members.
        Search_Sub_Table_Click(Me, sender, String.Empty)
    End Sub

    'Búsqueda de dados para chave estrangieria
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Tipo_Item_Projeto.Click

        ' The id TextBox is found by swapping the button-name part of the sender's name for the
        ' id-textbox part. Both controls must keep names that follow that pairing, or the lookup
        ' finds nothing.
        Dim mfrm_Call_Forms As New Call_Forms

        With mfrm_Call_Forms

            'CallForm
            Dim Txt_Id_Chave As TextBox = Nothing

            'Localiza controles id e join
            Dim Ctls As Control() = Me.Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)

            For Each Ctl As Control In Ctls
                Dim Txt As TextBox = CType(Ctl, TextBox)

                ' If several controls match, the last TextBox found is used.
                If TypeOf Txt Is TextBox Then _
                    Txt_Id_Chave = Txt
            Next

            'CallForm
            .Id = IIf(IsNumeric(Txt_Id_Chave.Text), Txt_Id_Chave.Text, Cero)

            'Setando critérios para pesquisa
            .Criterion_Owner = String.Empty

        End With

        Call_Form(Me, sender, mfrm_Call_Forms)
    End Sub

    'Mehtod: Btn_Reg_Navega_Sub_Tabelas_Click
    '20-08-2015
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Tipo_Item_Projeto.Click,
                                                                                        Btn_Reg_Pri_Tipo_Item_Projeto.Click,
                                                                                        Btn_Reg_Ant_Tipo_Item_Projeto.Click,
                                                                                        Btn_Reg_Prox_Tipo_Item_Projeto.Click


        ' The sub-table fields are located from the sender's name, so the four navigation buttons
        ' must keep names that match their fields.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name), String.Empty)

    End Sub

    'Method: Txt_Id_Sub_Tabelas_LostFocus
    'Date: 19-08-2015
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Item_Projeto.LostFocus
        If Me.ibln_control_search Then

            ' Lookup runs only for a positive numeric id. Blank or zero leaves the related sigla
            ' and description as they are.
            If IIf(IsNumeric(sender.Text), sender.Text, Cero) > Cero Then

                ' Compared with the value captured in GotFocus, so leaving the field with an
                ' unchanged id skips the lookup. For example, entering 5 and leaving it at 5 does
                ' nothing.
                If Me.idbl_Ctrl_Ids <> sender.Text Then

                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name), String.Empty)

                End If

            End If
        End If
    End Sub

    'Method: Txt_Id_LostFocus
    'Date: 19-08-2015
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search Then

            If IIf(IsNumeric(sender.Text), sender.Text, Cero) > Cero Then
                ' Same rule as the sub-table field: re-query only when the id changed since focus
                ' entered. Localizar refreshes the captured value after a hit, so the loaded id is
                ' not looked up twice.
                If Me.idbl_Ctrl_Ids <> sender.text Then

                    Localizar(sender.Text)

                End If
            Else

                ' Any non-numeric or non-positive text is reset to "0", for example "abc" becomes
                ' "0". Empty text stays empty.
                If sender.Text.ToString.Trim.Length > Cero Then sender.Text = "0"

            End If
        End If
    End Sub

    'Method: Txt_Id_GotFocus
    'Date: 20-08-2015
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Tipo_Item_Projeto.GotFocus
        If Me.ibln_control_search Then

            sender.SelectAll()

            ' Captures the value on entry, as the baseline for the change check in LostFocus.
            Me.idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, Cero)

        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Tipo_Item_Projeto.KeyPress, Txt_Id_Projeto.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    'Method: Txt_Id_Sub_Tabelas_KeyDown
    'Objective: Efetuar localizar tabela de domínio
    'Date: 20-08-2015 
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Tipo_Item_Projeto.KeyDown
        Dim Btn_Search As Button = Nothing

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True

            'Localiza botão de pesquisa
            Dim Ctls As Control() = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            For Each mctrl As Control In Ctls
                Dim mBtn As Button = CType(mctrl, Button)

                If TypeOf mBtn Is Button Then _
                    Btn_Search = mBtn

            Next

            'CallByName
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, Btn_Search, e)
        End If
    End Sub

    'Method: Txt_Id_KeyDown
    'Date: 20-08-2016 
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'Desabilita os key_press

            'Localizar registro 
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    'Method: Other_Fields_GotFocus
    'Date: 27-08-2016
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id_Projeto.GotFocus, Txt_Observacao.GotFocus, Txt_Qt_Add_Item.GotFocus, Txt_Qt_Del_Item.GotFocus, Txt_Qt_Sub_Item.GotFocus
        ' Select-all is skipped when focus was moved by a shortcut.
        If Me.ibln_control_search Then
            'seleciona o texto ao focar o controle
            sender.SelectAll()
        End If
    End Sub

    'Method: Other_Fields_LostFocus
    'Date: 27-08-2016
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Observacao.LostFocus
        If Me.ibln_control_search Then
            ' The remark is re-cased when the field is left, but not while shortcuts move focus.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region "Rules"
    'Processar o localizar único
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        Dim ictrl_Result_Search As Integer = -1

        'Para efeito de controle do lost_focus pois o mesmo é disparado após a exibição do formulário de pesquisa
        Me.ibln_control_search = False

        'Search in database
        ictrl_Result_Search = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = Cero, istr_Table_Name, istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type)

        ' Results below 0 leave the button state untouched. Only 0 and 1 reach
        ' Rule_Button_Registration_Default.
        If ictrl_Result_Search > -1 Then

            ' A result of 1 means a record was loaded. Its id is captured so that the next
            ' LostFocus on Txt_Id sees no change and does not search again.
            If (ictrl_Result_Search = 1) Then
                'Dva valores padrões para controles
                Me.idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, Cero)

            Else

                ' A result of 0 resets the code to 0 and returns focus to it, but only when the
                ' field is enabled. When a criterion was passed in, the field stays disabled and
                ' focus is left where it is.
                If ictrl_Result_Search = 0 AndAlso Me.Txt_Id.Enabled Then
                    Txt_Id.Text = Cero
                    Txt_Id.Focus() 'Joga o focu para id
                End If
            End If

            'Valida o botões conforme situação
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If

        ' Reapplied after every search, so the code field stays locked whenever a criterion was
        ' received from the caller.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        'Retorna para estado inicial
        Me.ibln_control_search = True
    End Sub

    'Method: Localizar_Sub_Tabelas
    'Date: 20-08-2015
    Public Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        Dim mId_Local As Double = Id
        Dim mTable_Name As String = Table_Name

        'localiza controles e carrega valores
        Search_Sub_Table_Default(mId_Local, mTable_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")), "", CO_Navigate_Broad)
    End Sub
#End Region

End Class
