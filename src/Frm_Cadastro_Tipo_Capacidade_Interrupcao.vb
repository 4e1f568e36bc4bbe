Imports System.Windows
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports System.Convert
Imports Falcon_Dic.Mod_Structure_Table

Partial Public Class Frm_Cadastro_Tipo_Capacidade_Interrupcao

#Region "Atributos"

    ''' <summary>
    ''' Critério utilizado para localizar as informações
    ''' </summary>
    ''' <remarks></remarks>
    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Id utilizado indexar o último registro aberto no formulário
    ''' </summary>
    ''' <remarks></remarks>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' Atributo de controle do formulário, para verificar, quando existe o preenchimento de apenas parte dos campos
    ''' Evitando passar no processo de pesquisa.
    ''' </summary>
    ''' <remarks></remarks>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Atributo que armazena se há necessidade de excluir o formulário da lista que indica que está aberto
    ''' </summary>
    ''' <remarks></remarks>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Armazena o nome da Tabela Principal utilizada pelo formulário.
    ''' </summary>
    ''' <remarks></remarks>
    Private istr_Table_Name As String = String.Empty

    ''' <summary>
    ''' Armazena o nome da View usada como principal, se existir pelo formulário.
    ''' </summary>
    ''' <remarks></remarks>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Stays Nothing until Initialize_Controls has run.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region

#Region "Construtores"

    ''' <summary>
    ''' Construtor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' O Método chamada é necessária para o Windows Form Designer.
        InitializeComponent()

        ' Define o nome da Tabela Principal e no View se houver
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The view name is built from the bare table name and wrapped in backticks again. A table
        ' `abc` gives `vw_abc`.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' When no such view exists the name is cleared. Search and the field list then fall back
        ' to the table.
        If Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        ' Verifica se existe parâmetro a ser carregado no formulário
        If Information.IsNothing(Parameters_Forms) = False Then

            ' Turns a missing value into an empty string, so later .Trim calls on these fields
            ' cannot fail.
            istr_Method_Exclude_Form_List = IIf(Information.IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            istr_Criterion_Owner = IIf(Information.IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' A record is preloaded only for a positive Id. The toolbar is then set up for the
            ' owner criterion, and Load calls Localizar.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' The search field list and decimal formats are prepared on the UI thread, before Load
        ' can call Localizar.
        Initialize_Controls()

    End Sub

#End Region

#Region "Métodos Privados"

    ''' <summary>
    ''' Iniciliza os objetos do formulário
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Controls()

        ' Get_Fields_Control receives the name without backticks, while Set_Format_Field_Decimal
        ' receives the table name with them.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Carrega o formulário e localiza o registro informado, se houver
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Tipo_Capacidade_Interrupcao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Information.IsNothing(Me.Owner) = False Then

            Me.Icon = Me.Owner.Icon

            '#A identificação visual que foi aberto por uma lista
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) = True Then
                ' When opened from a list form, the screen is centred on the owner and moved 30
                ' pixels down.
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        ' Without an owner criterion the standard toolbar rule applies. With one, the code field
        ' is locked because the record belongs to the calling screen.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else

            '#Ao lançar via filho, por outra tela, não deixa alterar o ID
            Txt_Id.Enabled = False

        End If

        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids)
        End If

    End Sub

    ''' <summary>
    ''' Verifica se está aberta alguma lista, para trazer o foco
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Tipo_Capacidade_Interrupcao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        '#Trata para trazer o form Pai para o primeiro plano
        If Information.IsNothing(Me.Owner) = False Then
            Me.Owner.BringToFront()
        End If

        ' Disposes the form as soon as it closes, so this instance cannot be shown again.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Tipo_Capacidade_Interrupcao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        '#Efetua a exclusão da lista
        If Information.IsNothing(Me.Owner) = False Then

            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Calls the owner method whose name the caller passed in, late-bound and with this
                ' form as the argument. This runs in FormClosing, so the owner still gets the live
                ' form. A name the owner does not have raises an error at run time.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Evento que aciona quando a tecla é liberada e identifica quando foi pressionado ctrl
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Tipo_Capacidade_Interrupcao_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        ' KeyPreview is on, so the form sees these keys before the focused control does.
        ' Navigation is handled on KeyUp, and the other shortcuts on KeyDown.
        If e.Control = True Then

            If e.Alt = False And e.Shift = False Then

                Select Case e.KeyCode

                    Case Forms.Keys.Up

                        'Ctrl + seta para cima
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                    Case Forms.Keys.Left

                        'Ctrl + seta para esquerda
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Forms.Keys.Right

                        'Ctrl + seta para direita
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If

                    Case Forms.Keys.Down

                        'Ctrl + seta para baixo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If

                    Case Forms.Keys.F3

                        'Ctrl + F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Capacidade_Interrupcao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.Control = True Then

            ' The flag stays off while a Ctrl shortcut runs, so focus changes caused by the button
            ' action do not trigger a lookup or formatting. It is restored at the end.
            ibln_control_search = False

            Select Case e.KeyCode

                'Ctrl + A
                Case Forms.Keys.A
                    ' This shortcut is only swallowed and has no action on this screen.
                    e.SuppressKeyPress = True
                    '· Todos
                    '· Em Listas: Marcar ou desmarcar todos.

                'Ctrl + N
                Case Forms.Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                'Ctrl + S
                Case Forms.Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                'Ctrl + E
                Case Forms.Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                'Ctrl + L
                Case Forms.Keys.L
                    e.SuppressKeyPress = True
                    'Localizar
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                'Ctrl + I
                Case Forms.Keys.I
                    e.SuppressKeyPress = True
                    'Imprimir
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                'Ctrl + B
                Case Forms.Keys.B
                    ' This shortcut is only swallowed and has no action on this screen.
                    e.SuppressKeyPress = True
                    'Pesquisar

                'Ctrl + P
                Case Forms.Keys.P
                    e.SuppressKeyPress = True
                    'Padrão
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                'Ctrl + F
                Case Forms.Keys.F
                    e.SuppressKeyPress = True
                    'Fechar ou Cancelar
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These empty cases do nothing and leave the key unsuppressed, so the focused
                ' control still receives Ctrl+C and the other keys listed here.
                Case Forms.Keys.C
                Case Forms.Keys.D
                Case Forms.Keys.G
                Case Forms.Keys.H
                Case Forms.Keys.M
                Case Forms.Keys.O
            End Select

            ibln_control_search = True

        Else

            If e.Alt = False And e.Shift = False Then

                ' The same applies to plain function keys. It is restored after the Select,
                ' whichever key was pressed.
                ibln_control_search = False

                Select Case e.KeyCode

                    Case Forms.Keys.F2
                        '· Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Forms.Keys.F3
                        '· Localizar
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Forms.Keys.F5
                        e.SuppressKeyPress = True

                    Case Forms.Keys.F6
                        '· Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Forms.Keys.F7
                        '· Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Forms.Keys.F8
                        '· Excluir
                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Forms.Keys.F10
                        '· Padrao
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If

                    Case Forms.Keys.F11
                        e.SuppressKeyPress = True

                    Case Forms.Keys.F12
                        'Print Screen

                        e.SuppressKeyPress = True

                    Case Forms.Keys.Escape
                        '· Fechar
                        e.SuppressKeyPress = True

                        ' While Fechar is disabled, Escape acts as cancel through the Novo button
                        ' instead of closing.
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' Enter is the one key that turns the search flag back on before moving focus.
                    ' Leaving Txt_Id with Enter therefore runs its LostFocus lookup, and entering
                    ' Txt_Valor strips its formatting.
                    Case Forms.Keys.Enter
                        'Dica: Ao pressionar enter, o setfoco passa para o próximo controle, como KeyDown acima.
                        ibln_control_search = True
                        e.SuppressKeyPress = True

                        ' This moves forward through tab stops only, into nested containers, and
                        ' without wrapping past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Forms.Keys.F4
                       'Não definido

                    Case Forms.Keys.F9
                       'Não definido

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Fecha o Formulário
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Abre o formulário para digitar um novo registro
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' Compares the caption in lower case without "&" against CO_Rule_New; "&Novo" becomes
        ' "novo". On a match focus goes to the code, otherwise to the value.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            '#Passa o foco para o campo valor
            If Txt_Valor.Enabled = True Then
                Txt_Valor.Focus()
            End If

        Else

            '#Se foi clicado para novo
            If Txt_Id.Enabled = True Then
                Txt_Id.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Salva os dados
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Save_Success As Integer = -1
        ' A code that is not numeric is saved as 0.
        Dim dbl_Ctrl_Ids As Double = ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        int_Save_Success = Mod_Query.Save(Me, istr_Table_Name, dbl_Ctrl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Save is treated as returning 1 for success and 2 for an existing deactivated record. Any
        ' other result leaves the toolbar as it was.
        If int_Save_Success = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf int_Save_Success = 2 Then

            ' The default button is No, so pressing Enter does not reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", _
                               Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The toolbar is reset only when reactivation succeeds.
                If Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Ctrl_Ids, "", "") Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Exclui um registro
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        If Mod_Query.Exclude(Me, istr_Table_Name, ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), "", "", True) = True Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' Localiza um registro
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, _
                                 Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
                                 Tsp_Barra_Opcoes_Tsb_Anterior.Click, _
                                 Tsp_Barra_Opcoes_Tsb_Proximo.Click, _
                                 Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        ' Dispatch relies on substrings of the lower-cased button name, and the first match wins.
        ' Renaming a toolbar button changes which branch runs.
        Dim str_Tool_Navigation As String = sender.Name.ToString.ToLower

        '#Se está querendo localizar registro de forma visual (pesquisar)
        If str_Tool_Navigation.Contains(CO_Btn_Manager_Search) Then

            '#Chama o form de pesquisa padrão.
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            '#Próximo Registro
        ElseIf str_Tool_Navigation.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from code 0 when the field is not numeric.
            Localizar(ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0)), CO_Navigate_Next)

            '#Registro anterior
        ElseIf str_Tool_Navigation.Contains(CO_Btn_Manager_Previous) Then
            ' Previous starts from code 1 when the field is not numeric.
            Localizar(ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 1)), CO_Navigate_Previous)

            '#Primeiro Registro
        ElseIf str_Tool_Navigation.Contains(CO_Btn_Manager_First) Then
            ' First and Last ignore the current code and pass 0 with their navigation type.
            Localizar(0, CO_Navigate_First)

            '#Último Registro
        ElseIf str_Tool_Navigation.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)

        End If

        str_Tool_Navigation = Nothing
    End Sub

    ''' <summary>
    ''' Imprime o cadastro do formulário
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Deifine uma situação de ativo apenas para o registro, pois nesta tabela, 
    ''' podemos ter apenas um registro direcionado como padrão.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) Then

            ' Only a positive numeric code is marked as the default. The toolbar is not changed
            ' afterwards.
            If ToDouble(Txt_Id.Text) > 0 Then
                Mod_Query.Set_Default_Registry(istr_Table_Name, ToDouble(Txt_Id.Text), "", "")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Ao dar dois cliques, no modo de exibição, chama a função para ler os dados sobre a movimentação
    ''' desta tela
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' IIf passes the code as text, or the integer 0 when it is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))
    End Sub

    ''' <summary>
    ''' Localiza o dados
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus

        '#Só permiti pesquisar se o sistema está pronto para isso
        If ibln_control_search = True Then

            ' IIf returns Object here, so the comparison with 0 is late-bound. Non-numeric text
            ' counts as 0 and is never searched.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                '#Validação para não realizar duas consultas ao mesmo registro
                If idbl_Ctrl_Ids <> ToDouble(sender.text) Then

                    '#Localiza os dados do registro
                    Localizar(ToDouble(sender.Text))

                End If

            Else

                ' Only an empty field is reset to "0". Non-numeric text or "0" is left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Configura os dados que serão utilizados na pesquisa (armazena o código informado no campo de pesquisa, 
    ''' para se comparar no lost focus)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search = True Then

            sender.SelectAll()
            ' Remembers the code present when the field was entered. LostFocus compares against
            ' it, so tabbing through without changing the code does not reload the record.
            idbl_Ctrl_Ids = ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If

    End Sub

    ''' <summary>
    ''' Permite somente numeros
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Forms.Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles _
        Txt_Descricao.GotFocus

        If ibln_control_search = True Then
            sender.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Campo do valor que não aceita letras, apenas números e uma vírgula
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Valor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress

        ' Restricts keystrokes before the description is recalculated.
        Decimal_Only(sender, e, 19, 2)

        ' KeyPress fires before the typed character is inserted, so this call sees the previous
        ' text. TextChanged picks up the new value.
        Self_Description()

    End Sub

    ''' <summary>
    ''' Formata o número o avaliar que o número foi informado.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Valor_LostFocus(sender As Object, e As EventArgs) Handles Txt_Valor.LostFocus

        If ibln_control_search = True Then

            ' Display formatting is applied only when the user leaves the field, not while a
            ' record is being loaded.
            Format_Number_Tag(sender)

            Self_Description()

        End If

    End Sub

    ''' <summary>
    ''' Formata o número antes formatado para registro a ser digitado.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Valor_GotFocus(sender As Object, e As EventArgs) Handles Txt_Valor.GotFocus

        If ibln_control_search = True Then

            ' Removes display formatting before editing by converting to Double and back to text
            ' with the current culture. For example, "1.250,50" becomes "1250,5" under a
            ' comma-decimal culture. Text that is not numeric becomes "0".
            sender.Text = ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

            sender.SelectAll()

            Self_Description()

        End If

    End Sub

    ''' <summary>
    ''' Atualiza a descrição de acordo com a capacidade de interrupção
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Valor_TextChanged(sender As Object, e As EventArgs) Handles Txt_Valor.TextChanged

        ' This guard matters because Localizar turns the flag off while it fills the fields.
        ' Without it, loading a record would overwrite the stored description with the generated
        ' one.
        If ibln_control_search = True Then
            Self_Description()
        End If

    End Sub

#End Region

#Region "Métodos Privados"

    ''' <summary>
    ''' Altera o campo descrição para incluir o valor corrente em kA
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Self_Description()

        If ToDouble(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) > 0 Then

            ' A user-written description is kept as long as it still contains the "<value> kA"
            ' text, e.g. "Disjuntor 25,5 kA" for a value of 25,5.
            If Txt_Descricao.Text.Contains(ToDouble(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) & " kA") = False Then
                Txt_Descricao.Text = ToDouble(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) & " kA"
            End If

        Else

            Txt_Descricao.Text = "Não informada"

        End If

        'Força o desenho dos campos
        Txt_Descricao.Refresh()

    End Sub

#End Region

#Region "Métodos Públicos"

    ''' <summary>
    ''' Localiza um registro vindo de outra tela.
    ''' </summary>
    ''' <param name="Id">ID ou código de pesquisa.</param>
    ''' <param name="Navigate_Type">Indica um navegação limitadora de consulta, para trazer
    ''' dados e por exemplo até verificar o próximo cliente, inclui interface para isso.</param>
    ''' <remarks></remarks>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Search_Success As Integer = -1

        ' The flag stays off for the whole search. Filling Txt_Id and Txt_Valor fires their focus
        ' and text events, and this keeps those events from starting another search or rewriting
        ' the description.
        ibln_control_search = False

        ' The view is used when it exists, otherwise the table. The field list comes from
        ' Initialize_Controls.
        int_Search_Success = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A negative result leaves both the fields and the toolbar state unchanged.
        If int_Search_Success > -1 Then

            ' Storing the loaded code keeps the next LostFocus on Txt_Id from repeating the same
            ' lookup.
            If int_Search_Success = 1 Then

                'Salva o último código aberto
                idbl_Ctrl_Ids = ToDouble(IIf(IsNumeric(Txt_Id.Text) = True, Txt_Id.Text, 0))

            ElseIf int_Search_Success = 0 Then

                ' When the code is not found, the field is reset and focused only if it is
                ' editable. A locked child-screen code is left unchanged.
                If Txt_Id.Enabled = True Then
                    'Não localizou
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' Keeps the code locked for screens opened with an owner criterion, even after the toolbar
        ' rule above has run.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If

        ' Every path through this method turns the flag back on, including a failed search, so the
        ' field events work again afterwards.
        ibln_control_search = True

    End Sub

#End Region

End Class
