Imports Falcon_Dic.Clas_Objetos

Imports Falcon_Sup.Mod_Head

Partial Public Class Frm_Cadastro_Tipo_Potencia_Aparente

#Region "Declarações"

    ''' <summary>
    ''' Filter passed by the caller. When it is set, the Id box is locked and it is passed to every
    ''' search.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' When False, the focus and text handlers skip searching, formatting and the description
    ''' update. Code that changes fields or focus on its own clears it first and sets it back
    ''' afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of the owner's method that is called on close with this form as its argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Kept wrapped in backquotes because it is passed as-is to the query helpers.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Subs/Functions"


    ''' <summary>
    ''' Inicializa o formulário.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        'Prepara o nome da tabela pertinente ao formulário
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"

        'Prepara o nome da view
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' No such view means the view name is emptied, and searches then use the table.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty


        'Repara os parametros da chamada do formulário
        If Not IsNothing(Parameters_Forms) Then

            'Atribui a lista de formulários que os mesmos poderão fecachar
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Atribui o critério utilizado em diversos momentos do formulário
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' A positive Id means the form opens on that record. The Load event calls Localizar
            ' with it, and the toolbar is limited by the owner criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id

                'Anulando todos os botões default - Pois nenhum raio vai me segurar !!!
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If

        End If

        'Chamada da sub no thread da tela, antes do Load
        Initialize_Controls()

    End Sub


    ''' <summary>
    ''' Runs on the UI thread from the constructor. ICtrl_Fields_Control_Search stays
    ''' Nothing until this finishes, and Localizar passes it to Search.
    ''' </summary>
    Private Sub Initialize_Controls()

        'Levanta os controles que devem ser controlados via procedimento
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)

        'Seta parmteros da tabela que são de formatação
        Set_Format_Field_Decimal(Me, istr_Table_Name)


    End Sub

#End Region

#Region "Eventos dos Controles"

    Private Sub Frm_Cadastro_Tipo_Potencia_Aparente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Forms opened from a list form are centered over it, then moved 30 pixels down.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the toolbar starts in its default state. With one, the Id box
        ' is locked so the user cannot switch to another record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            'AO lançar a davidação no Txt_CTb_Id, é acionado o click que faz a validação do mesmo.
            Txt_Id.Enabled = False
        End If


        'Se o ID é preenchido então, o programa veririca e carrega o registro para mim.
        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Aparente_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        ' The form is disposed as soon as it closes and must not be shown again.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Potencia_Aparente_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If Not Me.Owner Is Nothing Then
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' Late-bound call: the owner must expose a public method with this name that takes
                ' the form. It is called while the form is closing so the owner can drop it from
                ' its list.
                CallByName(Me.Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these shortcuts work from any field. Ctrl with arrows navigates, but
    ''' not when Alt or Shift is also held. Each button is clicked only while enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Aparente_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        'Verifica se é a tecla de apoio
        If Not e.Control Then Exit Sub

        'Verifica se está201 precionada junto com ela outro
        If e.Alt Then Exit Sub
        If e.Shift Then Exit Sub

        Select Case e.KeyCode
            Case Keys.Up
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
            Case Keys.Left
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
            Case Keys.Right
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
            Case Keys.Down
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
            Case Keys.F3
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Ctrl shortcuts are handled first. Plain function keys and Escape come after, and any Alt or
    ''' Shift combination is ignored.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Potencia_Aparente_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        'Responsável pelas ações do formulário
        If e.Control Then

            'Para qualquer ação via controle, não há necessidade de carregar controle de busca automaticamente
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A 'Selicionar tudo.
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L ' Localizar
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I 'Imprimir
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P 'Padrão
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F 'Fechar
                    e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                    ' When Close is disabled, Ctrl+F acts as New instead of closing. Escape does
                    ' the same below.
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.C 'Copiar
                Case Keys.D 'Colar
                Case Keys.G 'Selecionar tudo.
                Case Keys.H 'Em substiuição a tecla backspace
                Case Keys.M 'Opção no menu
                Case Keys.O 'Abrir.

            End Select

            ' Restored here because the Exit Sub below skips the reset at the end.
            ibln_control_search = True
            Exit Sub
        End If


        If e.Alt OrElse e.Shift Then Exit Sub

        'Para qualquer ação via controle, não há necessidade de carregar controle de busca automaticamente
        ibln_control_search = False

        Select Case e.KeyCode
            Case Keys.F2 'Novo
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            Case Keys.F3 'Localizar
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            Case Keys.F5 'Menu de opções
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
            Case Keys.F6 'Salvar
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
            Case Keys.F7 'Imprimir
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
            Case Keys.F8 'Excluir
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
            Case Keys.F10 'Padrão
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
            Case Keys.F11 'Ativar modo tela inteira.
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
            Case Keys.F12 'Opções.
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
            Case Keys.Escape
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                ' When Close is disabled, Escape acts as New instead of closing.
                If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Else
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                End If
            ' The flag goes back on before moving focus, so Enter on Txt_Id lets LostFocus run the
            ' search. Other keys leave it off until the end of this handler.
            Case Keys.Enter
                ibln_control_search = True
                e.SuppressKeyPress = True 'Anula o efeito natural da tecla
                Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
            Case Keys.F4
            Case Keys.F9
        End Select

        ibln_control_search = True

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' This runs after Rule_Button_Registration_Default, which is given the button's text. The
        ' ampersand is removed and the text lowercased before comparing with CO_Rule_New.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Valor.Enabled Then Txt_Valor.Focus()
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Execute As Integer = -1
        ' A non-numeric Id is saved as 0.
        Dim dbl_Id As Double = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        int_Execute = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' 1 means saved. 2 means the record exists but is deactivated, so the user is offered a
        ' reactivation, with No as the default answer.
        If int_Execute = 1 Then
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Execute = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "", "", True) Then Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click

        Dim str_Name As String = sender.Name.ToString.ToLower

        If str_Name.Contains(CO_Btn_Manager_Search) Then

            'Chama o formulário de pesquisa
            Call Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Name.Contains(CO_Btn_Manager_Next) Then
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), CO_Navigate_Next)

        ElseIf str_Name.Contains(CO_Btn_Manager_Previous) Then
            ' Unlike the other paths, a non-numeric Id falls back to 1 here.
            Call Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), CO_Navigate_Previous)

        ElseIf str_Name.Contains(CO_Btn_Manager_First) Then
            Call Localizar(0, CO_Navigate_First)

        ElseIf str_Name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0, CO_Navigate_Last)

        End If

        str_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' The print model number is fixed at 1.
        Call Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1) 'Modelo fixo, pois não podemos criar outras situações.
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        'Caso não exista registro, o id será uzado como default
        If IsNumeric(Txt_Id.Text) Then
            ' Only a saved record (Id above zero) can be marked as the default.
            If Convert.ToDouble(Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Txt_Id.Text), "", "")
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        Dim f As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0, "")
        f.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        Call Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), "")
    End Sub

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            ' Searches only when the Id differs from the value captured in Txt_Id_GotFocus, so
            ' tabbing through without editing does not reload. Empty text becomes "0"; zero or
            ' negative values are left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then Call Localizar(Convert.ToDouble(sender.Text), "")
            ElseIf (sender.Text).ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' This value is what Txt_Id_LostFocus compares against to decide whether a search is
            ' needed.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then sender.selectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        If ibln_control_search Then sender.text = Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

    Private Sub Txt_Valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress
        ' KeyPress fires before the character reaches the box, so this description still reflects
        ' the old text. TextChanged updates it afterwards.
        Call Decimal_Only(sender, e, 19, 2)
        Call Self_Description()
    End Sub

    Private Sub Txt_Valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.LostFocus
        If ibln_control_search Then
            Call Format_Number_Tag(sender)
            Call Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.GotFocus
        If ibln_control_search Then
            ' Shows the plain number while editing, e.g. "0,00" becomes "0". Format_Number_Tag
            ' formats it again on LostFocus.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
            Call Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.TextChanged
        If ibln_control_search Then Call Self_Description()
    End Sub

    Private Sub Self_Description()
        ' Non-numeric text leaves the description unchanged.
        If IsNumeric(Txt_Valor.Text) Then
            If Convert.ToDouble(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) >= 1000 Then
                ' Values of 1000 and up are shown in MVA with three decimals, e.g. 2500 becomes
                ' 2.5, which prints as "2,500 MVA" under a comma-decimal culture. Smaller values
                ' stay in kVA with two decimals, e.g. 750 becomes "750,00 kVA".
                Txt_Descricao.Text = Format((Convert.ToDouble(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) / 1000), "#,###0.000") & " MVA"
            Else
                Txt_Descricao.Text = Format((Convert.ToDouble(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0))), "#,##0.00") & " kVA"
            End If
        End If
        Txt_Descricao.Refresh()
    End Sub

    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Execute As Integer = -1

        'Não ha a necessidade de percer as tags...
        ibln_control_search = False

        ' Reads from the view when one exists, otherwise from the table. -1 leaves the toolbar as
        ' it is; 1 means a record was loaded, so its Id becomes the reference value; 0 means
        ' nothing was found, so an editable Id box goes back to "0".
        int_Execute = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If int_Execute > -1 Then
            If int_Execute = 1 Then
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_Execute = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' With an owner criterion, the Id box is locked again after every search.
        If Not istr_Criterion_Owner.Trim = "" Then Txt_Id.Enabled = False


        ' The flag is off only while Search fills the controls. That keeps Txt_Id_LostFocus from
        ' starting another search and Txt_Valor_TextChanged from rewriting the description during
        ' the load.
        ibln_control_search = True

    End Sub

#End Region

End Class
