Imports Falcon_Sys.Rotinas_Gerais
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Tipo_Ligacao_Interna

    ''' <summary>
    ''' When this is non-empty, Txt_Id is disabled on Load and after each search, and it is passed
    ''' as the owner criterion to Search and Search_Table_Dinamic.
    ''' </summary>
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' This holds the code of the record last loaded or focused. Any value above 0 at Load time
    ''' makes the form open on that record.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0

    '=======================================================================================================================
    ' Declaração de constantes com variáveis de controle
    '-----------------------------------------------------------------------------------------------------------------------
    ' O objeto deste lista é que todo este formulário esteja controlado por uma variável, assim não vamos cair no erro de por exemplo: 
    ' quando o usuário estiver salvando um registro e conseguimos posicionar no campo nome em uma referência acidental de foco e com isso
    ' as variáveis que manipulam o salvamento dos dados, não entendem que é para salvar o formulário com parametrizações de update, sino
    ' insert, assim resultando em uma mensagem de confirmação de cadastro errôneo, principalmente se está sendo feita uma leitura via form list.
    '=======================================================================================================================
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' This is the name of a method on the owner form. FormClosing calls it by name, passing this
    ''' form, when it is non-empty and an owner exists.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ' Nomes de Tabela e View
    '-----------------------------------------------------------------------------------------------------------------------
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' This is filled by Initialize_Controls, called in the constructor.
    ''' Localizar passes it to Search as the list of controls to populate.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
    '=======================================================================================================================
    ' Fim da declaração de objetos públicos
    '=======================================================================================================================


    ' Construtor do formulário já inicializando todos os objetos
    '-----------------------------------------------------------------------------------------------------------------------
    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        'Construtor obrigatório para carregar componente do form
        InitializeComponent()

        ' Seguindo a padronização sempre os nomes das tabelas estarão com o nome do formulário, logo, colocamos com crase nela
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' This strips the backticks from the table name and adds the prefix. For example, a table
        ' `abc` gives the view name `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty istr_View_Name is the marker that tells Initialize_Controls and Localizar to
        ' fall back to the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If

        ' Verificamos se o formulário foi chamado com aguns parâmetros
        '
        If Not IsNothing(Parameters_Forms) Then

            ' Nothing from the caller becomes an empty string, so the later Trim.Length checks
            ' cannot fail on a null reference.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' The toolbar is locked by the owner criterion and the record preloaded only when a
            ' positive code is passed. A criterion without a code only disables Txt_Id on Load.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                '== Inicializar o critério de dominância do formulário parte 02 bloqueando os botões e campos
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
                '================================================================================================

            End If
        End If

        ' The control list is built on the UI thread before Load, so Localizar always has it ready.
        Call Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        ' The view name is used when a view exists, otherwise the table name. Backticks are
        ' stripped here, while Localizar passes the quoted name.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, _
                                                                         istr_Table_Name.Replace("`", ""), _
                                                                         istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

    '========================================================================================================================================================================
    ' Eventos do formulário, como Load, Activate, FormClosing e FormClosed
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form reuses the owner's icon. Only owners whose name contains the form-list prefix
        ' cause re-centering, followed by a 30 pixel downward shift.
        If Not IsNothing(Me.Owner) Then
            Me.Icon = Me.Owner.Icon
            ' Parte 01
            ' Inicialização padrão sobre a chamada de formulários centralizando em relação a chamada dele e ajustando para a posição padrão
            '--------------------------------------------------------------------------------------------------------------------------------
            If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then

                ' Centraliza o formulário em relação a algum formulário
                '------------------------------------------------------------------------------------------------------------------------
                Call Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)

                ' Ajusta o no top pois a centralização também ajusta a propriedade left do formulário
                '------------------------------------------------------------------------------------------------------------------------
                Me.Top = Me.Top + 30

            End If
        End If

        '== Inicializando Mouse Over padrão sobre a chamada de formulários
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Botões Novo, Localizar, Primeiro, Anterior, Proximo e Último
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            ' Bloqueia os campos de texto para entrada de dados SE estiver com critério de dominância passado por parâmetro
            Txt_Id.Enabled = False
        End If
        '==

        ' Carregando os dados do primeiro cadastro do formulário SE estiver com critério de dominância passado por parâmetro
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids)

    End Sub


    ''' <summary>
    ''' The owner is brought forward before this form disposes itself.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        '== Libera o form da localização de registros e destrói seu objeto da memória
        If Not IsNothing(Me.Owner) Then Me.Owner.BringToFront()
        '==
        Call Me.Dispose()
    End Sub


    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        '== Verifica se o formulario foi chamado pelo form list e executa o método de exclusão
        If Not IsNothing(Me.Owner) Then
            ' CallByName resolves the method at run time, so renaming the owner's method breaks
            ' this call without any compile error.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then _
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
        '==

    End Sub


    '========================================================================================================================================================================
    ' Eventos de teclas de atalho do teclado, janela principal e barras de ferramentas
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' These navigation and search shortcuts react only to Ctrl without Alt or Shift, and each
        ' one fires only when its button is enabled.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                '== Define teclas de atalhos para a barra de ferramentas
                Select Case e.KeyCode
                    Case Keys.Up
                        '== Move para o primeiro registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left
                        '== Move para o registro anterior
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right
                        '== Move para o próximo registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down
                        '== Move para o último registro
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3
                        '== Chama o local de pesquisa padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then _
                             Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
                '==
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Ligacao_Interna_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Evento de teclas pressniadas para atalhos do formulário
        '

        ' Teclas Control + alguma tecla de atalho
        '------------------------------------------------------------------------------------------------------------------------
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode

                ' Defnição dos hotkeys nesta sessão
                '------------------------------------------------------------------------------------------------------------------------
                ' Ctrl + A
                Case Keys.A
                    ' Ctrl+A is swallowed with no action. Ctrl+C, D, G, H, M and O are not
                    ' suppressed, so the focused control keeps its default handling of them.
                    e.SuppressKeyPress = True
                    ' Ctrl + N = Novo
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                    ' Ctrl + S = Salvar
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                    ' Ctrl + E = Excluir
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                    ' Ctrl + L = Localizar
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                    ' Ctrl + I = Imprimir
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                    ' Ctrl + B
                Case Keys.B
                    e.SuppressKeyPress = True
                    ' Ctrl + P = Cadastro Padrão
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                    ' Ctrl + F = Fechar
                Case Keys.F
                    ' While Close is disabled, Ctrl+F acts as New when New is available, instead
                    ' of closing.
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                    ' Ctrl + C
                Case Keys.C
                    ' Ctrl + D
                Case Keys.D
                    ' Ctrl + G
                Case Keys.G
                    ' Ctrl + H
                Case Keys.H
                    ' Ctrl + M
                Case Keys.M
                    ' Ctrl + O
                Case Keys.O
            End Select

            ibln_control_search = True
        Else
            ' Teclas Shift + Alguma Tecla de Atalho
            '------------------------------------------------------------------------------------------------------------------------
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                '== Define teclas de atalhos para os Mouse Over
                Select Case e.KeyCode
                    Case Keys.F2
                        '== Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        '== Chama o local de pesquisa padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        ' F5, F11 and F12 are swallowed with no action. F4 and F9 are matched but
                        ' not suppressed.
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        '== Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7
                        '== Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        '== Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        '== Definir como padrão
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        '== Fechar form
                        e.SuppressKeyPress = True
                        ' Escape follows the same rule as Ctrl+F: it acts as New while Close is
                        ' disabled.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The guard is set back to True before moving focus, so leaving Txt_Id with
                    ' Enter still runs the lookup in Txt_Id_LostFocus like a Tab would.
                    Case Keys.Enter
                        '== Tabula como padrão do tab order todo o formulário
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9
                End Select
                '==

                ibln_control_search = True
            End If
        End If
    End Sub

    '========================================================================================================================================================================
    ' Eventos dos objetos das barras de ferramentas
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    ' Na barra de ferramentas claro, nunca podemos esquecer de lembrar dos hits nela, tais como as regras que a compõe em especial.
    '

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        '== Fecha o objeto do formulário ativo
        Me.Close()
        '==
    End Sub
    ''' <summary>
    ''' The button text has "&amp;" removed and is lowercased before the comparison, so "&amp;Novo"
    ''' becomes "novo". The cursor goes to the code field on a match and to Sigla otherwise.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        '== Inicializando Mouse Over padrão
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        '== Inicializando Cursor nos objetos específicos
        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim ln_Result As Integer = -1
        ' Non-numeric text in the code field is saved as code 0.
        Dim ldbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ln_Result = Save(Me, _
                         istr_Table_Name, _
                         ldbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' A result of 1 resets the toolbar. A result of 2 means the record exists but is
        ' deactivated, and the user is offered reactivation with "No" as the default button. Any
        ' other result leaves the screen unchanged.
        If ln_Result = 1 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf ln_Result = 2 Then
            If MessageBox.Show("Este registro está desativado." + vbCrLf + _
                               "Deseja reativar este registro?", _
                               Default_MessageBox_System,
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, ldbl_Id, "", "") Then _
                     Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The toolbar is reset only when Exclude returns True. Non-numeric codes are sent as 0.
        If Falcon_Dic.Mod_Query.Exclude(Me, _
                                        istr_Table_Name, _
                                        Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then _
                Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub

    ''' <summary>
    ''' One handler serves five buttons and dispatches on the lowercased control name. The first
    ''' constant found in the name wins, so the order of these checks matters if the names overlap.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
            Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
            Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
            Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
            Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim lstr_Text_Btn As String = sender.Name.ToString.ToLower

        If lstr_Text_Btn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, _
                                     istr_Table_Name, _
                                     istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf lstr_Text_Btn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), _
                      Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf lstr_Text_Btn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Non-numeric text falls back to 1 here, while Next falls back to 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), _
                      Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf lstr_Text_Btn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last pass code 0; the navigation type alone selects the record.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf lstr_Text_Btn.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If

        lstr_Text_Btn = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default record is set only for a positive numeric code.
        If IsNumeric(Txt_Id.Text) Then
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, _
                                                          Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Non-numeric text opens the audit for code 0.
        Dim ldbl_Id As Double = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)

        Visualize_Audit(Me, istr_Table_Name, ldbl_Id)

    End Sub

    '========================================================================================================================================================================
    ' Eventos dos objetos da tela de cadastro em si
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------


    '========================================================================================================================================================================
    ' Eventos de objetos em específico(Textboxes para o caso de Get foco e Lost foco - Comboboxs Text changed)
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        '== Localiza o registro digitado
        If ibln_control_search Then
            ' Zero, blank and non-numeric text never trigger a search. Only blank text is reset to
            ' "0"; other non-numeric text stays as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                '== Somente localiza se o usuário digitou um código diferente do já carregado
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Localizar(Convert.ToDouble(sender.Text))
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
        '==
    End Sub

    ''' <summary>
    ''' This remembers the code shown when the field is entered, so LostFocus can skip reloading
    ''' when the user left the code unchanged.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        '== Trata caracteres de entrada do campo permitindo somente números inteiros
        Call Integer_Only(e.KeyChar)
        '==
    End Sub

    ''' <summary>
    ''' F3 inside the code field opens the search even without Ctrl.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text on focus happens only for user-driven focus, not while a search or
    ''' shortcut is running.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Descricao is re-cased only when the user leaves it, so values loaded by Search are shown
        ' as stored. Sigla is upper-cased by its CharacterCasing setting instead.
        If ibln_control_search Then sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

    End Sub

    '========================================================================================================================================================================
    ' Métodos e rotinas do formulário
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim ln_Return As Integer = -1

        ' The guard is off during the search because Search fills Txt_Id and this method may focus
        ' it. Without this, Txt_Id's focus handlers would run again and could start a second
        ' search.
        ibln_control_search = False

        ln_Return = Falcon_Dic.Mod_Query.Search(Me, _
                                                    ICtrl_Fields_Control_Search, _
                                                    IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, _
                                                    istr_Criterion_Owner, Navigate_Type, "", False)

        ' A return of -1 leaves the toolbar and idbl_Ctrl_Ids untouched. A return of 1 records the
        ' loaded code. A return of 0 resets the code to 0 and puts the cursor back in the field if
        ' it is enabled.
        If ln_Return > -1 Then
            If ln_Return = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf ln_Return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            ' The toolbar is reset for both found and not-found results.
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Bloqueando os campos de texto para entrada de dados itens 
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False

        ' This runs on every path, including when Search returns -1, so the focus handlers are
        ' re-enabled.
        ibln_control_search = True

    End Sub

End Class
