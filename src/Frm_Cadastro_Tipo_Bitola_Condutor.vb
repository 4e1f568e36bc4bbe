' Edits the records of one database table in a Windows Forms registration window, with the table
' name taken from the form's own name. A toolbar and keyboard shortcuts drive new, save, delete,
' search, navigation, print, default and audit actions, and each hands the table name and current
' id to shared helpers. The constructor builds the table name, an optional view name and the list
' of search controls. Load then positions the form and, when an id was passed in, locates that
' record. Localizar is the main path for loading a record, and the ibln_control_search flag is
' switched off around it and around shortcut handling, so text box focus events do not start a
' second search or reformat text in the middle of an action.
#Region "Imports"

Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao
Imports Falcon_Sup
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main

#End Region

Partial Public Class Frm_Cadastro_Tipo_Bitola_Condutor

    #Region "Atributos"

    ''' <summary>
    ''' Non-empty means the form was opened for an owner's record: Txt_Id is kept disabled, and the
    ''' value is passed to Search and Search_Table_Dinamic as a filter.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the id passed by the caller until Load locates it. After that it holds the id last
    ''' loaded or seen when Txt_Id got focus, so Txt_Id_LostFocus can skip a search when the id did
    ''' not change.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0.00
    ''' <summary>
    ''' When False, the focus handlers of the text boxes do nothing. It is cleared while shortcuts
    ''' run and while Localizar searches, so focus moves made by code do not start searches of their
    ''' own.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on the owner form, called late-bound with this form as argument when the
    ''' form closes. Empty means no call is made.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted table name, for example "`abc`" when Normalize_Table_Name returns abc. Save,
    ''' Exclude, print, default and audit always use it, even when a view exists.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted name of a "vw_" view over the table, for example "`vw_abc`". It is left
    ''' empty when no such view exists, and search then falls back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled in the constructor and passed to Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As System.Windows.Forms.Control = Nothing


#End Region

    #Region "Construtores"

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Chamada necessária pelo designer.
        InitializeComponent()

        ' Inicialize quaisquer inicializações após o InitializeComponent().
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped first so the prefix lands inside the quotes: "`abc`" becomes
        ' "`vw_abc`" and not "`vw_`abc``".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`" ' remove todas as crase para colocar apenas no nome da view
        If Not Valid_Table_Exists(istr_View_Name) Then
            istr_View_Name = String.Empty
        End If

        ' With no parameters the form opens empty, with no owner filter and no close callback.
        If Not IsNothing(Parameters_Forms) Then

            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id triggers the automatic Localizar in Load. The toolbar is also set
            ' up for the owner criterion only in this case, not merely when a criterion is given.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Call Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If

        End If

        ' Runs on the thread that owns the controls, so the field list is ready before Load.
        Call Initialize_Controls()

    End Sub

    Private Sub Initialize_Controls()
        ' The name is passed without backticks, and the view is preferred when one was found, so
        ' the controls match the columns that Localizar will read.
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
    End Sub

    #End Region

    #Region "Eventos do Form"

    Private Sub Frm_Cadastro_Tipo_Bitola_Condutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        If Not Me.Owner Is Nothing Then

            Me.Icon = Me.Owner.Icon

            ' Forms opened from a list form are centred on it and moved 30 pixels down, so the
            ' list's header stays visible.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Call Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If

        End If

        ' Without an owner criterion the toolbar is reset to its default state. With one, the id
        ' box is locked so the user cannot move to another record.
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False
        End If

        'Se for passado um Id já seta automaticamente para localizar
        If Me.idbl_Ctrl_Ids > 0 Then
            ' CO_Navigate_Broad is used here, where toolbar navigation uses next, previous, first
            ' or last.
            Call Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Bitola_Condutor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If
        Call Dispose()
    End Sub

    Private Sub Frm_Cadastro_Tipo_Bitola_Condutor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' CallByName resolves the method by name at run time, so the owner form must have
                ' a public method with this exact name that accepts the form.
                CallByName(Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+arrow keys map to the first, previous, next and last record buttons, and Ctrl+F3 maps
    ''' to search. Each button is clicked only if it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Tipo_Bitola_Condutor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control AndAlso Not e.Alt AndAlso Not e.Shift Then
            Select Case e.KeyCode
                Case Keys.Up
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                    End If
                Case Keys.Left
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                    End If
                Case Keys.Right
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                    End If
                Case Keys.Down
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                        Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                    End If
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
            End Select
        End If

    End Sub

    Private Sub Frm_Cadastro_Tipo_Bitola_Condutor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            ' The flag is cleared before any button is clicked and set again at the end, so focus
            ' changes caused by the clicked action do not trigger Txt_Id searches.
            ibln_control_search = False

            Select Case e.KeyCode
                ' Ctrl+A and Ctrl+B are only swallowed, so the focused control does not handle
                ' them. Ctrl+C, D, G, H, M and O fall through with no action.
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True
                Case Keys.P
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Ctrl+F behaves like Escape: it closes the form when Close is enabled, and
                    ' otherwise clicks New.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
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

            If Not e.Alt AndAlso Not e.Shift Then

                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F10
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                        End If
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    ' The flag is turned back on before focus moves, so leaving Txt_Id with Enter
                    ' runs Txt_Id_LostFocus in full and locates the typed id.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4

                    Case Keys.F9

                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

    #End Region

    #Region "Click Botões"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The button caption is read after Rule_Button_Registration_Default has run, with "&"
        ' removed and in lower case. If it equals CO_Rule_New the id box gets focus, otherwise
        ' Txt_Sigla does.
        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If
        Else
            If Me.Txt_Sigla.Enabled Then
                Me.Txt_Sigla.Focus()
            End If
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Result_Save As Integer = -1
        ' A blank or non-numeric id is saved as 0.
        Dim dbl_Ctrl_Id As Double = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)

        int_Result_Save = Save(Me, Me.istr_Table_Name, dbl_Ctrl_Id)

        ' 1 means saved, and the toolbar is reset. 2 means the record exists but is deactivated,
        ' so the user is asked whether to reactivate it. Any other result leaves the form as it
        ' is.
        If int_Result_Save = 1 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
        ElseIf int_Result_Save = 2 Then

            ' MessageBoxDefaultButton.Button2 makes "No" the default, so pressing Enter does not
            ' reactivate the record.
            If MessageBox.Show("Este registro está desativado." & vbCrLf &
                               "Deseja reativar este registro?",
                               Default_MessageBox_System,
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                If Save_Reactivate({Me.istr_Table_Name}, dbl_Ctrl_Id) Then
                    Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
                End If

            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)) Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves search and all four navigation buttons, and tells them apart by the
    ''' lower-cased control name. The checks run in order and the first name fragment found wins.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim str_Btn_Name As String = sender.Name.ToString.ToLower

        If str_Btn_Name.Contains(CO_Btn_Manager_Search) Then
            Call Search_Table_Dinamic(Me, CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Next) Then
            ' Next starts from the current id, or from 0 when the box is not numeric.
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0), CO_Navigate_Next)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Previous) Then
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 1), CO_Navigate_Previous)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_First) Then
            ' First and last ignore the current id, so 0 is passed.
            Call Localizar(0.00, CO_Navigate_First)
        ElseIf str_Btn_Name.Contains(CO_Btn_Manager_Last) Then
            Call Localizar(0.00, CO_Navigate_Last)
        End If

        str_Btn_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        ' The table name and the fixed argument 1 are passed unchanged to the shared print
        ' routine.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me, Me.istr_Table_Name, 1)
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' Only a positive numeric id is marked as default. Blank, 0 or text does nothing.
        If IsNumeric(Me.Txt_Id.Text) Then
            If CType(Me.Txt_Id.Text, Double) > 0.00 Then
                Call Set_Default_Registry(Me.istr_Table_Name, CType(Me.Txt_Id.Text, Double))
            End If
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
        ' A double-click on the status bar opens the audit view for the current id, or for 0 when
        ' the box is not numeric.
        Call Visualize_Audit(Me, Me.istr_Table_Name, IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
    End Sub

    #End Region

    #Region "Campos de Texto"

    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If Me.ibln_control_search Then
            ' A search runs only for a positive id that differs from the one recorded on focus.
            ' For example, entering with 5 and leaving with 5 does nothing, while leaving with 7
            ' calls Localizar(7). An empty box becomes "0", and other text is left as typed.
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                If Not Me.idbl_Ctrl_Ids = CType(sender.text, Double) Then
                    Call Localizar(CType(sender.Text, Double))
                End If
            ElseIf sender.Text.ToString.Trim.Length = 0 Then
                sender.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
            ' Records the id on entry so that LostFocus can tell whether the user changed it.
            Me.idbl_Ctrl_Ids = CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double)
        End If
    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
        ' Typed characters are filtered through Integer_Only.
        Integer_Only(e.KeyChar)
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 inside the id box opens the search directly, without the Visible check that the
            ' form-level F3 makes.
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
        If Me.ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only the description gets Get_First_ToUpper when focus leaves; Txt_Sigla keeps its text as
    ''' typed.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        If Me.ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString)
        End If
    End Sub

    #End Region

    #Region "Rotinas"

    ''' <summary>
    ''' Loads the record chosen by Id and Navigate_Type into the form through Search, preferring the
    ''' view over the table. An empty Navigate_Type comes from Txt_Id_LostFocus.
    ''' </summary>
    Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")

        Dim int_Result_Search As Integer = -1

        ' The flag stays off for the whole search, so Txt_Id.Focus and any focus changes made by
        ' Search do not re-enter the text box handlers or start a new search.
        ibln_control_search = False
        int_Result_Search = Search(Me, Me.ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, Me.istr_Criterion_Owner, Navigate_Type)

        ' -1 changes nothing, not even the toolbar. 1 stores the loaded id from Txt_Id, so a later
        ' focus-out with the same id is skipped. 0 resets the id box to 0 and focuses it when
        ' editable.
        If int_Result_Search > -1 Then
            If int_Result_Search = 1 Then
                Me.idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)
            ElseIf int_Result_Search = 0 Then
                If Me.Txt_Id.Enabled Then
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If
            End If
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' This runs after the toolbar rule, so with an owner criterion the id box ends up disabled
        ' after every search, whatever the toolbar rule did.
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then
            Me.Txt_Id.Enabled = False
        End If

        ibln_control_search = True

    End Sub

    #End Region

End Class
