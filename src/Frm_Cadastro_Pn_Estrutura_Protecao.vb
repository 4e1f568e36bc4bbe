Imports Falcon_Dic.Mod_Query

''' <summary>
''' Edit form for one record of the table whose name comes from this form's Name. Focus and key
''' handlers share the ibln_control_search flag so that focus moves caused by code do not start
''' lookups.
''' </summary>
Partial Public Class Frm_Cadastro_Pn_Estrutura_Protecao
    ' *************************************************************************************************************
    ' * Classe....: Frm_Cadastro_Pn_Estrutura_Protecao                                                            *
    ' *-----------------------------------------------------------------------------------------------------------*
    ' * Objetivo..: Cadastro do Grupo do Material Estrutura     .                                                 *
    ' *-----------------------------------------------------------------------------------------------------------*
    ' * Observação: Cadastro para Grupo do Material Estrutura                                                     *
    ' *************************************************************************************************************

#Region "Fields"

    ''' <summary>
    ''' An empty criterion means the form runs without an owner filter: the code field stays enabled
    ''' and the toolbar gets the default rule on Load.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id last loaded or last seen when the code field got focus. The code field's
    ''' LostFocus searches only when the typed id differs from it.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Only while this is True do the code field's focus handlers search, select text or normalize.
    ''' Code that moves focus or fills fields turns it off first, then turns it back on.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' The name of a method on the owner form, called late-bound on closing. Empty means no call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled by Initialize_Controls in the constructor and passed to Mod_Query.Search by
    ''' Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Renaming the form changes the table it edits, because the table name is derived from
    ''' Me.Name. For a normalized name abc, the table is `abc` and the view is `vw_abc`. The view
    ''' name is cleared when that view does not exist.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        Me.InitializeComponent()

        '* Retorna o nome da table
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        '* Retorna o nome da view
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        '* Verifica se existe a table
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            '* Igual a vazio
            istr_View_Name = String.Empty
        End If

        ' Null members of the parameters become empty strings, so later Trim calls never see
        ' Nothing.
        If Not IsNothing(Parameters_Forms) Then

            '* Recupera os paramentros opicionais 
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))

            '* Criterio dos Dados 
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id restricts the toolbar by the criterion and loads that record on
            ' Load. An Id of zero or less opens the form blank.
            If Parameters_Forms.Id > 0 Then

                '* Código Selecionado
                idbl_Ctrl_Ids = Parameters_Forms.Id

                '* Inicializa as Barras de Ferramentas
                Call Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        '* Carrega o Controle de Pesquisa na thread da tela, antes do Load
        Call Initialize_Controls()

    End Sub

#End Region

#Region "MyBase"

    Private Sub Initialize_Controls()

        '* Carrega os campos de texto da form para realizar a navegaçao
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, istr_Table_Name.Replace("`", ""), SS_All, "", False)

    End Sub

    ''' <summary>
    ''' Without a criterion the buttons get their default state, using the Excluir rule. With a
    ''' criterion the code field is locked, so only the preset record can be shown.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Protecao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '* Inicializa a Barra de Ferramentas
        If Not Owner Is Nothing Then
            '* Retorna o icone do form Owner
            Icon = Owner.Icon
        End If

        '* Verifica se existe criterio
        If istr_Criterion_Owner.Trim.Length <= 0 Then
            '* Retorna o estado dos controles
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            '* Desativa Código
            Txt_Id.Enabled = False
        End If

        '* Localiza
        If idbl_Ctrl_Ids > 0 Then
            ' The id passed by the caller is loaded with the broad navigation type, not the
            ' default "Geral".
            Call Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)
        End If

    End Sub

    ''' <summary>
    ''' The form is disposed explicitly as soon as it closes, so it cannot be shown again
    ''' afterwards.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Protecao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        '* Verifica se existe o Owner 
        If Not Owner Is Nothing Then
            '* Ativa a Form de Origem
            Owner.BringToFront()
        End If

        '* Libera os objetos alocados
        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' CallByName raises an error unless the owner has a method with this exact name that accepts
    ''' this form as its single argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Protecao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        '* Verifica se o método foi informado e se existe no form pai
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            '* Chama o método de exclusao do form
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If

    End Sub

#End Region

#Region "KeyUp"

    ''' <summary>
    ''' Ctrl+arrow navigation and Ctrl+F3 run on key release. KeyPreview, set in the designer, lets
    ''' the form see keys before the focused control does.
    ''' </summary>
    Private Sub Frm_Cadastro_Pn_Estrutura_Protecao_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        '* Verifica usando Control e Não usando o Alt e o Shift
        If e.Control Then
            '* Verifica se não esta usando o Shift e o Alt
            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Keys.Up
                        e.SuppressKeyPress = True
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If

                    Case Keys.Left
                        e.SuppressKeyPress = True
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If

                    Case Keys.Right
                        e.SuppressKeyPress = True
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If

                    Case Keys.Down
                        e.SuppressKeyPress = True
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select
            End If
        End If
    End Sub

#End Region

#Region "KeyDown"

    Private Sub Frm_Cadastro_Pn_Estrutura_Protecao_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        '* Verifica usando Control 
        If e.Control Then

            '* Desativa o controle de pesquisa
            ibln_control_search = False

            ' Each shortcut calls PerformClick on its toolbar button, so it follows the same
            ' enabled and visible state as a mouse click.
            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed with no action.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.E
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.L
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.I
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                ' When Fechar is disabled, Ctrl+F falls back to Novo instead of closing, the same
                ' as Escape.
                Case Keys.F
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These keys are listed but not suppressed, so they still reach the focused
                ' control, for example Ctrl+C to copy.
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            '* Ativa o controle de pesquisa
            ibln_control_search = True

            ' This stops the plain-key branch below from also handling a Ctrl combination.
            Exit Sub

        End If

        '* Verifica se não esta usando o Alt e o Shift
        If Not e.Alt AndAlso Not e.Shift Then

            '* Desativa o controle de pesquisa
            ibln_control_search = False

            ' Keys pressed with Alt or Shift are left to the controls.
            Select Case e.KeyCode

                Case Keys.F2
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.F3
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                ' F5, F11 and F12 are swallowed with no action.
                Case Keys.F5
                    e.SuppressKeyPress = True

                Case Keys.F6
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If

                Case Keys.F7
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.F8
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.F10
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Call Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.F11
                    e.SuppressKeyPress = True

                Case Keys.F12
                    e.SuppressKeyPress = True

                Case Keys.Escape
                    e.SuppressKeyPress = True
                    '* Verifica se o botao esta habilitado
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        '* Verifica se o botao esta habilitado
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Call Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' The flag is set back on before moving focus, so leaving the code field with
                ' Enter still triggers its lookup.
                Case Keys.Enter
                    '* Ativa o controle de pesquisa
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    '* Localiza próximo
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                ' F4 and F9 are listed but pass through unchanged.
                Case Keys.F4

                Case Keys.F9

            End Select

            '* Ativa o controle de pesquisa
            ibln_control_search = True


        End If

    End Sub

#End Region

#Region "Tool Bars"

#Region "Top"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        '* Fecha o formulário
        Close()

    End Sub

    ''' <summary>
    ''' Novo restores the default state. Focus goes to the code field only when the sender's text
    ''' equals CO_Rule_New; any other sender focuses Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        '* Execute method Novo.
        '* Retorna o estado dos controles
        Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        '* Verifica se foi clicado no Criterio
        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            '* Foco no Sigla
            If Txt_Sigla.Enabled Then Txt_Sigla.Focus()
        Else
            '* Foco no codigo
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        ' The save status can be 1, saved; 2, the record exists but is deactivated; anything else
        ' leaves the form unchanged.
        Dim IStatus As Integer = -1
        ' Empty or non-numeric code text is passed as id 0.
        Dim IId_Save As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        '* Execute method salvar
        IStatus = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, IId_Save, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        '* Verifica se salvou
        If IStatus = 1 Then

            '* Retorna o estado dos controles
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)

            '* Verifica se o registro está desativado 
        ElseIf IStatus = 2 Then

            '* Desativado
            '* Reativar Registro? 
            If MessageBox.Show("Este registro está desativado." & vbCrLf & _
                               "Deseja reativar este registro?", _
                               Falcon_Sup.Clas_Main.Default_MessageBox_System, _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) =
                                  Windows.Forms.DialogResult.Yes Then
                ' Save_Reactivate comes from the imported Mod_Query module and takes an array of
                ' table names.
                If Save_Reactivate({istr_Table_Name}, IId_Save, "", "") Then

                    '* Retorna o estado dos controles
                    Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        '* Execute method Excluir.
        '* Verifica se excluiu
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then

            '* Retorna o estado dos controles
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and chooses the action by whether the lowercased button name
    ''' contains a constant. The first match wins, so the order of the checks matters.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, _
        Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, _
        Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click

        Dim IButton_Name As String = sender.Name.ToString.ToLower

        '* Execute method Localizar.
        ' Verifica se a localização foi pelo botao de search
        If IButton_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then

            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

            ' Verifica se a localização foi pelo botao de próximo
        ElseIf IButton_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then

            ' Non-numeric text moves next from 0.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)

            ' Verifica se a localização foi pelo botao de anterior
        ElseIf IButton_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then

            ' Non-numeric text moves back from 1, not 0.
            Call Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)

            ' Verifica se a localização foi pelo botao de primeiro
        ElseIf IButton_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then

            ' First and Last ignore the current id.
            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)

            ' Verifica se a localização foi pelo botao de ultimo
        ElseIf IButton_Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then

            Call Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)

        End If

        IButton_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        '* Execute method Imprimir.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)

    End Sub

    ''' <summary>
    ''' Only a numeric id above 0 can be made the default record.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        '* Verifica se o Codigo do Registro é um numéro
        If IsNumeric(Txt_Id.Text) Then
            '* Verifica se o Codigo não é o Padrão
            If CDbl(Txt_Id.Text) > 0 Then
                '* Torna padrão o Codigo Atual
                Call Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If

    End Sub

#End Region

#Region "Boot"

    ''' <summary>
    ''' Double-clicking the status bar opens the audit trail for the current id, using 0 when the
    ''' text is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        '* Visualiza a auditoria do registro
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")

    End Sub

#End Region

#End Region

#Region "Fields Default"


    ''' <summary>
    ''' A search runs only when the id is positive and differs from the id recorded on focus or on
    ''' the last load. This keeps tabbing through the field from reloading the record.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Call Localizar(sender.Text)
                End If
            Else
                ' Blank text is reset to "0". Non-numeric text that is not blank is left as typed.
                If sender.Text.ToString.Trim.Length <= 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id on entry, so LostFocus can tell whether the user changed it.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Pasted text bypasses KeyPress, which is why the focus handlers still check IsNumeric.
        Call Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    ''' <summary>
    ''' F3 in the code field opens the search directly.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

#Region "Fields Others"


    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, _
        Txt_Descricao.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Descricao is recased on leaving. Sigla keeps what was typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#End Region

#Region "Methods Database"


    ''' <summary>
    ''' Localiza o registro pela Id.
    ''' </summary>
    ''' <param name="Id">ID Número do Registro</param>
    ''' <param name="Navigate_Type">Tipo da Navegação por Id.</param>
    ''' <remarks>
    ''' Objetivo..: Localiza o registro pela Id.
    ''' </remarks>
    Public Sub Localizar(ByVal Id As Double, _
                         Optional ByVal Navigate_Type As String = "Geral")

        ' Search statuses: -1 means nothing happened and the buttons are left as they were; 1
        ' means a record was loaded and its id is kept; 0 means no record, and the code is reset
        ' to 0 when editable. The flag is off throughout, so filling the fields does not re-enter
        ' the lookup. With a criterion, the code field is always disabled on exit.
        Dim IStatus As Integer = -1

        '* Desativa o controle de pesquisa
        ibln_control_search = False

        '* Executa o método de Localizar
        IStatus = Falcon_Dic.Mod_Query.Search(Me, _
                                              ICtrl_Fields_Control_Search, _
                                              istr_Table_Name, _
                                              Id, _
                                              istr_Criterion_Owner, _
                                              Navigate_Type, _
                                              "", _
                                              False)
        '* Verifica se fez a localização
        If IStatus > -1 Then

            '* Verifica o status
            If IStatus = 1 Then
                '* Preenche com Codigo Selecionado
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf IStatus = 0 Then '* Sem Registro
                '* Verifica se o codigo esta habilitado
                If Txt_Id.Enabled Then
                    '* Limpo o campos do codigo
                    Txt_Id.Text = 0
                    '* Foco no codigo
                    Txt_Id.Focus()
                End If
            End If

            '* Retorna o estado dos controles
            Call Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        '* Verifica se existe um criterio no cadastro e se ele está visivel
        If istr_Criterion_Owner.Trim() <> "" Then
            '* Desativa o codigo
            Txt_Id.Enabled = False
        End If

        '* Ativa o controle de pesquisa
        ibln_control_search = True

    End Sub

#End Region

End Class
