' Provides a data-entry screen for outsourced companies. The constructor builds the table name
' from the form's name, uses a "vw_" view of that table when one exists, and reads caller
' parameters. Then Initialize_Controls collects the fields to fill, and Load opens any Id that was
' passed in. Keyboard handlers only click toolbar buttons, and those buttons call the shared Save,
' Exclude, Search and navigation helpers; Localizar is the single lookup path. The flag
' ibln_control_search is shared by all handlers and stays False while keys or searches move focus,
' so the Id field's focus handlers don't start a second search.
Imports Falcon_Sup
Imports Falcon_Dic
''' <summary>
''' Outsourced company data-entry form. The toolbar, keyboard shortcuts and Id field all drive the same Search,
''' Save and Exclude routines against one table, or its view when one exists.
''' </summary>
Partial Public Class Frm_Cadastro_Empresa_Terceirizada
    ''' <summary>
    ''' Owner criterion from the caller. It is passed to Search, Search_Table_Dinamic and the
    ''' toolbar initializer; when it is non-empty, Txt_Id is disabled in Load and after every
    ''' Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id passed by the caller, then the Id last loaded or held by Txt_Id when it got
    ''' focus. Txt_Id_LostFocus compares against it so an unchanged Id is not searched again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gates the text-box focus handlers. It is False while KeyDown clicks buttons and while
    ''' Localizar runs, so focus moves caused by those do not select text, capitalise or trigger an
    ''' Id search.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called through CallByName when this form closes. Empty
    ''' means no callback.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Always stored wrapped in backquotes; callers that need the bare name strip them with
    ''' Replace.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backquoted view name, or empty when the view does not exist, in which case lookups use the
    ''' table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Filled by Initialize_Controls in New. Localizar passes it to
    ''' Search as the list of controls to fill.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#Region " Entrada e Saida do Formulário "
    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        'Inicializando o Formulário
        InitializeComponent()
        'Nome da Tabela pode ser o nome do Formulário mais a rotina de normalização do nome 
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        'Define o nome da view padrão
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        'Teste se a View Padrão existe, caso não exista esta view padrão, não a usaremos
        If Not Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then
            istr_View_Name = String.Empty
        End If
        'Teste os parâmetros, para verificar se está vazio.
        If Not IsNothing(Parameters_Forms) Then
            'Teste se veio o Parâmetro pra não executar o Forms
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Criterio dono do Registro 
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Teste se possem Ids
            If Parameters_Forms.Id > 0 Then
                'Envia para o Controle para carregar
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' Called only after istr_View_Name is settled, because Initialize_Controls reads it to
        ' choose between the view and the table.
        Me.Initialize_Controls()

    End Sub
    Private Sub Initialize_Controls()
        ' Uses the bare view name when there is one, otherwise the bare table name. Example: no
        ' view and table `X` gives "X".
        ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub
    Private Sub Frm_Cadastro_Empresa_Terceirizada_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Forms opened from a list form whose name contains the list prefix are centred on it,
            ' then moved 30 pixels down.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If
        ' Without an owner criterion the toolbar gets its default layout, keyed by the Excluir
        ' button's text. With one, the Id cannot be edited, so the record passed in cannot be
        ' swapped for another.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Rotina para Desabilitar todos os botões do menu
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        If idbl_Ctrl_Ids > 0 Then
            ' Loads the Id given in the constructor with broad navigation; an Id of 0 or less
            ' opens an empty form.
            Me.Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        End If
    End Sub
    Private Sub Frm_Cadastro_Empresa_Terceirizada_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Returns the owner to the front and disposes this form once it is closed.
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Empresa_Terceirizada_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            ' The owner must expose a public method with this name that accepts this form as its
            ' argument, because CallByName binds late at run time.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
#End Region

#Region " Controle de Botões "
    ''' <summary>
    ''' Ctrl plus an arrow key navigates records. It works only without Alt or Shift and only when
    ''' the target button is enabled. Ctrl+F3 also requires the Localizar button to be visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Empresa_Terceirizada_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.Control Then
            If Not e.Alt Then
                If Not e.Shift Then
                    Select Case e.KeyCode
                        Case Keys.Up
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                            End If
                        Case Keys.Left
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                            End If
                        Case Keys.Right
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                            End If
                        Case Keys.Down
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                            End If
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                                End If
                            End If
                    End Select
                End If
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Empresa_Terceirizada_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            ' Turned off while a button is clicked, so focus changes made inside button handlers
            ' do not fire Txt_Id searches. It is turned back on after the Select.
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed and does nothing.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                        End If
                    End If
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    End If
                ' Ctrl+F closes the form when Fechar is enabled; otherwise it clicks Novo, which
                ' resets the screen instead.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        End If
                    End If
                ' These Ctrl combinations are accepted but do nothing, and their key presses are
                ' not suppressed.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            ibln_control_search = True
        Else
            If Not e.Alt Then
                If Not e.Shift Then
                    ' Plain function keys (no Ctrl, Alt or Shift) mirror the Ctrl shortcuts: F2
                    ' new, F3 search, F6 save, F7 print, F8 delete.
                    ibln_control_search = False
                    Select Case e.KeyCode
                        Case Keys.F2
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                End If
                            End If
                        Case Keys.F3
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                                End If
                            End If
                        ' F5, F11 and F12 are swallowed without any action.
                        Case Keys.F5
                            e.SuppressKeyPress = True
                        Case Keys.F6
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                                End If
                            End If
                        Case Keys.F7
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                                End If
                            End If
                        Case Keys.F8
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled Then
                                If Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                                    Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                                End If
                            End If
                        Case Keys.F11
                            e.SuppressKeyPress = True
                        Case Keys.F12
                            e.SuppressKeyPress = True
                        ' Escape behaves like Ctrl+F: close if possible, otherwise reset through
                        ' Novo.
                        Case Keys.Escape
                            e.SuppressKeyPress = True
                            If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                            Else
                                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled Then
                                    If Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                                    End If
                                End If
                            End If
                        Case Keys.Enter
                            ' The flag is set back to True before focus moves, so leaving Txt_Id
                            ' with Enter runs its LostFocus search just like Tab does.
                            ibln_control_search = True
                            e.SuppressKeyPress = True
                            ' Moves to the next tab stop and wraps after the last control.
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                        ' These keys do nothing and still reach the focused control.
                        Case Keys.F4
                        Case Keys.F9
                        Case Keys.F10
                    End Select
                    ibln_control_search = True
                End If
            End If
        End If
    End Sub

#End Region

#Region " Rotinas do Formulário "
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles the Novo button from the toolbar and from Ctrl+N, F2, Escape and Ctrl+F.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Rotina para habilitar botões e desabilitar o Ok e Cancelar
        Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        'Foco apos asetar os objetos,
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        Else
            'Foco apos asetar os objetos,
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Control As Integer = -1
        ' A non-numeric Id is sent as 0.
        Dim dbl_Ids As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        'Salvar Registro, 
        int_Control = Save(Me, istr_Table_Name, dbl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        'Se Retornar 1 Insert, entao o Registro foi Incluido,
        If int_Control = 1 Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Control = 2 Then
            ' Code 2 asks whether to reactivate the record, with No as the default button. The
            ' toolbar is reset only if Save_Reactivate reports success.
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate({istr_Table_Name}, dbl_Ids, "", "") Then
                    Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        Dim bln_Control As Boolean = False
        ' A non-numeric Id is sent as 0. The toolbar is reset only when Exclude returns True.
        Dim dbl_Ids As Double = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        'Exclui Registro, caso Confirmado.
        bln_Control = Exclude(Me, istr_Table_Name, dbl_Ids, "", "", True)
        If bln_Control Then
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves search and all four navigation buttons. It picks the action by testing
    ''' whether the lowercased button name contains each manager constant, and the first match wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        Dim tmp_str_name_control As String = sender.Name.ToString.ToLower

        If tmp_str_name_control.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            ' Opens the dynamic search on the bare table, never the view, filtered by the owner
            ' criterion.
            Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf tmp_str_name_control.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            ' With a non-numeric Id, Next starts from 0 while Previous starts from 1.
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf tmp_str_name_control.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf tmp_str_name_control.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            ' First and Last ignore the current Id and pass 0.
            Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf tmp_str_name_control.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        tmp_str_name_control = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints the current screen for this table with a fixed model argument of 1.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        'Identificando Se o ID realmente é Numérico
        If IsNumeric(Txt_Id.Text) Then
            'Verificando se o ID realmente é maior que zero (0)
            If CDbl(Txt_Id.Text) > 0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If
    End Sub

#End Region
    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' Opens the DDA data settings as a modal dialog owned by this form, with empty or zero
        ' arguments.
        Dim Frm_Cadastro_Cnf_DDA_Dados As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        Frm_Cadastro_Cnf_DDA_Dados.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar shows the audit trail for the current Id, or for 0 when
        ' the text is not numeric.
        Visualize_Audit(Me, istr_Table_Name, CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

#Region " txt_ "
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Searches only for a positive Id that differs from the one remembered on focus.
            ' Example: focus on "15" stores 15; leaving with "15" does nothing, while leaving with
            ' "20" calls Localizar(20) with no navigation type. An empty field is set to "0".
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(sender.Text)
                End If
            Else
                'Caso não possa localizar e o campo econtre-se no ShadowText, entao definir valor zerado.
                If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
            End If
        End If
    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Remembers the Id as it was when the field got focus, so LostFocus can tell whether
            ' the user changed it.
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If
    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Key presses are filtered through Integer_Only.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the Id field clicks Localizar without checking whether the button is enabled
        ' or visible, unlike the form-level shortcuts.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        ' Selects all the text on entry to the description or code field, unless focus arrived
        ' during a key action or search.
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only the description field is passed through Get_First_ToUpper on exit; the code field keeps
    ''' its case.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Txt_Descricao.LostFocus
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub
#End Region

#Region " Rotinas para Localizar "
    ''' <summary>
    ''' Central lookup used by Load, navigation and the Id field. The flag is off while Search fills
    ''' the fields, so their focus handlers stay quiet. Search gets the backquoted view when there
    ''' is one, otherwise the table.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        Dim int_Control As Integer = -1
        ibln_control_search = False
        int_Control = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        'Caso retorne um valor para o controle que esteja menos como -1
        'O SQL Encontro registros. 
        'Com isso sendo pode ser maior que zero pra setar os dados do Usuário.
        If int_Control > -1 Then
            'Caso Seja 1 Existe o Registro.
            If int_Control = 1 Then
                ' Result 1 means a record was loaded; its Id is remembered so leaving Txt_Id
                ' unchanged won't search again.
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Control = 0 Then
                ' Result 0 clears the Id to 0 and puts focus back on it, but only when the field
                ' is editable.
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            'Trava Botão de Excluir Registro.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If
        ' Applied after every search, whatever the result, so an owner-restricted form never
        ' unlocks the Id field.
        If istr_Criterion_Owner.Trim.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub
#End Region

End Class
