Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Sup.Clas_Main

''' <summary>
''' This form maintains installation types of transformer equipment. Its table and view names come
''' from the form name, and an optional owner criterion restricts which records it shows.
''' </summary>
Partial Public Class Frm_Cadastro_Tipo_Instalacao_Eq_Transformador

#Region "Declarações"

    '-----------Variáveis de trabalho-------------------------------------------
    Dim istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' This holds the Id of the last record loaded or the Id present when Txt_Id got focus. A value
    ''' above 0 from the constructor makes Load open that record.
    ''' </summary>
    Dim idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True lets the focus handlers run. Shortcuts and Localizar set it False while they move focus
    ''' and set it back after.
    ''' </summary>
    Dim ibln_control_search As Boolean = True
    ''' <summary>
    ''' This names the owner method called on closing, with an empty string meaning none.
    ''' </summary>
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty
    '---------Fim das Variáveis de Trabalho-------------------------------------

    '---------Variáveis de Desempenho-------------------------------------------
    Dim ICtrl_Fields_Control_Search As Control() = Nothing
    '---------Fim das Variáveis de Desempenho-----------------------------------

#End Region

#Region "Construtores"

    Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        'Inicializa os componentes do Windows Form
        InitializeComponent()

        ' The table name comes from the form name, wrapped in backticks, and the view name adds a
        ' vw_ prefix. For example, a normalized name abc gives `abc` and `vw_abc`. An empty view
        ' name below means "use the table".
        istr_Table_Name = "`" + Normalize_Table_Name(Me.Name) + "`"
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"

        'Verifica se a VIEW existe na estrutura
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then

            ' A missing value becomes an empty string. Both IIf branches are evaluated, which is
            ' harmless for these property reads.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' An Id above 0 is kept so that Load opens that record, and only then is the toolbar
            ' adjusted for the owner criterion.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' The field list for Search is built here on the UI thread and kept in
        ' ICtrl_Fields_Control_Search, which Localizar passes to Search.
        Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()

        ' The view is used when it exists and the table otherwise, with backticks removed for this
        ' call.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

    End Sub

#End Region

#Region "Eventos"


    Private Sub Frm_Cadastro_Tipo_Instalacao_Eq_Transformador_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Verifica se o formulário atual é a filho de algum formulário
        If Not Owner Is Nothing Then

            Icon = Owner.Icon

            ' A form opened from a list form is centred on it and moved 30 pixels down, so the
            ' list stays partly visible.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then

                Center_Form_By_Owner(Me, Owner)
                Top += 30

            End If

        End If

        If istr_Criterion_Owner.Trim().Length = 0 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)

        Else

            ' With an owner criterion, the Id cannot be typed, so the form stays on records of
            ' that owner.
            Txt_Id.Enabled = False

        End If

        'Caso o parameters seja maior que 0, será realizada uma pesquisa ao carregar o form
        If idbl_Ctrl_Ids > 0 Then

            Localizar(idbl_Ctrl_Ids)

        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Instalacao_Eq_Transformador_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Owner Is Nothing Then

            'Força o formulário pai ir para o primeiro plano
            Owner.BringToFront()

        End If

        Me.Dispose()

    End Sub


    Private Sub Frm_Cadastro_Tipo_Instalacao_Eq_Transformador_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Verifica se o formulário é um filho e chama o seu respectivo método para o devido controle
        If Not Owner Is Nothing Then

            If istr_Method_Exclude_Form_List.Trim().Length > 0 Then

                ' The owner's method is called by name at run time, with this form as the one
                ' argument. The owner must expose a method of that name taking one argument, or
                ' CallByName throws while the form closes.
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Instalacao_Eq_Transformador_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.Control Then

            ' Only Ctrl plus an arrow or F3 is handled here. Up goes to the first record, Left to
            ' the previous, Right to the next and Down to the last, each only while its button is
            ' enabled.
            If Not e.Alt AndAlso Not e.Shift Then   'Testa se apenas Ctrl + seta foi pressionado

                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3

                        e.SuppressKeyPress = True

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' KeyPreview is True in the designer, so these shortcuts reach the form before the focused
    ''' control. Each button is clicked only when enabled and visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Instalacao_Eq_Transformador_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        '--------------------------Teclas de Atalho---------------------------------------------------------
        'ALERTAR QUANDO REALIZAR ALTERAÇÕES EM QUALQUER TECLA DE ATALHO
        'CONTROLE DE TECLAS DE ATALHO DESTE FORMULÁRIO
        'A+     BOTÃO ADICIONAR                             OK
        'C+     BOTÃO CANCELAR
        'D+
        'E+     BOTÃO EXCLUIR                               OK
        'F+     BOTÃO FECHAR                                OK
        'G+
        'H+
        'I+     BOTÃO IMPRIMIR                              OK
        'L+     BOTÃO LOCALIZAR                             OK
        'M+
        'N+     BOTÃO NOVO                                  OK
        'O+
        'P+     BOTÃO PADRÃO                                OK
        'S+     BOTÃO SALVAR                                OK
        'B+     BOTÃO BDGD                                  OK
        'Teclas de Atalho Não SET
        'F2     BOTÃO NOVO                                  OK
        'F3     BOTÃO LOCALIZAR                             OK
        'F4     BOTÃO CANCELAR
        'F5     BOTÃO ATUALIZAR
        'F6     BOTÃO SALVAR                                OK
        'F7     BOTÃO IMPRIMIR                              OK
        'F8     BOTÃO EXCLUIR                               OK
        'F9     BOTÃO ADICIONAR
        'F10    BOTÃO PADRÃO                                OK
        'F11
        'F12
        'Esc    BOTÃO NOVO                                  OK
        'Enter  NEXT CONTROLE                               OK

        If e.Control Then

            ' While a shortcut runs, the focus handlers of Txt_Id and the text fields are switched
            ' off. Focus moves caused by PerformClick then start no second lookup and reformat
            ' nothing. The flag is set back to True once the Select ends.
            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.A

                    'A+     BOTÃO ADICIONAR                             OK

                    e.SuppressKeyPress = True

                    'Não existe uma TOOLBOX ADICIONAR

                Case Keys.C

                    'C+     BOTÃO CANCELAR

                    'Não existe uma TOOLBOX CANCELAR

                Case Keys.D

                    'D+

                Case Keys.E

                    'E+     BOTÃO EXCLUIR                               OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F

                    'F+     BOTÃO FECHAR                                OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    ' Ctrl+F closes the form only when Fechar is enabled. Otherwise it acts as
                    ' Novo and clears the record instead of closing.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else

                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.G

                    'G+

                Case Keys.H

                    'H+

                Case Keys.I

                    'I+     BOTÃO IMPRIMIR                              OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.L

                    'L+     BOTÃO LOCALIZAR                             OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.M

                    'M+

                Case Keys.N

                    'N+     BOTÃO NOVO                                  OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.O

                    'O+

                Case Keys.P

                    'P+     BOTÃO PADRÃO                                OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.S

                    'S+     BOTÃO SALVAR                                OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.B

                    'B+     BOTÃO BDGD                                  OK

                    e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la vária vezes na próxima tela

                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

            End Select

            ibln_control_search = True

        Else

            ' Keys held with Alt or Shift are ignored here.
            If Not e.Alt AndAlso Not e.Shift Then   'Testa se nenhuma tecla modificadora foi pressionada

                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2

                        'F2     BOTÃO NOVO                                  OK

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3

                        'F3     BOTÃO LOCALIZAR                             OK

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    Case Keys.F5

                        'F5     BOTÃO ATUALIZAR

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        'Não existe uma TOOLBOX ATUALIZAR

                    Case Keys.F6

                        'F6     BOTÃO SALVAR                                OK

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7

                        'F7     BOTÃO IMPRIMIR                              OK

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8

                        'F8     BOTÃO EXCLUIR                               OK

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10

                        'F10    BOTÃO PADRÃO                                OK

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11

                        'F11

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                    Case Keys.F12

                        'F12

                        e.SuppressKeyPress = True            'Quando um pop-up, ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                    Case Keys.Escape

                        'Esc    BOTÃO NOVO                                  OK

                        e.SuppressKeyPress = True            'Quando um (pop-up), ou uma confirmação desabilita as ações do teclado, é necessário suprimir a tecla para não repeti-la várias vezes na próxima tela

                        ' Esc follows the same rule as Ctrl+F.
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        Else

                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    Case Keys.Enter

                        'Enter  NEXT CONTROLE                               OK

                        ibln_control_search = True

                        e.SuppressKeyPress = True
                        ' Focus moves forward among tab stops, including nested controls, without
                        ' wrapping past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)


                    Case Keys.F4

                        'F4     BOTÃO CANCELAR

                    Case Keys.F9

                        'F9     BOTÃO ADICIONAR

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Close()

    End Sub


    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The mnemonic "&" is removed before comparing, so "&Novo" becomes "novo". A match sends
        ' focus to the Id, and any other caller sends it to Sigla.
        If sender.Text.ToString().ToLower().Replace("&", "") <> CO_Rule_New Then

            If Txt_Sigla.Enabled Then

                'Dá o foco para o controle Sigla
                Txt_Sigla.Focus()

            End If

        Else

            If Txt_Id.Enabled Then

                'Dá o foco para o controle Id
                Txt_Id.Focus()

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' Save returns 1 when saved and 2 when the record exists but is deactivated, with -1 as
        ' the start value. Any other result leaves the toolbar as it was.
        Dim lint_result_operation As Integer = -1
        Dim lbll_Id As Double

        'Inicializa as variáveis com o valor da chave do registro
        lbll_Id = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'Executa o comando de salvar/atualizar
        lint_result_operation = Save(Me, istr_Table_Name, lbll_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        'Torna OK o comando de salvar/atualizar
        If lint_result_operation = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        Else

            If lint_result_operation = 2 Then 'Registro está desativado, perguunta se deseja reativá-lo

                ' No is the default button, so pressing Enter does not reactivate the record.
                If MessageBox.Show("Este registro está desativado." + vbNewLine + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                    'Também realiza um processo de reativação mesmo sem modificações nos campos
                    If Save_Reactivate({istr_Table_Name}, lbll_Id, "", "") Then

                        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                    End If

                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' A non-numeric Id is sent as 0.
        If Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves search and the four navigation buttons, told apart by the lowercased
    ''' button name. The first constant found in the name decides the action, so the order of the
    ''' tests matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click

        Dim lstr_Button_Select As String

        lstr_Button_Select = sender.Name.ToString().ToLower()

        If lstr_Button_Select.Contains(CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf lstr_Button_Select.Contains(CO_Btn_Manager_Next) Then

            ' A non-numeric Id navigates next from 0.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf lstr_Button_Select.Contains(CO_Btn_Manager_Previous) Then

            ' Previous falls back to 1 instead of 0 when the Id is not numeric.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf lstr_Button_Select.Contains(CO_Btn_Manager_First) Then

            ' For first and last, the navigation type decides the record and the Id passed is not
            ' used.
            Localizar(0, CO_Navigate_First)

        ElseIf lstr_Button_Select.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)

        End If

        lstr_Button_Select = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' A default is set only for a numeric Id above 0, so a new record with Id 0 is never
        ' marked.
        If IsNumeric(Txt_Id.Text) Then

            If Convert.ToDouble(Txt_Id.Text) > 0 Then

                Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click

        ' The settings dialog is modal, with this form as its owner.
        Dim FrmBDGD As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")

        'Exibe o formulário
        FrmBDGD.ShowDialog(Me)

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' The Id goes to Visualize_Audit as the raw text, or 0 when it is not numeric.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

    End Sub

    Private Sub Txt_Id_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then

            ' The lookup runs only for an Id above 0 that differs from the value held when the
            ' field got focus. For example, entering with 5, typing 7 and leaving calls
            ' Localizar(7), while leaving with 5 unchanged does nothing. A blank field is reset to
            ' "0", and other non-numeric text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Localizar(Convert.ToDouble(sender.Text))

            Else

                If sender.Text.ToString().Trim().Length = 0 Then sender.Text = "0"

            End If

        End If

    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search Then

            sender.SelectAll()

            ' This stores the Id present on entry, so LostFocus can tell whether the user changed
            ' it.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True

            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' The text is selected on entry only while no shortcut or lookup is running.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If ibln_control_search Then

            sender.SelectAll()

        End If

    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As System.EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search Then

            ' Only Descricao is reformatted on leaving. Sigla is already upper case through
            ' CharacterCasing in the designer.
            sender.Text = Get_First_ToUpper(sender.Text.ToString(), False)

        End If

    End Sub

#End Region

#Region "Métodos"

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim lint_result_operation As Integer = -1

        ibln_control_search = False

        ' The view is searched when it exists and the table otherwise.
        lint_result_operation = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim().Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        If lint_result_operation > -1 Then

            ' Nothing for an Integer is 0, so the ElseIf below tests for a result of 0, when no
            ' record was found. On 0 the Id resets to "0" and takes focus. A negative result skips
            ' the whole block, including the toolbar update.
            If lint_result_operation = 1 Then

                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

            ElseIf lint_result_operation = Nothing Then

                If Txt_Id.Enabled Then

                    ' The number is stored as the text "0".
                    Txt_Id.Text = 0
                    Txt_Id.Focus()

                End If

            End If

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        ' An owner criterion keeps the Id locked whatever state the toolbar rule left, so the
        ' record stays within that owner.
        If istr_Criterion_Owner.Trim().Length > 0 Then Txt_Id.Enabled = False

        ibln_control_search = True

    End Sub

#End Region

End Class
