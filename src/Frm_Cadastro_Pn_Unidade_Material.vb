#Region " Options "

Option Explicit On
Option Infer Off

#End Region

#Region " Imports "

Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Mod_Query
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sys.Clas_Log
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Clas_Forms

#End Region

#Region " Frm_Cadastro_Pn_Unidade_Material "

Partial Public Class Frm_Cadastro_Pn_Unidade_Material

#Region " Variables "

    Private istr_Criterion_Owner As String = String.Empty

    ''' <summary>
    ''' Code of the record last loaded or focused; 0 means none.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0

    ''' <summary>
    ''' True for user-driven focus changes; False while keys or searches move focus by code.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty

    Private istr_View_Name As String = String.Empty

    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region
#Region " Construtores "

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Inicialização - Nao mexer
        Me.InitializeComponent()

        'Parametros iniciais do formulário. - Nao mexer
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is the table name with "vw_" in front, quoted again. For example, `t`
        ' gives `vw_t`.
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name marks that the view does not exist.
        If Not Valid_Table_Exists(Me.istr_View_Name, "") Then Me.istr_View_Name = String.Empty

        If Not IsNothing(Parameters_Forms) Then
            ' Aqui você pode manipular opções especiais.
            Me.istr_Method_Exclude_Form_List = CType(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List), String)
            Me.istr_Criterion_Owner = CType(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner), String)

            ' Only a positive Id is kept. Load then opens that record, and the toolbar is
            ' restricted to the owner criterion.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If

        End If

        'Inicializa controles - Nao mexer
        ' Runs on the UI thread before Load, so ICtrl_Fields_Control_Search is ready for
        ' Localizar.
        Me.Initialize_Controls()

    End Sub

#End Region
#Region " Inicialize "

    Private Sub Initialize_Controls()

        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, Me.istr_Table_Name.Replace("`", ""), SS_All, "", False)

    End Sub

#End Region
#Region " Eventos "

    Private Sub Frm_Cadastro_Pn_Unidade_Material_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Me.Owner Is Nothing Then Me.Icon = Me.Owner.Icon

        ' Without an owner criterion the toolbar starts in its post-delete state. With one, the
        ' code cannot be typed, so the window stays on the records that criterion allows.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' A record passed in by the caller is opened with the broad navigation mode.
        If Me.idbl_Ctrl_Ids > 0 Then Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Pn_Unidade_Material_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        ' The form disposes itself once closed, so it cannot be shown again.
        Me.Dispose()

    End Sub

    Private Sub Frm_Cadastro_Pn_Unidade_Material_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The owner runs the named method with this form as argument, and only when both the owner
        ' and the method name are set.
        If Not Me.Owner Is Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then

                'Chama meu Owner que é o meu parente Pai e pede para ele executar o método que é meu Form filho está pedindo para executar. - Nao mexer
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+arrow navigation and Ctrl+F3 are handled on KeyUp, and only when neither Alt nor Shift
    ''' is held. KeyPreview lets the form see these keys before the focused control does.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Unidade_Material_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Keys.Up

                        e.SuppressKeyPress = True 'Ctrl + Seta Cima do teclado
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left

                        e.SuppressKeyPress = True 'Ctrl + Seta Esquerda do teclado
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right

                        e.SuppressKeyPress = True 'Ctrl + Seta Direita do teclado
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down

                        e.SuppressKeyPress = True 'Ctrl + Seta Baixo do teclado
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3

                        e.SuppressKeyPress = True 'Ctrl + F3 do teclado
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl shortcuts and the plain keys below set ibln_control_search to False while they run, so
    ''' the focus handlers fired by PerformClick neither select text nor run Localizar. The flag is
    ''' set back to True after the Select.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Unidade_Material_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.A

                    e.SuppressKeyPress = True
                    'SelectAll

                Case Keys.N

                    e.SuppressKeyPress = True 'Ctrl + N do Teclado
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S

                    e.SuppressKeyPress = True 'Ctrl + S do Teclado
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E

                    e.SuppressKeyPress = True 'Ctrl + E do Teclado
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L

                    e.SuppressKeyPress = True 'Ctrl + L do Teclado
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I

                    e.SuppressKeyPress = True 'Ctrl + I do Teclado
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B

                    e.SuppressKeyPress = True
                    'Anterior

                Case Keys.P

                    e.SuppressKeyPress = True 'Ctrl + P do Teclado
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' Ctrl+F and Escape close the form only while Fechar is enabled. Otherwise they
                ' act as Novo, and only if Novo is enabled and visible.
                Case Keys.F 'Ctrl + F do Teclado - Nao mexer

                    e.SuppressKeyPress = True 'Exit
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C

                    'Copiar

                Case Keys.D

                    'Deletar

                Case Keys.G

                    'Ok - Concluído

                Case Keys.H

                    'Substituir

                Case Keys.M

                    'Memorizar

                Case Keys.O

                    'Operação

            End Select

            ibln_control_search = True

        ElseIf Not e.Alt AndAlso Not e.Shift Then 'Se não estiver pressionando o alt ou o shift somente teclas com F_12 for pressionado.
            ibln_control_search = False

            Select Case e.KeyCode 'Processo clicado no toolbar
                'Limpar
                Case Keys.F2

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.F5

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is 
                    'Anterior
                Case Keys.F6

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F10

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11

                    e.SuppressKeyPress = True
                Case Keys.F12

                    e.SuppressKeyPress = True
                Case Keys.Escape

                    e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.Enter

                    'Enter - Nao mexer
                    Me.ibln_control_search = True
                    e.SuppressKeyPress = True 'Remove a tecla pressionada para não alterar o conteudo do textbox
                    ' The flag was set True just above, so moving on runs the normal focus
                    ' handlers, and leaving Txt_Id can load a record.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                Case Keys.F4

                Case Keys.F9

                    'Buscas Finais

            End Select

            ibln_control_search = True

        End If
    End Sub

#Region "Toolbar '' - Exit"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

#End Region
#Region "Toolbar '' - Add "

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' Focus goes to Sigla unless the caption, lowercased and without "&", equals CO_Rule_New,
        ' in which case it goes to the code box.
        If Not sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then

            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()


        End If

    End Sub

#End Region
#Region "Toolbar '' - Save "

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim intexecuted As Integer = -1 'Zero é nada feito no banco; 1 save ; 2 reactivate
        ' A non-numeric code is saved as id 0.
        Dim dbl_id_saved As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))


        intexecuted = Save(Me, Me.istr_Table_Name, dbl_id_saved, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Save returns 1 when it saved and 2 when the record exists but is deactivated. Any other
        ' value leaves the toolbar unchanged.
        If intexecuted = 1 Then
            'Atualiza a barra definindo os botões adequados para a tela atual.
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf intexecuted = 2 Then
            ' Reactivation defaults to No (Button2), so pressing Enter does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf &
                              "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                'Voce deve reativar os campos obrigatórios: Merge
                If Save_Reactivate({Me.istr_Table_Name}, dbl_id_saved, "", "") Then
                    'Atualiza a barra definindo os botões adequados para a tela atual.
                    Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If
        End If
    End Sub

#End Region
#Region "Toolbar '' - Exclude "

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            'Atualiza a barra definindo os botões adequados para a tela atual.
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

#End Region
#Region "Toolbar '' - Search"

    ''' <summary>
    ''' A single handler serves five buttons and picks the action by a substring of the lowercased
    ''' button name. The first match wins, so the order of checks matters if a constant fits more
    ''' than one name.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click

        Dim str_Button_Name As String = sender.Name.ToString.ToLower

        If str_Button_Name.Contains(CO_Btn_Manager_Search) Then

            Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Next) Then

            ' A non-numeric code starts Next from 0, while Previous below starts from 1.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), CO_Navigate_Next)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Previous) Then

            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), CO_Navigate_Previous)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_First) Then

            ' First and Last ignore the current code and pass 0.
            Localizar(0, CO_Navigate_First)
        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Last) Then

            Localizar(0, CO_Navigate_Last)
        End If

        str_Button_Name = Nothing

    End Sub

#End Region
#Region "Toolbar '' - Print "

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name)

    End Sub

#End Region
#Region "Toolbar '' - make "

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click


        ' A new record with code "0" or a non-numeric code cannot be marked as default.
        If Not IsNumeric(Me.Txt_Id.Text) Then Exit Sub 'Exit Method
        If Not Convert.ToDouble(Me.Txt_Id.Text) > 0 Then Exit Sub


        Set_Default_Registry(Me.istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")

    End Sub

#End Region
#Region "Work with StatusBar"

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A non-numeric code opens the audit for id 0.
        Dim id As Double = CType(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), Double)


        Visualize_Audit(Me, Me.istr_Table_Name, id)


    End Sub

#End Region
#Region "Manager Keys "

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus

        ' Text is selected on focus only for user navigation, not while a record is being loaded.
        If Me.ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus

        ' Capitalisation of Descricao is skipped while fields are filled by code.
        If Me.ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If

    End Sub

#End Region
#Region "Tool '' - ID"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus

        If Me.ibln_control_search Then
            ' Only a numeric code above zero that differs from the one remembered on focus
            ' triggers a search. For example, focus on "15" and leave on "15" does nothing; leave
            ' on "16" calls Localizar(16).
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not Me.idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then
                    Localizar(Convert.ToDouble(sender.Text))
                End If
            Else
                ' An emptied code box is put back to "0" rather than left blank.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus

        If Me.ibln_control_search Then
            sender.SelectAll()

            ' Remembers the code at focus so LostFocus can tell whether the user changed it.
            Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'Ctrl and Alt and Shift is not pressed and the KeyCode is - Nao mexer
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

#End Region
#End Region
#Region "Rotinas Críticas "

#Region " Localizar "

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "Geral")

        'intencao : Executa uma busca na tabela direta, não por id, mas qualquer parâmetro que retorne único resultado.
        'Retorna:Se encontrou, então Fields preenchidos.
        '        :int debitado: -1 Indica erro, 0 Indica que nenhum registro encontrado, 1 se achou foreign_key.(localizou)

        Dim intexecuted As Integer = -1
        ' With the flag False, filling the fields does not fire Txt_Id_LostFocus, which would
        ' search again, or the Descricao capitalisation.
        Me.ibln_control_search = False

        intexecuted = Search(Me, Me.ICtrl_Fields_Control_Search, Me.istr_Table_Name, Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        'Analisando o retorno da função.
        If intexecuted > -1 Then

            If intexecuted = 1 Then
                ' Recording the loaded code lets Txt_Id_LostFocus skip a repeat search when the
                ' user leaves the box unchanged.
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf intexecuted = 0 Then
                ' When nothing is found, the code resets to "0" and takes focus, but only while
                ' the box is enabled. A result of -1 skips this whole block, so the toolbar is
                ' left as it was.
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = "0"
                    Me.Txt_Id.Focus()
                End If
            End If

            'Atualiza a barra definindo os botões adequados para a tela atual.
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        'Liberação de campo de acordo com o owner
        If Not Me.istr_Criterion_Owner.Trim = "" Then Me.Txt_Id.Enabled = False
        ' The owner rule below runs after the toolbar rule, so Txt_Id stays disabled whenever an
        ' owner criterion is set.
        Me.ibln_control_search = True

    End Sub

#End Region

#End Region

End Class

#End Region
