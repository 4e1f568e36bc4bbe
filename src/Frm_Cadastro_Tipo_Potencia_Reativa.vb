' A Windows Forms screen for registering reactive-power types. Each record has an Id, a numeric
' value and a description that is built from the value. The constructor derives a backquoted table
' name from the form's name and a "vw_" view name, which it keeps only if that table exists. It
' then captures the search fields, which Localizar passes to Mod_Query.Search together with the
' view (or the table when there is no view). Toolbar buttons and keyboard shortcuts lead to save,
' exclude, search and navigation, print, set-default and a secondary dialog. While a search or
' shortcut runs, ibln_control_search is cleared so that the field focus and text handlers stay
' idle.
Option Explicit On

#Region " Bibliotecas "
Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Rel.mod_Impressao
Imports System.Windows.Forms
#End Region

Partial Public Class Frm_Cadastro_Tipo_Potencia_Reativa

#Region " Atributos Privados "
    ''' <summary>
    ''' Owner criterion passed to search and toolbar setup; when it is non-empty, Txt_Id is kept
    ''' disabled so the Id cannot be typed by hand.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id to load in Load when one was passed in. Afterwards it holds the last loaded or
    ''' focused Id, which Txt_Id_LostFocus compares against to skip a redundant search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the field GotFocus, LostFocus and TextChanged handlers do nothing. Localizar and
    ''' the KeyDown handler set it False while they work and restore it to True at the end.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that is invoked through CallByName when the form closes, with this
    ''' form as its only argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls returned by Get_Fields_Control; every Mod_Query.Search call receives them so it can
    ''' fill the screen.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtores"

    ''' <summary>
    ''' The order matters: the table name must exist before the view name is built from it, and both
    ''' must exist before Initialize_Controls picks one of them.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' For example, if Normalize_Table_Name returns tipo, the table becomes `tipo` and the view
        ' becomes `vw_tipo` once the backquotes are removed and then re-added.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name means both the field mapping and the searches fall back to the table.
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        ' Inicializar os dados
        If Not IsNothing(Parameters_Forms) Then
            ' A Nothing value from the caller becomes an empty string, so the later Trim.Length
            ' checks never run on Nothing.
            istr_Method_Exclude_Form_List = CStr(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List))
            istr_Criterion_Owner = CStr(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner))
            ' Only a positive Id is stored. The record itself is loaded later, in the Load
            ' handler.
            If Parameters_Forms.Id > 0 Then
                ' Carregar Dados Inicializados
                idbl_Ctrl_Ids = Parameters_Forms.Id

                ' Inicializar ToolStrip
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Inicializar Configurações e Mecanismo de busca
        ' Runs on the UI thread before Load, so the field list is ready when Localizar is called.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' The backquotes are stripped before the name is passed to Get_Fields_Control. The view is
    ''' preferred whenever one was found.
    ''' </summary>
    Private Sub Initialize_Controls()
        ' Carregar o mecanismo de busca
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", ""))), SS_All, "", False)

        ' Formatar para monetário os controles desta tela
        Clas_Objetos.Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

#End Region

#Region " Formulário "
    ''' <summary>
    ''' Inherits the owner's icon. When the owner's name contains the list-form prefix, the form is
    ''' centred on it and shifted 30 pixels down.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Reativa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Icon = Owner.Icon

            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Owner)
                Top += 30
            End If
        End If

        ' Without an owner criterion, the buttons take their default state for the Exclude action.
        ' With a criterion, only the Id box is locked.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Habilitar / Desabilitar Botões de ação
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' Loads the Id handed to the constructor, using the broad navigation mode.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' Disposes the form explicitly after bringing the owner back to the front.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Reativa_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Reativa_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Owner Is Nothing Then
            ' CallByName resolves the method at run time, so the name must match a method on Owner
            ' that takes a single argument.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me) ' Necessário para atualizar o combobox do formulário anterior
        End If
    End Sub

#Region " Eventos do Teclado "
    ''' <summary>
    ''' Ctrl plus an arrow key jumps to the first, previous, next or last record, and Ctrl+F3 opens
    ''' the search. A shortcut only fires when its button is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Reativa_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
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
    End Sub

    ''' <summary>
    ''' The flag is cleared while the shortcut's click runs, so any focus changes it causes do not
    ''' start a Txt_Id search. It is set back afterwards.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Reativa_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode ' Ctrl
                ' Ctrl+A is swallowed and performs no action.
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' Ctrl+F closes the form when Close is enabled; otherwise it behaves like New.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                ' These Ctrl keys match a case but do nothing and are not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            ' Only unmodified keys reach these shortcuts; Alt or Shift combinations are ignored.
            If Not e.Alt AndAlso Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    ' F5, F11 and F12 are swallowed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    ' Escape behaves the same way as Ctrl+F.
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        Else
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    ' Unlike the other keys, Enter sets the flag back to True before moving focus.
                    ' As a result, leaving Txt_Id with Enter can trigger its search, and leaving
                    ' Txt_Valor reformats it.
                    Case Keys.Enter
                        ' Desabilita o Mecanismo de Busca, não Deixando recarregar o Formulário
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                    ' F4 and F9 fall through without being suppressed.
                    Case Keys.F4

                    Case Keys.F9
                End Select
                ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#End Region

#Region " Tool Strip " ' Barra de Ferramentas do Formulário

#Region " Sair "
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

#End Region

#Region " Novo Registro "
    ''' <summary>
    ''' The branch depends on the New button's current caption, compared in lower case with any
    ''' "&amp;" removed against CO_Rule_New. Rule_Button_Registration_Default is called with that
    ''' caption just before the comparison.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            ' Formatar Controle Tipo Valor
            Mod_Head.Format_Number_Tag(Txt_Valor)

            ' Posicionar o Cursor no objeto Txt_Valor
            If Txt_Valor.Enabled Then Txt_Valor.Focus()
        Else
            ' Posicionar o Cursor no objeto Txt_Id
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub
#End Region

#Region " Salvar Registro "
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim iint_Resultado_Save As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim idbl_Id As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        ' Ação para salvar
        iint_Resultado_Save = Mod_Query.Save(Me, istr_Table_Name, idbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

        ' Realiza a Reativação de Registro caso ele esteja desativado.
        If iint_Resultado_Save = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf iint_Resultado_Save = 2 Then
            ' The second button is the default, so pressing Enter at the prompt answers No.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate({istr_Table_Name}, idbl_Id, "", "") Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If
    End Sub

#End Region

#Region " Excluir Registro "
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The button state is refreshed only when Exclude reports success. A non-numeric Id is
        ' sent as 0.
        If Mod_Query.Exclude(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub
#End Region

#Region " Localizar Registro "
    ''' <summary>
    ''' One handler serves five buttons and picks the action from the lowercased sender name. The
    ''' first constant found in the name wins, so the order of the checks decides any overlap.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim istr_Acao As String = sender.Name.ToString.ToLower

        If istr_Acao.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Acao.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Acao.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' With a non-numeric Id, Previous starts from 1 while Next starts from 0.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Acao.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and always pass 0.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Acao.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If

        istr_Acao = Nothing
    End Sub
#End Region

#Region " Imprimir Relatório "
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
#End Region

#Region " Tipo Padrão "
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        If IsNumeric(Txt_Id.Text) Then
            ' Only a positive numeric Id can be marked as the default record.
            If CDbl(Txt_Id.Text) > 0 Then Mod_Query.Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
        End If
    End Sub
#End Region

#Region " Área de Informação da Agência Nacional "
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the dialog modally, with this form as its owner.
        Dim ofrm_Area_Bdgd As New Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        ofrm_Area_Bdgd.ShowDialog(Me)
    End Sub
#End Region

#End Region

#Region " Status Strip " ' Barra de Situação do Formulário

#Region " Auditoria "
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Shows the audit trail for the current Id, using 0 when the box is not numeric.
        Mod_Head.Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub
#End Region

#End Region

#Region " Métodos de Controles de Campos "

#Region " Txt_Id "
    ''' <summary>
    ''' Example: on focus the box shows 5, so GotFocus stores 5. If the user types 7, leaving the
    ''' box searches for 7. If the box still shows 5, no search runs. A blank box is reset to "0",
    ''' and any other non-positive or non-numeric text is left as it is.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids = CDbl(sender.text) Then Exit Sub
                Localizar(CDbl(sender.Text))
            Else
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the Id on entry so that leaving the box without changing it skips the
            ' search.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Mod_Head.Integer_Only filters the pressed character.
        Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the Id box triggers the search button directly, without the enabled and
            ' visible checks used by the form-level shortcuts.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

#Region " Outros Campos "
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            ' Get_First_ToUpper rewrites the description when the box loses focus.
            sender.Text = Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

#End Region

#Region " Txt_Valor "
    Private Sub Txt_Valor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Valor.KeyPress
        ' KeyPress fires before the text changes, so Self_Description still sees the previous
        ' value here. TextChanged then updates the description once the new text is in place.
        Mod_Head.Decimal_Only(sender, e, 19, 2)
        Self_Description()
    End Sub

    Private Sub Txt_Valor_LostFocus(sender As Object, e As EventArgs) Handles Txt_Valor.LostFocus
        If ibln_control_search Then
            ' Formatar Controle Tipo Valor
            Mod_Head.Format_Number_Tag(sender)

            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(sender As Object, e As EventArgs) Handles Txt_Valor.GotFocus
        If ibln_control_search Then
            ' Replaces the formatted text with a plain Double so it can be edited, with
            ' non-numeric text becoming 0. The assignment also raises TextChanged.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(sender As Object, e As EventArgs) Handles Txt_Valor.TextChanged
        If ibln_control_search Then Self_Description()
    End Sub
#End Region

#End Region

#Region " Métodos Auxiliares "

    ''' <summary>
    ''' Rebuilds Txt_Descricao from Txt_Valor and overwrites whatever description was there. Values
    ''' of 1000 or more are divided by 1000 and shown in MVAr with three decimals; smaller values
    ''' are shown in kVAr with two. For example, 1500 gives 1.500 MVAr and 250 gives 250.00 kVAr,
    ''' with separators following the current culture. Non-numeric text leaves the description
    ''' unchanged.
    ''' </summary>
    Private Sub Self_Description()
        If IsNumeric(Txt_Valor.Text) Then
            If CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) >= 1000 Then
                Txt_Descricao.Text = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) / 1000, "#,###0.000") & " MVAr"
            Else
                Txt_Descricao.Text = Format(CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)), "#,##0.00") & " kVAr"
            End If
        End If
    End Sub
    Public Sub Localizar(ByVal Id As Double,
                         Optional ByVal Navigate_Type As String = "")
        Dim iint_Resultado_Busca As Integer = -1
        ' With the flag cleared, the fields that Search fills do not fire their handlers. This
        ' keeps TextChanged from overwriting the loaded description.
        ibln_control_search = False
        iint_Resultado_Busca = Mod_Query.Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type, "", False)

        ' A result of -1 skips the button update entirely. A result of 1 means a record was loaded
        ' and its Id is remembered. A result of 0 resets an editable Id box to 0 and gives it
        ' focus.
        If iint_Resultado_Busca > -1 Then
            If iint_Resultado_Busca = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf iint_Resultado_Busca = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If

            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Reasserted after the button-state call so that, under an owner criterion, the Id box
        ' stays locked.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True
    End Sub

#End Region

End Class
