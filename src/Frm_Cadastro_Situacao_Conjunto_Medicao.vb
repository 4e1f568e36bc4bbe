' Maintains records of one table through a Windows Forms registration screen, reading them from a
' "vw_" view when one exists and from the table otherwise. The constructor works out the table and
' view names, takes optional caller parameters, and builds the control array that searches fill.
' Load sets the toolbar, fills the image combo and can jump to a starting record. Keyboard
' shortcuts and toolbar buttons all end in shared library routines such as Save, Exclude, Search
' and Localizar. The ibln_control_search flag is turned off while lookups and shortcuts run, so
' the focus and draw handlers stay quiet during those programmatic changes.
#Region "Imports"

Imports Falcon_Rel.mod_Impressao
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

#End Region

Partial Public Class Frm_Cadastro_Situacao_Conjunto_Medicao

#Region "Constructor"

    'Default class constructor

    Public Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Runs first so that the designer-created controls and the form's Name exist before the
        ' lines below read them.
        Call InitializeComponent()

        ' The table name comes from the form name and is wrapped in backticks, so a normalized
        ' name "abc" is stored as "`abc`".
        istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before the prefix is added and then put back around the whole
        ' name, so "`abc`" gives "`vw_abc`".
        istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

        ' An empty view name makes Initialize_Controls and Localizar fall back to the table, so a
        ' missing view never reaches a query.
        If Valid_Table_Exists(istr_View_Name, "") = False Then
            istr_View_Name = String.Empty
        End If

        ' Without parameters the fields keep their defaults: no owner criterion, no close callback
        ' and id 0, so Load does not locate any record.
        If Not IsNothing(Parameters_Forms) Then

            ' Nothing is turned into an empty string because later code calls Trim on these
            ' fields.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List) = True, "", Parameters_Forms.Method_Exclude_Form_List)
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner) = True, "", Parameters_Forms.Criterion_Owner)

            ' Only a positive id is kept; Load later locates that record. The toolbar rule for the
            ' owner criterion is applied only in this case.
            If Parameters_Forms.Id > 0 Then

                idbl_Ctrl_Ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_Criterion_Owner)

            End If

        End If

        ' Fills ICtrl_Fields_Control_Search on the UI thread before the form loads.
        Call Initialize_Controls()

    End Sub

#End Region

#Region "Variables"

    ''' <summary>
    ''' When not empty, this is passed to Search and Search_Table_Dinamic, and Txt_Id is kept
    ''' disabled so the user cannot type another id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty

#End Region

#Region "Variables Form Cadastro"

    ''' <summary>
    ''' Holds the id of the last record loaded, or the id Txt_Id showed when it got focus.
    ''' Txt_Id_LostFocus compares against it to skip a search when the id has not changed.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' True lets the focus and draw handlers act. Localizar and the key handlers set it to False
    ''' while they work, so their own focus changes do not start nested lookups or reformat text.
    ''' </summary>
    Private ibln_control_search As Boolean = True

#End Region

#Region "Variables Forms"

    ''' <summary>
    ''' Names a method on the owner form. FormClosing calls it by name and passes this form as the
    ''' argument.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Filled once from the table or view columns and handed to every Search call.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

#End Region

#Region "Initialize Components Form"

    ''' <summary>
    ''' Uses the view when it exists and the table otherwise, with the backticks removed, so
    ''' "`vw_abc`" is passed as "vw_abc".
    ''' </summary>
    Private Sub Initialize_Controls()

        ICtrl_Fields_Control_Search = Get_Fields_Control(Me,
                                                         IIf(istr_View_Name.Trim.Length = 0,
                                                             istr_Table_Name.Replace("`", ""),
                                                             istr_View_Name.Replace("`", "")),
                                                         SS_All, "", False)

    End Sub

#End Region

#Region "Form"

    ''' <summary>
    ''' The form takes the owner's icon and is positioned relative to the owner before any record is
    ''' loaded.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Conjunto_Medicao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Employee the icon of form that create this

        If Not IsNothing(Me.Owner) Then

            Me.Icon = Me.Owner.Icon

            ' The form is centered on the owner and moved 30 pixels down only when the owner's
            ' name contains the list prefix.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) = True Then

                Call Center_Form_By_Owner(Me,
                                          Me.Owner)

                Me.Top = Me.Top + 30

            End If

        End If

        ' With no owner criterion, the toolbar is set with the Excluir button's text, the same
        ' action key the delete handler passes after a successful delete. With a criterion, Txt_Id
        ' is disabled instead.
        If istr_Criterion_Owner.Trim.Length = 0 Then

            Call Rule_Button_Registration_Default(Me,
                                                  Me.Tsp_Barra_Opcoes,
                                                  Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text,
                                                  True)

        Else

            Me.Txt_Id.Enabled = False

        End If


        'Section of definitions as parameters forms

        Load_Image_In_ComboBox(Me.Cbx_Imagem_Key,
                               Me.Igl_Sinaleira,
                               My.Resources.ResourceManager,
                               "sinal_")

        ' This is greater than zero only when the constructor received a positive id.
        If idbl_Ctrl_Ids > 0 Then

            Call Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)

        End If

    End Sub

    ''' <summary>
    ''' The owner is brought back to the front before this form is disposed.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Conjunto_Medicao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        If Not IsNothing(Me.Owner) Then

            Me.Owner.BringToFront()

        End If

        Call MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' Runs on every close attempt, before FormClosed. The owner's method is called only when both
    ''' an owner and a method name are present.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Conjunto_Medicao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        If Not IsNothing(Me.Owner) AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then

            'Employee exclude the form of list opened
            Call CallByName(Me.Owner,
                            istr_Method_Exclude_Form_List,
                            CallType.Method, Me)


        End If

        'Propriedade : " .KeyPreview = True " precisa estar habilitada

    End Sub

    ''' <summary>
    ''' Ctrl alone with an arrow key moves through records: Up goes to the first, Left to the
    ''' previous, Right to the next and Down to the last. The navigation buttons are checked only
    ''' for Enabled, while F3 also needs Localizar to be Visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Conjunto_Medicao_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        'Tratando as teclas pressionadas, sem ALt e Shift, somente CTRL
        If e.Control = True AndAlso e.Alt = False AndAlso e.Shift = False Then

            ' Ctrl+F3 is handled here on key up. The Ctrl branch of KeyDown has no F3 case, so the
            ' search runs only once.
            Select Case e.KeyCode

                Case Keys.Up

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()

                    End If

                Case Keys.Left

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()

                    End If

                Case Keys.Right

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()

                    End If

                Case Keys.Down

                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()

                    End If

                Case Keys.F3

                    e.SuppressKeyPress = True

                    'Localizar [CTRL][F3]
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Ctrl plus a letter maps to a toolbar action. Without Ctrl, and with neither Alt nor Shift
    ''' held, the function keys, Escape and Enter are mapped instead. Each button is clicked only if
    ''' it is enabled and visible.
    ''' </summary>
    Private Sub Frm_Cadastro_Situacao_Conjunto_Medicao_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        'Apenas as telas de cadastro
        'Tratando as teclas pressionadas com Ctrl + Letras
        If e.Control = True Then

            ' Kept False while the clicked handlers run, so the focus moves they cause do not
            ' trigger the Txt_Id lookup. It is set back to True at the end of the branch.
            ibln_control_search = False

            Select Case e.KeyCode

                ' Ctrl+A and Ctrl+B only swallow the key. The C, D, G, H, M and O cases do
                ' nothing, so those keys keep their normal behaviour.
                Case Keys.A

                    e.SuppressKeyPress = True


                Case Keys.N

                    e.SuppressKeyPress = True

                    'Novo [CTRL][N]
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If

                Case Keys.S

                    e.SuppressKeyPress = True

                    'Salvar [CTRL][S]
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.E

                    e.SuppressKeyPress = True

                    'Excluir [CTRL][E]
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.L

                    e.SuppressKeyPress = True

                    'Localizar [CTRL][L]
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                    End If

                Case Keys.I

                    e.SuppressKeyPress = True

                    'Imprimir [CTRL][I]
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                    End If

                Case Keys.B

                    e.SuppressKeyPress = True


                Case Keys.P

                    e.SuppressKeyPress = True

                    'Padrão [CTRL][P]
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then

                        Call Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                    End If

                ' When Fechar is disabled, Ctrl+F acts as Novo. Otherwise it closes the form, just
                ' like Escape below.
                Case Keys.F

                    e.SuppressKeyPress = True

                    'Fechar [CTRL][F]
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Else

                        Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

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

            'Tratando as teclas pressinadas sem Ctrl ,sem alt e sem shift
            If e.Alt = False AndAlso e.Shift = False Then

                ' Cleared for the same reason as in the Ctrl branch, and set back at the end of
                ' it.
                ibln_control_search = False

                Select Case e.KeyCode

                    Case Keys.F2

                        e.SuppressKeyPress = True

                        'Novo [F2]
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True

                        'Localizar ( [F3] )
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

                        End If

                    ' F5, F11 and F12 are swallowed with no action. F4 and F9 fall through
                    ' untouched.
                    Case Keys.F5

                        e.SuppressKeyPress = True

                    Case Keys.F6

                        e.SuppressKeyPress = True

                        'Salvar [F6]
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                        End If

                    Case Keys.F7

                        e.SuppressKeyPress = True

                        'Imprimir [F7]
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()

                        End If

                    Case Keys.F8

                        e.SuppressKeyPress = True

                        'Excluir [F8]
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                        End If

                    Case Keys.F10

                        e.SuppressKeyPress = True

                        'Padrão [F10]
                        If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then

                            Call Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                        End If

                    Case Keys.F11

                        e.SuppressKeyPress = True

                    Case Keys.F12

                        e.SuppressKeyPress = True

                    Case Keys.Escape

                        e.SuppressKeyPress = True

                        'Fechar / Novo [ESC]
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then

                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then

                                Call Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                            End If

                        Else

                            Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                        End If

                    ' The flag is set back before the focus moves, so leaving Txt_Id still runs
                    ' its lookup and the next field selects its text. For example, Enter in Txt_Id
                    ' showing "8" ends in Localizar(8). Suppressing the key keeps Enter from
                    ' reaching the control.
                    Case Keys.Enter

                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Moves forward through tab stops, including nested containers, and does
                        ' not wrap past the last control.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)


                    Case Keys.F4


                    Case Keys.F9


                End Select

                ibln_control_search = True

            End If

        End If

    End Sub

#End Region

#Region "Tool bar Options"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Call Me.Close()

    End Sub

    ''' <summary>
    ''' Resets the registration with the Novo action key, then chooses where the focus goes based on
    ''' the button's current caption.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Call Rule_Button_Registration_Default(Me,
                                              Me.Tsp_Barra_Opcoes,
                                              Me.Tsp_Barra_Opcoes_Tsb_Novo.Text,
                                              True)

        ' The caption is lowercased and its "&" removed before it is compared, so "&Xyz" is
        ' compared as "xyz". Any caption other than CO_Rule_New sends focus to Txt_Sigla; a match
        ' sends it to Txt_Id.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then

            If Me.Txt_Sigla.Enabled = True Then
                Me.Txt_Sigla.Focus()
            End If

        Else
            If Me.Txt_Id.Enabled = True Then
                Me.Txt_Id.Focus()
            End If
        End If

        ' The image combo is filled again after the reset.
        Load_Image_In_ComboBox(Me.Cbx_Imagem_Key,
                               Me.Igl_Sinaleira,
                               My.Resources.ResourceManager,
                               "sinal_")

    End Sub

    ''' <summary>
    ''' Save returns a status code. 1 updates the toolbar. 2 means the record is deactivated, and
    ''' the user is asked whether to reactivate it, with No as the default. Any other value leaves
    ''' the toolbar as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim Est_Save As Integer = -1

        ' A non-numeric id is saved as 0.
        Dim dbl_Id As Double = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)

        ' The image list and its situation image key go to Save together.
        Est_Save = Save(Me,
                        istr_Table_Name,
                        dbl_Id,
                        False, {Me.Igl_Sinaleira},
                        {CO_ImageList_Image_Situation},
                        Nothing, Nothing, "", "", True)

        If Est_Save = 1 Then
            Call Rule_Button_Registration_Default(Me,
                                                  Me.Tsp_Barra_Opcoes,
                                                  Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text,
                                                  True)
        ElseIf Est_Save = 2 Then
            If MessageBox.Show("Este registro está desativado." & vbCrLf & "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then

                ' The toolbar is updated only when the reactivation succeeds.
                If Save_Reactivate({istr_Table_Name}, dbl_Id, "", "") = True Then

                    Call Rule_Button_Registration_Default(Me,
                                                          Me.Tsp_Barra_Opcoes,
                                                          Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text,
                                                          True)

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' A non-numeric id is passed as 0. The toolbar changes only when Exclude reports success.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me,
                   istr_Table_Name,
                   IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0),
                   "", "", True) = True Then

            Call Rule_Button_Registration_Default(Me,
                                                  Me.Tsp_Barra_Opcoes,
                                                  Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text,
                                                  True)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves five buttons and tells them apart by the lowercase button name. The first
    ''' constant found in the name wins, so the search check is tried before the navigation checks.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Ultimo.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click

        Dim str_Button_Name As String = sender.Name.ToString.ToLower

        If str_Button_Name.Contains(CO_Btn_Manager_Search) Then

            Call Search_Table_Dinamic(Me,
                                      CO_Method_Search_Default,
                                      istr_Table_Name,
                                      istr_Criterion_Owner,
                                      "", Nothing, "", SS_All, False, False, False, "")

        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Next) Then

            ' Next starts from the current id, or from 0 when the box is not numeric.
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0),
                           CO_Navigate_Next)

        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Previous) Then

            ' Previous falls back to 1 rather than 0 when the id is not numeric.
            Call Localizar(IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 1),
                           CO_Navigate_Previous)

        ElseIf str_Button_Name.Contains(CO_Btn_Manager_First) Then

            ' First and Last pass 0 because the navigation type alone picks the record.
            Call Localizar(0,
                           CO_Navigate_First)

        ElseIf str_Button_Name.Contains(CO_Btn_Manager_Last) Then

            Call Localizar(0,
                           CO_Navigate_Last)

        End If

        str_Button_Name = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        ' Prints this table's record with type 1.
        Call Print_Cadastro_Falcon_Tipo_Modelo(Me,
                                               istr_Table_Name, 1)

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        ' The default is set only for a numeric id above zero, so a new record showing "0" is
        ' skipped.
        If IsNumeric(Me.Txt_Id.Text) = True Then
            If Me.Txt_Id.Text > 0 Then
                Call Set_Default_Registry(istr_Table_Name,
                                          Me.Txt_Id.Text,
                                          "", "")
            End If
        End If

    End Sub

    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        ' Double-clicking the status bar opens the audit trail for the current id, or for 0 when
        ' the id is not numeric.
        Call Visualize_Audit(Me,
                             istr_Table_Name,
                             IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0),
                             "")

    End Sub

#End Region

#Region "Txt_Id"

    ''' <summary>
    ''' Looks up the typed id only when the flag allows it and the id differs from the one captured
    ''' at focus. Focusing with "7" and leaving unchanged does nothing, while changing it to "8"
    ''' calls Localizar(8). A blank box becomes "0".
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        If ibln_control_search = True Then

            If IIf(IsNumeric(sender.Text) = True, sender.Text, 0) > 0 Then

                If idbl_Ctrl_Ids = CDbl(sender.text) Then
                    Exit Sub
                End If

                ' An empty navigation type looks up the exact id.
                Call Localizar(sender.Text, "")

            Else

                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Captures the current id so LostFocus can skip the search when nothing changed. When
    ''' Localizar itself moves focus here, the flag is off and nothing is captured.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus

        If ibln_control_search = True Then

            sender.SelectAll()
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text) = True, sender.Text, 0)

        End If

    End Sub

    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress

        ' Each key typed into Txt_Id goes through Integer_Only.
        Integer_Only(e.KeyChar, ControlChars.NullChar)

    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        ' F3 inside the id box opens the search screen from the Localizar button.
        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True

            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

#End Region

#Region "Other_Fields"

    ''' <summary>
    ''' Selecting all the text lets typing replace the old value, but only when focus did not come
    ''' from a lookup or shortcut.
    ''' </summary>
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus

        If ibln_control_search = True Then

            sender.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' Only Txt_Descricao is passed through Get_First_ToUpper, and only when the flag is on.
    ''' </summary>
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus

        If ibln_control_search = True Then

            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)

        End If

    End Sub

#End Region

#Region "Cbx_Imagem_Key"

    Private Sub Cbx_Imagem_Key_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Cbx_Imagem_Key.DrawItem

        ' Drawing is handed to ComboBox_DrawItem with the situation image list only while the flag
        ' is on.
        If ibln_control_search = True Then

            ComboBox_DrawItem(sender, e, Igl_Sinaleira)

        End If
    End Sub

#End Region

#Region "Funcões e Procedimentos"

    ''' <summary>
    ''' Turns off the focus handlers, runs Search against the view or the table, and reacts to its
    ''' code. -1 changes nothing. 1 stores the loaded id. 0 resets an enabled Txt_Id to "0" and
    ''' focuses it. Any code from 0 up refreshes the toolbar.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim Est_Retorno As Integer = -1

        ibln_control_search = False

        Est_Retorno = Search(Me,
                             ICtrl_Fields_Control_Search,
                             IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name),
                             Id,
                             istr_Criterion_Owner, Navigate_Type,
                             "", False)

        If Est_Retorno > -1 Then

            If Est_Retorno = 1 Then

                idbl_Ctrl_Ids = IIf(IsNumeric(Me.Txt_Id.Text) = True, Me.Txt_Id.Text, 0)

            ElseIf Est_Retorno = 0 Then

                If Me.Txt_Id.Enabled = True Then
                    ' Focus is given while the flag is still False, so GotFocus neither selects
                    ' the text nor captures the id.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()
                End If

            End If

            Call Rule_Button_Registration_Default(Me,
                                                  Me.Tsp_Barra_Opcoes,
                                                  Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text,
                                                  True)

        End If

        ' Applied after every search, because the toolbar rule above may have enabled Txt_Id
        ' again.
        If istr_Criterion_Owner.Trim.Length > 0 Then

            Me.Txt_Id.Enabled = False

        End If

        ' Restored only at the end, so the focus changes made by Search and the lines above never
        ' re-enter Localizar.
        ibln_control_search = True

    End Sub

#End Region

End Class
