' A maintenance form for one record at a time of the table whose name is derived from the form's
' own name, reading through a matching "vw_" view when one exists. The constructor resolves the
' table and view names, takes optional caller parameters (a preset id, an owner criterion and a
' callback name), and builds the field list that Localizar hands to Mod_Query.Search. Toolbar
' clicks and keyboard shortcuts all end in Mod_Query calls, followed by a toolbar reset through
' Rule_Button_Registration_Default. The shared flag ibln_control_search is cleared while records
' are loaded or shortcuts run, so the focus handlers on the fields do not start a second lookup.
Imports System.Windows.Forms
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Situacao_Dmv

#Region "Variáveis - Opcional - Variáveis adicionais da tela."

#End Region

#Region "Construtor Padrão - Herança e Manipulação Obrigatória - Apenas alterar o prefixo na variável istr_Table_Name com o nome da tela."
    ''' <summary>
    ''' Example: if Normalize_Table_Name returns abc, the table name becomes `abc` and the candidate
    ''' view becomes `vw_abc`. Passing Nothing keeps the defaults: no owner criterion, no callback
    ''' and no record preloaded.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é requerida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'Definir qual a View Correspondente a essa tabela
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name makes Initialize_Controls and Localizar fall back to the table, so a
        ' form without a view still works.
        If Not Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = ""
        End If

        'Atualizar o nome do auditoria da tabela
        If Not IsNothing(Parameters_Forms) Then

            'Obtenho o evento a ser desconsiderado da lista de registro
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Obtendo o nome da tabela auditoria
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Verificar pesquisa para visualizar registro.
            If Parameters_Forms.Id > 0 Then
                ' Only a positive id is kept, and Load uses it to load that record; zero or a
                ' negative id leaves the form empty.
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Atualizo a situação dos botões
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        ' The field list is built on the UI thread, so it is ready before Load runs.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' The bare name, with backticks stripped, is passed here, whereas Localizar passes the
        ' quoted name to Search. The view takes precedence over the table, as it does in
        ' Localizar.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

#Region "Rotina Principal - Herança e Alteração Obbrigatória"
    Private Sub Frm_Cadastro_Tipo_Situacao_Dmv_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Defino o icone
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            ' When the owner is a list form, identified by the name prefix, this form is centred
            ' over it and then moved down 30 pixels.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        'Pesquisar pelo Campo de Login.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no owner criterion the toolbar gets its default state. With a criterion the id
            ' box is locked, so the record can only change through the owner's filter.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        'Carrego as imagens de sinalização
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        'Verificar pesquisa para visualizar registro.
        If idbl_Ctrl_Ids > 0 Then
            ' This runs after the signal images are loaded, so the image combo can show the loaded
            ' record's key.
            Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub
    Private Sub Frm_Cadastro_Tipo_Situacao_Dmv_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            ' Returns the user to the calling window once this form is gone.
            Owner.BringToFront()
        End If
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' The owner method is called late-bound with this form as its only argument. CallByName raises
    ''' an error at run time if the owner has no such public method.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Situacao_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'Atualizar a Lista da Tela
        If Not Owner Is Nothing AndAlso
            Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)

    End Sub
#End Region

#Region "Validação de Teclas de Atalho - Herança e Alteração Obbrigatória"
    ''' <summary>
    ''' Record navigation runs on key release, and only with Ctrl held alone: Ctrl+arrows step
    ''' first, previous, next and last, and Ctrl+F3 searches. A button that is disabled makes its
    ''' key do nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Situacao_Dmv_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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
    ''' The flag is cleared for the whole shortcut dispatch, so a button click that moves focus does
    ''' not also trigger the Txt_Id lookup. It is set back afterwards in both branches.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Situacao_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Removo o Evento de click dos campos para evitar dupla pesquisa
        If e.Control Then

            'Não disparar a rotina
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed without action. The C, D, G, H, M and O cases
                ' below do nothing and do not suppress the key.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N 'Botão Novo
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Botão Salvar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Botão Excluir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L 'Botão Localizar
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Botão Imprimir
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P ' Menu Padrão da Tela
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Botão Sair
                    e.SuppressKeyPress = True
                    ' Ctrl+F behaves like Escape: while Close is disabled it clicks New to cancel
                    ' the edit, otherwise it closes the form.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                        'Novo - Cancelar
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else

                        'Fechar a Tela
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            'Disparar a rotina
            ibln_control_search = True

        Else

            'Não disparar a rotina
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2 'Novo
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3 'Localizar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6 'Salvar
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7 'Imprimir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8 'Excluir
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F10 'Padrão da Tela.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then

                            'Novo - Cancelar
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        Else

                            'Fechar a Tela
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    ' Enter turns the flag back on before moving focus, so the LostFocus of the
                    ' control being left, such as Txt_Id, does run its lookup.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Focus moves forward among tab stops and nested controls, without
                        ' wrapping past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 fall through without suppressing the key.
                    Case Keys.F4 'Reservado API

                    Case Keys.F9 'Reservado API

                End Select

                'Disparar a rotina
                ibln_control_search = True
            End If
        End If

    End Sub
#End Region

#Region "Barra de Opções"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        'Configurar a tela para iniciar edição
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The same button toggles its caption. Its text is compared, in lower case and without the
        ' '&' mnemonic, to CO_Rule_New to decide whether focus goes to Txt_Sigla or to Txt_Id, and
        ' each only if enabled.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then

            'Verificar se a criação não está sendo realizada
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            'Verificar se a criação não está sendo realizada
            If Txt_Id.Enabled Then Txt_Id.Focus()

        End If

        'Carrego as imagens de sinalização
        Load_Image_In_ComboBox(Cbx_Imagem_Key, Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim Codigo_Retorno As Integer = -1
        ' Non-numeric text gives id 0: "abc" becomes 0 and "12" becomes 12.
        Dim Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'Salvar o registro principal
        Codigo_Retorno = Mod_Query.Save(Me, istr_Table_Name, Id, False, {Igl_Sinaleira}, {CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)

        ' A return of 1 resets the toolbar and a return of 2 offers reactivation. Any other value
        ' leaves the form as it is, so the user can correct the fields.
        If Codigo_Retorno = 1 Then

            'Salvar - Normal - Registro Criado ou Atualizado com Sucesso
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

        ElseIf Codigo_Retorno = 2 Then

            'Reativar Registro
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Reactivation is tried only after Yes, and the dialog defaults to No. The toolbar
                ' is reset only if the reactivation succeeds.
                If Mod_Query.Save_Reactivate({istr_Table_Name}, Id, "", "") Then

                    'Salvar - Reativado - Registro Reativado com Sucesso
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

                End If
            End If

        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        'Excluindo o registro principal.
        If Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then

            'Excluindo - Concluido
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' One handler serves five buttons. The lower-cased button name is tested against each
        ' constant in turn, and the first match wins.
        With sender.Name.ToString.ToLower
            If .Contains(CO_Btn_Manager_Search) Then
                ' The dynamic search is limited by the owner criterion, so a form opened from a
                ' filtered list only finds records within that filter.
                Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
            ElseIf .Contains(CO_Btn_Manager_Next) Then
                ' Next and previous start from the current id. Non-numeric text gives 0 for next
                ' and 1 for previous, while first and last ignore the id and pass 0.
                Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)
            ElseIf .Contains(CO_Btn_Manager_Previous) Then
                Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)
            ElseIf .Contains(CO_Btn_Manager_First) Then
                Localizar(0, CO_Navigate_First)
            ElseIf .Contains(CO_Btn_Manager_Last) Then
                Localizar(0, CO_Navigate_Last)
            End If
        End With
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As System.Object, e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        'Imprimir o Cadastro
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' A default record is set only for a numeric id greater than zero, so an empty or new form
        ' does nothing.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0 Then
                'Salvar o Registro Padrão.
                Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub
#End Region

#Region "Barra de Informação - Auditoria"
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Opens the audit trail for the current id, or for 0 when the id box is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
#End Region

#Region "Controles - Váriaveis"

    'Varáveis atribuídas a cada controle,
    'cujo título não será validado durante a pesquisa (consulta principal).
    Private istr_Criterion_Owner As String = String.Empty

    'Váriaveis relacionada a massa de dados
    Private idbl_Ctrl_Ids As Double = Nothing
    ''' <summary>
    ''' True lets user-driven focus and draw handlers act. It is False while Localizar fills the
    ''' controls and while a shortcut is being dispatched.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of the owner method called on closing; an empty string turns the callback off.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

#End Region

#Region "Variável Global dos Controles de Tela"

    ''' <summary>
    ''' Backtick-quoted table name, set once in the constructor and used by every save, delete,
    ''' search and print call.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Quoted view name, or empty when the view does not exist.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' This is filled by Initialize_Controls in the constructor and passed to every
    ''' Mod_Query.Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Controles - Método Validação"
    'Validação por teclas
    Private Sub Txt_Id_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.LostFocus
        ' A lookup starts only when the id differs from the one captured on GotFocus, so tabbing
        ' through without editing does not reload. For example, GotFocus stores 5, the user types
        ' 7, and LostFocus calls Localizar(7).
        If ibln_control_search Then

            'Ainda não executando ativação por código
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If

            ElseIf sender.Text.ToString.Trim.Length = 0 Then

                ' Blank text is normalized to "0" rather than left empty.
                sender.Text = "0"

            End If

        End If
    End Sub
    Private Sub Txt_Id_GotFocus(sender As System.Object, e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id shown on entry, as the baseline for the change check in LostFocus.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' Unlike the form-level F3, this clicks Search without checking whether the button is
        ' enabled or visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If ibln_control_search Then
            ' Selecting all lets a typed value replace the old one.
            sender.SelectAll()
        End If
    End Sub
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Only the description is reformatted on leave; the acronym gets select-all on entry
            ' but no formatting.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        ' While Localizar is running, the combo items are not custom-drawn with the signal images.
        If ibln_control_search Then
            ComboBox_DrawItem(sender, e, Igl_Sinaleira)
        End If
    End Sub

#End Region

#Region "Métodos"
    'Localizar e Atualizar Informações do Formulário
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")
        Dim Codigo_Retorno As Integer = -1
        ' Clearing the flag stops the text and focus changes made by Search, and the Txt_Id.Focus
        ' below, from running Localizar again through the Txt_Id handlers.
        ibln_control_search = False
        Codigo_Retorno = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' Search codes: 1 means a record was loaded and its id becomes the new baseline, and 0
        ' means nothing was found, so the id box is reset to 0 and focused if enabled. A negative
        ' code skips the toolbar reset.
        If Codigo_Retorno > -1 Then
            If Codigo_Retorno = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) 'Para mudança de registro
            ElseIf Codigo_Retorno = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            ' For any non-negative code the toolbar is reset to the state after a search.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' The id box is locked again after every search, whatever the result, while an owner
        ' criterion is active.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ' The flag is restored last, after all programmatic focus changes have finished.
        ibln_control_search = True
    End Sub
#End Region

End Class
