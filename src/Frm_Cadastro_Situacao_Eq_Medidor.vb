' Backs a record-maintenance form whose database table is named after the form, with an optional
' `vw_` view used for reads when that view exists. The constructor fixes the table and view names,
' takes optional parameters from a calling form and builds the list of search fields. Load then
' shows the requested record, keyboard shortcuts press toolbar buttons, and the buttons hand the
' table name and the Txt_Id value to the Falcon_Dic query routines. `ibln_control_search` is
' shared by every handler: it goes False while shortcuts or `Localizar` fill the controls, so
' focus and draw handlers skip their work and no search starts another.
Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Situacao_Eq_Medidor

#Region "Constructor"

    ''' <summary>
    ''' The table name comes from the form's Name, which is read only after InitializeComponent. The
    ''' field list is built last because it needs the table and view names first.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Inicicalizando a estrutura da tabela
        istr_Table_Name = "`" & Falcon_Sup.Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Both names are wrapped in backticks. For example, a normalized name `abc` gives "`abc`"
        ' for the table and "`vw_abc`" for the view.
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"
        ' An empty view name tells Initialize_Controls and Localizar to read from the table
        ' instead.
        If Not Falcon_Dic.Mod_Structure_Table.Valid_Table_Exists(istr_View_Name, "") Then istr_View_Name = String.Empty

        'Verifica se a tela já está sendo chamada por uma outra tela
        If IsNothing(Parameters_Forms) = False Then
            ' A Nothing value becomes an empty string, so the later `.Trim` calls on these fields
            ' never run on Nothing.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", (Parameters_Forms.Criterion_Owner))
            ' A zero or negative Id is ignored. A positive Id is kept so Load can search for it,
            ' and the toolbar is set up with the owner's criterion.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Falcon_Dic.Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        ' The field list for searches is built here on the UI thread, so it is ready before Load
        ' calls Localizar.
        Initialize_Controls()

    End Sub

#End Region

#Region "Variables"

    Private istr_Criterion_Owner As String = String.Empty                               'String para controlar a Origem da mesma.
    ''' <summary>
    ''' Assigning Nothing to a Double gives 0. The field holds the id last shown or focused:
    ''' Txt_Id_LostFocus skips the search when the typed id equals it, and a positive value at Load
    ''' starts a search.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = Nothing                                           'Objeto para controlar próximo e anterior
    ''' <summary>
    ''' When True, the focus, reformatting and DrawItem handlers run. Shortcut keys and Localizar
    ''' set it False while they work and restore it to True afterwards.
    ''' </summary>
    Private ibln_control_search As Boolean = True                                       'Objeto para controla o evento GotFocus
    ''' <summary>
    ''' Name of a method on the owner form that FormClosing calls late-bound, passing this form.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty                      'String com o nome do método de exclusão do form

    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Built once in the constructor and passed to every `Mod_Query.Search` call in Localizar.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As Control() = Nothing

#End Region

#Region "Initialize"

    Private Sub Initialize_Controls()
        ' The field list is taken from the view when one was found, otherwise from the table,
        ' always without the backticks.
        ICtrl_Fields_Control_Search = Falcon_Dic.Clas_Objetos.Get_Fields_Control(Me, If(istr_View_Name.Trim().Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
    End Sub

#End Region

#Region "Load / Closed"

    ''' <summary>
    ''' Takes the owner's icon, sets up the toolbar, fills the image combo and, if the constructor
    ''' received a positive id, loads that record.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Medidor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Definindo o Icone do form
        If IsNothing(Me.Owner) = False Then
            Me.Icon = Owner.Icon

            'Centraliza o form na tela
            If IsNothing(Me.Owner.Name) = False Then
                ' The form is centred only when the owner's name contains the list-form prefix,
                ' and is then moved 30 pixels down.
                If Me.Owner.Name.Contains(Falcon_Dic.Clas_Objetos.CO_Form_List_Prefix) Then
                    Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                    Me.Top = Me.Top + 30
                End If
            End If

        End If

        'Validando os botões da ToolBar
        If istr_Criterion_Owner.Trim.Length = 0 Then
            ' Without an owner criterion the default toolbar rule is applied. With one, Txt_Id is
            ' locked so the user cannot type another id.
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        ' Fills Cbx_Imagem_Key from the resources whose names carry the `sinal_` prefix, using
        ' Igl_Sinaleira; the New button repeats this.
        Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Me.Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

        If idbl_Ctrl_Ids > 0 Then Localizar(idbl_Ctrl_Ids, Falcon_Dic.Clas_Objetos.CO_Navigate_Broad)

    End Sub
    ''' <summary>
    ''' Brings the owner to the front before this form disposes itself.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Medidor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If IsNothing(Me.Owner) = False Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' When a method name was given, CallByName invokes it on the owner with this form as its
    ''' argument. The owner must expose a public method of that name, otherwise a missing-member
    ''' error is raised at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Medidor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If IsNothing(Me.Owner) = False Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
#End Region

#Region "Key"

    ''' <summary>
    ''' Ctrl with an arrow key, without Alt or Shift, presses First, Previous, Next or Last, and
    ''' Ctrl+F3 presses Localizar. Each button is pressed only if it is enabled, and the key press
    ''' is suppressed either way.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Medidor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shortcuts are read on KeyDown. The search flag is switched off so focus handlers do not
    ''' search while a button click runs.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Eq_Medidor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Control = True Then
            Me.ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are only swallowed and do nothing. The empty cases for C, D,
                ' G, H, M and O let those keys through unchanged.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F closes the form. When Fechar is disabled it presses New instead, if
                    ' New is enabled and visible.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select
            Me.ibln_control_search = True
        Else
            ' Function keys, Escape and Enter act only when neither Alt nor Shift is held. F4 and
            ' F9 are not suppressed, while F5, F11 and F12 are swallowed with no action.
            If e.Alt = False AndAlso e.Shift = False Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    Case Keys.F4
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    Case Keys.F9
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    ' Escape works like Ctrl+F: it closes the form, or presses New when Fechar is
                    ' disabled.
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        Else
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.Enter
                        ' The flag is turned back on before focus moves, so the LostFocus handler
                        ' of the field being left still runs. Leaving Txt_Id with Enter therefore
                        ' loads the typed id. Focus moves forward through tab stops and does not
                        ' wrap.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select
                Me.ibln_control_search = True
            End If
        End If

    End Sub

#End Region

#Region "ToolBar - Bars"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Applies the toolbar rule for New, then picks the focus target by comparing the sender's
    ''' text, lower-cased and without `&amp;`, to `CO_Rule_New`.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        'Desabilitando os botões da toolbar
        Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' A match focuses Txt_Id. Any other text, such as a shortcut routed through this handler,
        ' focuses Txt_Sigla. In both cases the control is focused only if it is enabled.
        If CType(sender.Text.ToString.ToLower.Replace("&", ""), String) = Falcon_Dic.Clas_Objetos.CO_Rule_New Then
            If Me.Txt_Id.Enabled Then Me.Txt_Id.Focus()
        Else
            If Me.Txt_Sigla.Enabled Then Me.Txt_Sigla.Focus()
        End If

        ' The image combo is refilled so a new record starts from the complete image list.
        Falcon_Sup.Mod_Head.Load_Image_In_ComboBox(Me.Cbx_Imagem_Key, Me.Igl_Sinaleira, My.Resources.ResourceManager, "sinal_")

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_response_query As Integer = -1
        ' A non-numeric or blank Txt_Id gives 0. For example, "12" becomes 12, and "" or "x"
        ' becomes 0.
        Dim dbl_Field_ID_Table As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
        ' Saves to the table, not the view, and passes Igl_Sinaleira under the situation
        ' image-list key.
        int_response_query = Falcon_Dic.Mod_Query.Save(Me, istr_Table_Name, dbl_Field_ID_Table, False, New Windows.Forms.ImageList() {Me.Igl_Sinaleira}, New String() {Falcon_Dic.Clas_Objetos.CO_ImageList_Image_Situation}, Nothing, Nothing, "", "", True)
        ' A result of 1 resets the toolbar. A result of 2 asks whether to reactivate the record,
        ' with No as the default button. Any other result leaves the toolbar as it is.
        If int_response_query = 1 Then
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_response_query = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Reactivation uses the same id as the save, and the toolbar is reset only if the
                ' call returns True.
                If Falcon_Dic.Mod_Query.Save_Reactivate(New String() {istr_Table_Name}, dbl_Field_ID_Table, "", "") Then
                    Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If
            End If
        End If

    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        ' The toolbar is reset only when Exclude returns True. A non-numeric id is passed as 0.
        If Falcon_Dic.Mod_Query.Exclude(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)

    End Sub
    ''' <summary>
    ''' One handler serves five buttons and tells them apart by the lower-cased control name. The
    ''' first matching constant wins, so the order of the checks decides which branch runs if a name
    ''' contains more than one constant.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim str_Sender As String = sender.Name.ToString.ToLower
        If str_Sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Search) Then
            'Novo processo de pesquisa
            Falcon_Dic.Clas_Pesquisa.Search_Table_Dinamic(Me, Falcon_Dic.Clas_Objetos.CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf str_Sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Next) Then
            ' For Next a non-numeric id defaults to 0. For Previous it defaults to 1, and First
            ' and Last always pass 0 with only the navigation type chosen.
            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), Falcon_Dic.Clas_Objetos.CO_Navigate_Next)
        ElseIf str_Sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Previous) Then
            Localizar(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1)), Falcon_Dic.Clas_Objetos.CO_Navigate_Previous)
        ElseIf str_Sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_First) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_First)
        ElseIf str_Sender.Contains(Falcon_Dic.Clas_Objetos.CO_Btn_Manager_Last) Then
            Localizar(0, Falcon_Dic.Clas_Objetos.CO_Navigate_Last)
        End If
        str_Sender = Nothing
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' Prints using the table name, not the view.
        Falcon_Rel.mod_Impressao.Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
    End Sub
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
        ' Marks the record as the default only when Txt_Id holds a number greater than 0.
        If IsNumeric(Me.Txt_Id.Text) Then
            If Convert.ToDouble(Me.Txt_Id.Text) > 0 Then
                Falcon_Dic.Mod_Query.Set_Default_Registry(istr_Table_Name, Convert.ToDouble(Me.Txt_Id.Text), "", "")
            End If
        End If
    End Sub
    Private Sub Sts_Barra_Situacao_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' Double-clicking the status bar opens the audit view for the current id, or for 0 when
        ' Txt_Id is not numeric.
        Falcon_Sup.Mod_Head.Visualize_Audit(Me, istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "")
    End Sub

#End Region

#Region "Fields - Controls"

#Region "Txt_Id"

    ''' <summary>
    ''' Typing an id and leaving the field loads that record, unless the flag is off or the id
    ''' equals the one stored on GotFocus. For example, GotFocus stores 7: leaving with 7 does
    ''' nothing, and leaving with 9 calls Localizar(9).
    ''' </summary>
    Private Sub Txt_Id_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.LostFocus

        If Me.ibln_control_search = False Then Exit Sub

        If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            If Me.idbl_Ctrl_Ids = Convert.ToDouble(sender.text) Then Exit Sub
            Localizar(Convert.ToDouble(sender.Text))
        Else
            ' A zero or non-numeric id starts no search, and an empty field is set to "0".
            If sender.Text.ToString.Trim.Length = 0 Then sender.Text = "0"
        End If

    End Sub
    Private Sub Txt_Id_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search = False Then Exit Sub
        sender.SelectAll()
        ' Stores the id present on entry, so LostFocus can tell whether it changed.
        Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))

    End Sub
    Private Sub Txt_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Every key typed into Txt_Id is passed to `Mod_Head.Integer_Only` with a null character
        ' as the second argument.
        Falcon_Sup.Mod_Head.Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub
    Private Sub Txt_Id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 in Txt_Id presses Localizar without the enabled and visible checks used by the
            ' form-level F3 shortcut.
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

#End Region

#Region "Others Fields - Text"

    ''' <summary>
    ''' Selects the whole text on entry into Txt_Descricao or Txt_Sigla, but not while a shortcut or
    ''' search is filling the form.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If Me.ibln_control_search = False Then Exit Sub
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is reformatted on leaving, with `Get_First_ToUpper` and False as its
    ''' flag. Txt_Sigla keeps its text as typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search = False Then Exit Sub
        sender.Text = Falcon_Sup.Mod_Head.Get_First_ToUpper(sender.Text.ToString, False)
    End Sub

#End Region

#Region "ComboBox"

    Private Sub Cbx_Imagem_Key_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem
        If Me.ibln_control_search = False Then Exit Sub
        ' Draws each item of the owner-drawn combo with its image from Igl_Sinaleira. Drawing is
        ' skipped while Localizar is filling the controls.
        Falcon_Sup.Mod_Head.ComboBox_DrawItem(sender, e, Me.Igl_Sinaleira)
    End Sub

#End Region

#End Region

#Region "Searches"

    ''' <summary>
    ''' Public entry point for loading a record by id and navigation type. It reads through the view
    ''' when one exists and keeps the search flag off for the whole call, so the focus handlers
    ''' cannot start a second search.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_response_query As Integer = -1
        Me.ibln_control_search = False
        int_response_query = Falcon_Dic.Mod_Query.Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        ' A result of 1 takes the loaded id as the new baseline. A result of 0 resets Txt_Id to 0
        ' and focuses it, if enabled. Any result of 0 or more applies the Localizar toolbar rule,
        ' while -1 or less changes nothing.
        If int_response_query > -1 Then
            If int_response_query = 1 Then
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
            ElseIf int_response_query = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Falcon_Dic.Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' After every search, a form opened with an owner criterion keeps Txt_Id locked.
        If istr_Criterion_Owner.Trim.Length > 0 Then Me.Txt_Id.Enabled = False

        Me.ibln_control_search = True

    End Sub

#End Region

End Class
