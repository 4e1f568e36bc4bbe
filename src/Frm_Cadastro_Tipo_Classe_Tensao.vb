' Backs a data-entry form for voltage-class records: it loads, navigates, saves, deletes and
' prints one row of a table whose name comes from the form's own name, or it reads from a matching
' "vw_" view when one exists. The constructor settles the table and view names and builds the list
' of bound controls, and Load then shows the starting record. Every record lookup goes through
' Localizar. The shared flag ibln_control_search is switched off while a lookup or shortcut runs,
' so the focus and text handlers that it sets off do not start another search. Txt_Valor drives an
' automatic description written into Txt_Descricao.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Tipo_Classe_Tensao

#Region "Definição de Variáveis"
    ''' <summary>
    ''' Non-empty when the caller passes an owner criterion. It is forwarded to every search, and it
    ''' keeps Txt_Id disabled after Load and after each Localizar.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the record id passed in by the caller, which Load opens. After that it holds the id
    ''' last shown or last focused. Txt_Id_LostFocus compares against it so that leaving the box
    ''' without changing the id does not search again.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0.0
    ''' <summary>
    ''' True in normal use. Shortcut handling and Localizar set it to False for their duration, and
    ''' the focus and TextChanged handlers below then do nothing.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as its argument when
    ''' this form closes. Empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backquoted table name. The constructor builds it from the form's name, for example "`x`"
    ''' when Normalize_Table_Name returns "x".
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backquoted "vw_" view name, for example "`vw_x`". It is reset to empty when
    ''' Valid_Table_Exists rejects it, and the table is then used for reads.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls that Search fills. Initialize_Controls sets it once from the view's or table's
    ''' fields.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing
#End Region

#Region "Construtores"
    ''' <summary>
    ''' Parameters_Forms is optional. Without it, or with an Id of 0 or less, the form opens empty
    ''' and the toolbar is not set up for the owner criterion here.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        InitializeComponent()
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backquotes are stripped from the table name before "vw_" is prefixed, so the result
        ' has exactly one pair of quotes.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        If Not Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty
        If Not IsNothing(Parameters_Forms) Then
            ' IIf evaluates both branches, but each branch is a plain value, so null properties
            ' simply become empty strings.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            ' Only a positive Id is stored, and that stored value is what makes Load navigate to
            ' the record.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If
        ' The field list is built on the UI thread before Load runs. Localizar passes
        ' ICtrl_Fields_Control_Search as it stands when called.
        Initialize_Controls()
    End Sub
    Private Sub Initialize_Controls()
        ' The backquotes are removed because Get_Fields_Control takes the bare name. The view is
        ' preferred whenever it survived the existence check in the constructor. Decimal formats,
        ' by contrast, always come from the table.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub
#End Region

#Region "Load do Formulário"
    Private Sub Frm_Cadastro_Tipo_Classe_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Icon and placement are copied only when the form was opened with an owner.
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            ' Owners whose name contains CO_Form_List_Prefix get this form centred on them and
            ' then moved 30 pixels lower.
            If Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' Without an owner criterion the buttons start in their default state, keyed by the
        ' Excluir caption. With a criterion the id box is locked instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' Opens the record whose id was passed to the constructor, using the broad navigation
        ' mode.
        If idbl_Ctrl_Ids > 0.0 Then Me.Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
    End Sub
#End Region

#Region "Closed e Closing do Formulário"
    Private Sub Frm_Cadastro_Tipo_Classe_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The owner is brought forward before the form disposes itself.
        If Not Owner Is Nothing Then Owner.BringToFront()
        MyBase.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Classe_Tensao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Owner Is Nothing Then
            ' CallByName resolves the method name at run time on the owner. A name that the owner
            ' does not have fails only here, at close.
            If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If

    End Sub
#End Region

#Region "Declaração Eventos do Formulário"
    Private Sub Frm_Cadastro_Tipo_Classe_Tensao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl plus an arrow key fires the matching navigation button, and Ctrl+F3 fires
        ' Localizar. Each button is clicked only while it is enabled.
        If e.Control And Not e.Alt And Not e.Shift Then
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
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End Select

        End If
    End Sub

    Private Sub Frm_Cadastro_Tipo_Classe_Tensao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' All Ctrl shortcuts run with ibln_control_search off, so focus changes caused by the
        ' buttons they click do not trigger searches. The flag is restored after the Select.
        If e.Control Then
            ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action. The empty cases below take no action and,
                ' unlike A, do not suppress the key.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Bdgd.Enabled And Tsp_Barra_Opcoes_Tsb_Bdgd.Visible Then Tsp_Barra_Opcoes_Tsb_Bdgd.PerformClick()
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                ' Ctrl+F and Escape behave the same way. While Fechar is disabled they click Novo
                ' if it is available; otherwise they close the form.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.C

                Case Keys.D

                Case Keys.G

                Case Keys.H

                Case Keys.M

                Case Keys.O

            End Select
            ibln_control_search = True
        Else
            If Not e.Alt And Not e.Shift Then
                ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled And Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled And Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled And Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If (Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False) Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled And Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    Case Keys.Enter
                        ' Enter turns the flag back on before moving focus, so leaving Txt_Id with
                        ' Enter does run the id lookup in Txt_Id_LostFocus.
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)

                    Case Keys.F4

                    Case Keys.F9

                End Select
                ibln_control_search = True
            End If

        End If

    End Sub
#End Region

#Region "Eventos dos Botões do Formulário"
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The button state is updated first, and the caption is then checked. The same button
        ' therefore sends focus to Txt_Id or Txt_Valor depending on which caption it currently
        ' shows.
        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then Txt_Id.Focus()
        Else
            If Txt_Valor.Enabled Then Txt_Valor.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
        Dim int_Save_Return As Integer = -1
        ' A blank or non-numeric id is passed to Save as 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        int_Save_Return = Save(Me, istr_Table_Name, dbl_Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' A return of 1 resets the buttons. A return of 2 leads to the reactivation prompt, whose
        ' default answer is No (Button2). Any other return leaves the form unchanged.
        If int_Save_Return = 1 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Save_Return = 2 Then
            If MessageBox.Show("Este registro está desativado." + vbCrLf + "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Save_Reactivate(New String() {istr_Table_Name}, dbl_Id, "", "") Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' The buttons are reset only when Exclude returns True.
        If Exclude(Me,
                   istr_Table_Name,
                   IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0),
                   "", "", True
                   ) Then Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Anterior.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Proximo.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Ultimo.Click,
                                                                                               Tsp_Barra_Opcoes_Tsb_Localizar.Click
        ' The clicked button is identified by a substring of its lowercase name, and the first
        ' matching constant wins, so the order of the tests matters.
        Dim tsb_Nome As String = sender.Name.ToString.ToLower
        If tsb_Nome.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf tsb_Nome.Contains(CO_Btn_Manager_Next) Then
            ' A non-numeric id starts Next from 0 but Previous from 1. For example, with Txt_Id
            ' empty, Next is asked for from 0 and Previous from 1.
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf tsb_Nome.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf tsb_Nome.Contains(CO_Btn_Manager_First) Then
            ' First and Last pass 0.0 and rely on the navigation constant alone.
            Localizar(0.0, CO_Navigate_First)
        ElseIf tsb_Nome.Contains(CO_Btn_Manager_Last) Then
            Localizar(0.0, CO_Navigate_Last)
        End If
        tsb_Nome = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the current record as the default only when the id is numeric and greater than
        ' zero.
        If IsNumeric(Txt_Id.Text) Then
            If CDbl(Txt_Id.Text) > 0.0 Then
                Set_Default_Registry(istr_Table_Name, CDbl(Txt_Id.Text), "", "")
            End If
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Bdgd_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Bdgd.Click
        ' The BDGD settings form is shown modally, with this form as its owner.
        Dim Frm_BDGD As New Falcon_Sup.Frm_Cadastro_Cnf_DDA_Dados("", 0.0, "")
        Frm_BDGD.ShowDialog(Me)
    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A non-numeric id sends 0.0 to the audit view.
        Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0.0))
    End Sub

#End Region

#Region "Declaração dos Eventos de GotFocus e LostFocus dos Controles"

    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.LostFocus
        ' Searches only when the id is positive and differs from the value saved on focus. For
        ' example, focusing on 5, typing 7 and leaving calls Localizar(7), while leaving at 5 does
        ' nothing. A blank box becomes "0", and other non-numeric text is left as it is.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.text, 0) > 0 Then
                If idbl_Ctrl_Ids <> CDbl(sender.text) Then
                    Localizar(CDbl(sender.Text))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus
        If ibln_control_search Then
            sender.SelectAll()
            ' Records the id shown on entry, which the LostFocus test compares against.
            idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(sender.Text), sender.text, 0))
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Integer_Only receives only the character, not the event arguments.
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' F3 inside the id box always clicks Localizar, without checking whether it is enabled or
        ' visible.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Descricao.GotFocus
        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Txt_Valor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Valor.KeyPress
        ' KeyPress fires before the typed character reaches the text, so the description here
        ' reflects the earlier text. TextChanged refreshes it after the change.
        Decimal_Only(sender, e)
        Self_Description()
    End Sub

    Private Sub Txt_Valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.LostFocus
        If ibln_control_search Then
            Format_Number_Tag(sender)
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Valor.GotFocus
        If ibln_control_search Then
            ' Replaces the displayed text with its bare numeric value before selection, for
            ' example 0 when the text is not numeric. LostFocus then reformats it through
            ' Format_Number_Tag.
            sender.Text = CDbl(IIf(IsNumeric(sender.Text), sender.text, 0))
            sender.SelectAll()
            Self_Description()
        End If
    End Sub

    Private Sub Txt_Valor_TextChanged(sender As Object, e As EventArgs) Handles Txt_Valor.TextChanged
        If ibln_control_search Then
            Self_Description()
        End If
    End Sub

    Private Sub Self_Description()
        Dim str_description_field As String = String.Empty
        ' The value is divided by 1000 and shown with three decimals. For example, 13800 gives
        ' "Classe de tensão em 13.800 kV", with separators following the current culture.
        str_description_field = "Classe de tensão em " & Format((CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) / 1000.0), "#,###0.000") & " kV"
        If CDbl(IIf(IsNumeric(Txt_Valor.Text), Txt_Valor.Text, 0)) > 0.0 Then
            ' An existing description that already contains the generated text is kept, so text
            ' the user added around it survives.
            If Me.Txt_Descricao.Text.Contains(str_description_field) = False Then Me.Txt_Descricao.Text = str_description_field
        Else
            ' Zero, negative or non-numeric values always overwrite the description.
            Me.Txt_Descricao.Text = "Não informada"
        End If
    End Sub

#End Region

#Region "Declaração de Rotina dos Controles do Formulário"
    ''' <summary>
    ''' Central lookup used by Load, the navigation buttons and Txt_Id_LostFocus. It reads from the
    ''' view when there is one, and otherwise from the table.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double,
                         Optional ByVal Navigate_Type As String = "")
        Dim int_Search_Return As Integer = -1
        ' The flag is turned off so that the focus moves and text writes made while loading the
        ' record, including Txt_Id.Focus below, do not re-enter the focus handlers.
        ibln_control_search = False
        int_Search_Return = Search(Me,
                                    ICtrl_Fields_Control_Search,
                                    IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                                    Id,
                                    istr_Criterion_Owner,
                                    Navigate_Type,
                                    "",
                                    False
                                    )
        ' A negative return leaves the buttons and the stored id alone. A return of 1 stores the
        ' loaded id. A return of 0 resets the id box to 0 and focuses it when it is enabled.
        If int_Search_Return > -1 Then
            If int_Search_Return = 1 Then
                idbl_Ctrl_Ids = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf int_Search_Return = 0 Then
                If Txt_Id.Enabled Then
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' Re-applied after every lookup, because loading or resetting the buttons may have
        ' re-enabled the id box.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False
        End If
        ibln_control_search = True
    End Sub

#End Region

End Class
