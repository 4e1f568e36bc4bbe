' Drives a single-record registration form for a table whose name comes from the form's own name.
' The constructor must run first: it resolves the backtick-quoted table name and an optional view
' name, reads the optional call parameters and binds the field controls. Load then positions the
' form, applies toolbar rules and may show a preselected record. Toolbar buttons run save, delete,
' search, navigation, print and set-default, all keyed by istr_Table_Name and the numeric id typed
' in Txt_Id. KeyDown and KeyUp map shortcuts onto those same buttons through PerformClick, gated
' by each button's Enabled state. On closing, the owner can be notified through a method named in
' the call parameters.
Partial Public Class Frm_Cadastro_Subestacao
    Inherits System.Windows.Forms.Form

#Region "Variáveis"

#Region "Variáveis de Instancia"

    ''' <summary>
    ''' Empty unless the caller passes a criterion. When empty, Load applies the default
    ''' registration rule for the Excluir button. When set, Load disables Txt_Id, and the value is
    ''' also passed to the dynamic search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Stays 0 unless the caller passes an Id greater than 0. Load calls Localizar with it only
    ''' when it is positive.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Set to False while KeyDown dispatches a shortcut and back to True afterwards. Code running
    ''' inside a PerformClick started from the keyboard therefore sees False.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the Owner form that FormClosing invokes late-bound, passing this form.
    ''' Left empty, no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Kept wrapped in backticks for the query calls. Callers that need the bare name strip them
    ''' with Replace.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Holds "`vw_&lt;table&gt;`" only when Valid_Table_Exists confirms the view. Otherwise it is
    ''' blanked, and Initialize_Controls falls back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

#End Region

#End Region

#Region "Construtores"

    ''' <summary>
    ''' InitializeComponent must come first, because Me.Name and Tsp_Barra_Opcoes are created by the
    ''' designer and both are read below. A Nothing argument keeps every field at its default, so
    ''' the form opens blank with no owner criterion.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        '------------------------------------------------------------------------
        'Esta chamada é necessária para o Windows Form Designer.
        InitializeComponent()
        '------------------------------------------------------------------------

        'Nomes padrões de tabela e de view
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks before prefixing. For example, a table name of "`x`" becomes "x"
        ' and then "`vw_x`", which avoids a backtick in the middle of the name.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        'Verifica se nome da view existe
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty


        'Parâmetros de entrada 
        If Not IsNothing(Parameters_Forms) Then

            'Nome do formulário de tela 
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Critérios de pesquisa 
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            'Código de identificação
            If Parameters_Forms.Id > 0 Then
                ' Only a positive Id stores the record to show and applies the criterion rule to
                ' the toolbar. An Id of 0 or less leaves the form in its blank state even when a
                ' criterion was passed.
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        'Inicializa controles
        ' Initialize_Controls runs on the UI thread here, so ICtrl_Fields_Control_Search is set
        ' and the decimal fields are formatted before the form loads.
        Me.Initialize_Controls()

    End Sub

    ''' <summary>
    ''' Binds the field controls to the view when one was found and to the table otherwise, with
    ''' backticks removed in both cases. The result is stored in ICtrl_Fields_Control_Search.
    ''' </summary>
    Private Sub Initialize_Controls()

        'Inicializa controles
        Me.ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        ' Decimal formatting is resolved against the quoted table name, not the view, even when a
        ' view exists.
        Falcon_Dic.Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)

    End Sub

    ''' <summary>
    ''' Fills each lookup field (type, owner, status, distributor, electrical set and the address
    ''' chain) with its default. Each call uses the field's sub-table definition, looked up by
    ''' control name with the same flag set. It is called only from the Novo click, in the branch
    ''' where the button text no longer matches CO_Rule_New.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        'Valor padrão Id_Tipo_Subestacao
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Subestacao, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Proprietario
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Proprietario, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Situacao_Subestacao
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Situacao_Subestacao, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Situacao_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Distribuidora
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Distribuidora, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Conjunto_Eletrico
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Conjunto_Eletrico, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Cep_Uf
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Cep_Uf, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Cep_Uf.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Cep_Cidade
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Cep_Cidade, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Cep_Cidade.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Cep_Distrito
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Cep_Distrito, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Cep_Distrito.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Cep_Bairro
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Cep_Bairro, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Cep_Bairro.Name, True, "", True, True, False, False, ""), Nothing, "")

        'Valor padrão Id_Cep_Logradouro
        Falcon_Dic.Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Cep_Logradouro, Falcon_Dic.Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Cep_Logradouro.Name, True, "", True, True, False, False, ""), Nothing, "")


        'Inicializa valor padrão campos Vl_R1
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Vl_R1)
    End Sub

#End Region

#Region "Eventos do Formulário"

    ''' <summary>
    ''' Runs once the constructor has set the table names, criterion and preselected id. Every step
    ''' here depends on those fields.
    ''' </summary>
    Private Sub Frm_Cadastro_Subestacao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Indexa as características do seu formulário Owner ao formulário de Lista 
        If Not Owner Is Nothing Then

            'Icon do formulário pai
            Icon = Owner.Icon

            'Posiciona o formulário imediatamente abaixo ao seu proprietário 
            If Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                ' Centering happens first and the 30-pixel shift after it, so the offset is not
                ' overwritten. This only applies when the owner's name contains the list-form
                ' prefix; other owners leave the position alone.
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If

        End If


        'Bloqueia botão excluir
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' With no criterion, the Excluir rule is applied to the toolbar. With a criterion,
            ' Txt_Id is locked instead, so the id tied to the owner cannot be retyped.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        'Exibe o registro quando o nome de um campo de controle está preenchido 
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

        'Ativa/Desativa os botões de Acrescentar e Remover dos campos Txt_Endereco e Txt_Bairro_Munic_Uf 
        Falcon_Dic.Clas_Objetos.Set_Enable_Clear_Address(Me)

    End Sub


    ''' <summary>
    ''' Runs after FormClosing. The owner is raised before the form's resources are released.
    ''' </summary>
    Private Sub Frm_Cadastro_Subestacao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        'Traz o foco para o seu proprietário 
        If Not Owner Is Nothing Then Owner.BringToFront()

        'Libera os recursos usados pelo formulário.
        MyBase.Dispose()

        'http://forum.imasters.com.br/topic/254139-libens-unistdh-liberar-memoria/

    End Sub


    ''' <summary>
    ''' CallByName resolves the method by name at run time, so it must exist as a callable member of
    ''' the owner's type. Both a non-null Owner and a non-blank method name are required before it
    ''' is called.
    ''' </summary>
    Private Sub Frm_Cadastro_Subestacao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        '-------------------------------------------------------------------------------------------------------------------------
        'Encaminha o nome do formulário para ser excluído da Coleção Forms_List, localizado no Formulário Owner
        '-------------------------------------------------------------------------------------------------------------------------
        If Not Me.Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, vbMethod, Me)

    End Sub


    ''' <summary>
    ''' Handles Ctrl plus arrow for record navigation and Ctrl+F3 for search, only when neither Alt
    ''' nor Shift is held. KeyDown's Ctrl branch lists none of these keys, so each action fires
    ''' once.
    ''' </summary>
    Private Sub Frm_Cadastro_Subestacao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        ' Checked on key release, so holding the combination down does not repeat the navigation.
        If e.Control Then

            ' Any extra modifier cancels the shortcut. For example, Ctrl+Shift+Right does nothing
            ' here.
            If Not e.Alt AndAlso Not e.Shift Then

                Select Case e.KeyCode

                    Case Keys.Up
                        ' Ctrl+Up jumps to the first record. The Enabled check lets the toolbar
                        ' state decide whether navigation is allowed.
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    Case Keys.Left
                        e.SuppressKeyPress = True
                        ' Ctrl+Left goes to the previous record through the shared Localizar
                        ' handler.
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    Case Keys.Right
                        e.SuppressKeyPress = True
                        ' Ctrl+Right goes to the next record through the same handler.
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    Case Keys.Down
                        e.SuppressKeyPress = True
                        ' Ctrl+Down jumps to the last record.
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        ' Search also requires the button to be visible, matching the plain F3
                        ' case in KeyDown.
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                End Select

            End If

        End If


    End Sub


    ''' <summary>
    ''' Has two branches. Ctrl combinations are handled regardless of Alt and Shift, so Ctrl+Shift+S
    ''' still saves. Unmodified keys form the second branch. Alt or Shift without Ctrl handles
    ''' nothing.
    ''' </summary>
    Private Sub Frm_Cadastro_Subestacao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'http://msdn.microsoft.com/pt-br/library/system.windows.forms.keys(v=vs.80).aspx

        If e.Control Then

            ' Cleared before any PerformClick below, so the clicked handler runs with the flag
            ' False.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B are swallowed with no action, so the focused control never
                ' receives them.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    ' Ctrl+N starts a new record, like F2.
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    ' Ctrl+S saves, like F6.
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    ' Ctrl+E deletes, like F8.
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Uses And, so both properties are read. The outcome is the same as AndAlso
                    ' for these two Boolean values.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    ' Ctrl+P marks the current record as the default, like F10.
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F closes the form when Fechar is enabled. While Fechar is disabled, it
                    ' clicks Novo instead, if Novo is enabled and visible. Escape follows the same
                    ' logic.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' Ctrl+C, D, G, H, M and O are matched but not suppressed, so they still reach the
                ' focused control (for example, copy in a text box).
                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select

            ' Restored even when no case matched, so the flag is True between keystrokes.
            ibln_control_search = True

        ElseIf Not e.Alt AndAlso Not e.Shift Then


            ' Reached only when no modifier is held.
            ibln_control_search = False

            Select Case e.KeyCode

                Case Keys.F2
                    e.SuppressKeyPress = True
                    ' F2 starts a new record.
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.F3
                    e.SuppressKeyPress = True
                    ' F3 opens the search, requiring Enabled and Visible.
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.F5
                    ' F5, F11 and F12 are swallowed with no action.
                    e.SuppressKeyPress = True

                Case Keys.F6
                    e.SuppressKeyPress = True
                    ' F6 saves.
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F7
                    e.SuppressKeyPress = True
                    ' F7 prints the listing.
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.F8
                    e.SuppressKeyPress = True
                    ' F8 deletes.
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.F10
                    e.SuppressKeyPress = True
                    ' F10 marks the current record as the default.
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                Case Keys.F11
                    e.SuppressKeyPress = True

                Case Keys.F12
                    e.SuppressKeyPress = True

                Case Keys.Escape
                    e.SuppressKeyPress = True
                    ' Escape mirrors Ctrl+F: it closes when Fechar is enabled, and otherwise falls
                    ' back to Novo.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                    End If

                Case Keys.Enter
                    ' Set to True before focus moves, so handlers triggered by the focus change
                    ' see True.
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    ' Moves forward in tab order, tab stops only, including nested containers,
                    ' without wrapping. On the last control, focus stays put.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                ' F4 and F9 are not suppressed and pass through to the focused control.
                Case Keys.F4

                Case Keys.F9

            End Select

            ' Restores the flag after the unmodified branch, just as the Ctrl branch does.
            ibln_control_search = True
        End If
    End Sub

#End Region

#Region "Routines Bars"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        ' Close raises FormClosing and then FormClosed, so the owner notification and dispose run
        ' through this path too.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Novo rule is applied before sender.Text is read, so any text change that rule makes
    ''' decides the branch below. The text is compared lowercased with "&amp;" removed; for example,
    ''' "&amp;Novo" becomes "novo". A mismatch fills defaults and focuses Txt_Sigla, and a match
    ''' focuses Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        '----------------------------------------------------------------------
        'Inicializa as configurações do botão Tsp_Barra_Opcoes_Tsb_Novo
        '----------------------------------------------------------------------
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        '---------------------------------------------------------------------- 

        'Inicializa valores padrão dos controles de campos
        If sender.Text.ToString.ToLower.Replace("&", "") <> Falcon_Dic.Clas_Objetos.CO_Rule_New Then

            'Inicializa valores padrões
            Initialize_Value_Default()

            'Transfere o foco 
            If Me.Txt_Sigla.Enabled Then Txt_Sigla.Focus()

        Else

            'Transfere o foco 
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()

        End If

        ' Runs after the defaults are filled, so the address add and remove buttons reflect the
        ' new field state.
        Falcon_Dic.Clas_Objetos.Set_Enable_Clear_Address(Me)

    End Sub

    ''' <summary>
    ''' Only status 1 and status 2 change the toolbar. A -1 or any other value leaves the form as it
    ''' is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        '----------------------------------------------------------------------------
        ' Status_Save:
        '
        'SUCCESS_SAVE_NEW: 1 = Salvar Novo ou Salvar Como
        'RECORD_DISABLED = 2 = Registro Desativado
        'ERROR_SAVE = -1 = Erro ao Salvar
        '----------------------------------------------------------------------------
        Dim Status_Save As Integer = -1
        ' A non-numeric id becomes 0. For example, an empty Txt_Id gives 0 and "15" gives 15. IIf
        ' evaluates both branches, which is harmless here.
        Dim dbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))

        ' The whole form is passed so the save can read its bound field controls. dbl_Id tells the
        ' call which record is meant.
        Status_Save = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)


        ' After a successful save, the Salvar rule resets the toolbar.
        If Status_Save = 1 Then 'SUCCESS_SAVE_NEW

            '----------------------------------------------------------------------
            'Inicializa as configurações do botão Tsp_Barra_Opcoes_Tsb_Salvar
            '----------------------------------------------------------------------
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            '---------------------------------------------------------------------- 


        ElseIf Status_Save = 2 Then  'RECORD_DISABLED

            ' Button2 (No) is the default, so pressing Enter declines reactivation.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Reactivates by table array and the same id. The toolbar is reset only when the
                ' call returns True.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") Then

                    '----------------------------------------------------------------------
                    'Inicializa as configurações do botão Tsp_Barra_Opcoes_Tsb_Salvar
                    '----------------------------------------------------------------------
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                    '---------------------------------------------------------------------- 

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Uses the same id rule as save, with non-numeric text becoming 0. The Excluir rule runs only
    ''' when the delete reports success.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            '----------------------------------------------------------------------
            'Inicializa as configurações do botão Tsp_Barra_Opcoes_Tsb_Excluir
            '----------------------------------------------------------------------
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
            '---------------------------------------------------------------------- 
        End If

    End Sub

    ''' <summary>
    ''' Shared by five buttons and dispatched by the sender's lowercased Name containing a manager
    ''' constant. The first matching test wins, so the order of the ElseIf chain matters if a name
    ''' contains more than one constant.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                                                  Tsp_Barra_Opcoes_Tsb_Ultimo.Click


        ' Lowercased before the Contains tests, so the constants must be lowercase to match.
        Dim Name As String = sender.Name.ToString.ToLower

        If Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            'Consulta pesquisa padrão
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' Next starts from the typed id, or from 0 when the text is not numeric.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next) 'Próximo 

        ElseIf Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' Previous defaults to 1 rather than 0. With an empty Txt_Id, navigation starts from
            ' id 1.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous) 'Anterior 

        ElseIf Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            'Localizar Primeiro
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)


        ElseIf Name.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            ' First and Last pass 0, because the direction constant alone fixes the target.
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
            'Localizar Último 
        End If

        Name = Nothing

    End Sub

#End Region

#Region "Menu Tools Bar"

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the listing for the quoted table through the BD_Falcon integration.
        Falcon_Rel.mod_Impressao.Imprimir_Listagem_Cadastros(Me, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, istr_Table_Name, "", False)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) AndAlso Convert.ToDouble(Txt_Id.Text) > 0 Then
            Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")
        End If

    End Sub
#End Region


End Class
