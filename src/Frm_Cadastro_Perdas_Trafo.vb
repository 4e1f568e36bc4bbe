' A record-editing form for one database table, whose name comes from the form's own name; reads
' go through a matching `vw_` view when one exists. Toolbar buttons and keyboard shortcuts drive
' new, save, reactivate, delete, search, record navigation, print, default-record and audit
' actions, all through shared helper routines. Two lookup sub-tables (Faixa_Tensao and
' Tipo_Potencia_Aparente) each have an Id textbox plus search, registration and navigation
' buttons. Localizar is the one path that loads a record into the controls. The
' ibln_control_search flag is shared by every focus handler and keeps programmatic focus changes
' from starting searches or reformatting.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table

Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head

Imports Falcon_Rel.mod_Impressao
Partial Public Class Frm_Cadastro_Perdas_Trafo

    ''' <summary>
    ''' When non-empty, the form is scoped to an owner criterion: Load skips the access-rule call
    ''' and locks Txt_Id, Localizar re-locks Txt_Id after every search, and the value is passed to
    ''' Search and Search_Table_Dinamic.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Holds the Id last loaded or focused. LostFocus handlers compare the textbox against it and
    ''' skip a new search when the value is unchanged. The main Txt_Id and both sub-table Id boxes
    ''' share this one field through Txt_Id_GotFocus.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' Gate read by every focus handler. Key handling and Localizar set it to False so that focus
    ''' moves caused by PerformClick or Focus() do not trigger searches, formatting or text
    ''' selection. Those routines set it back to True when they finish.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Name of a method on Owner that is invoked late-bound with Me when the form closes. An empty
    ''' value skips the call.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Table name wrapped in backticks. Save, Exclude, print, audit and the default-record call use
    ''' it as given.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    ''' <summary>
    ''' View name in backticks, or empty when the view does not exist. When it is empty,
    ''' Initialize_Controls and Localizar fall back to the table.
    ''' </summary>
    Private istr_View_Name As String = String.Empty
    ''' <summary>
    ''' Controls mapped to the columns of the view or table. Initialize_Controls fills this array,
    ''' and Localizar passes it to Search.
    ''' </summary>
    Private ICtrl_Fields_Control_Search() As Control = Nothing

    ''' <summary>
    ''' Derives the table and view names first, because Initialize_Controls needs them. It then
    ''' copies the caller's parameters. A positive Id is only stored here; the actual load waits for
    ''' the Load event.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        'Inicializa as variáveis de tabela
        istr_Table_Name = "`" + Normalize_Table_Name(Me.Name) + "`"
        ' The view name is built from the bare table name. For example, a table name of `abc`
        ' gives a view name of `vw_abc`.
        istr_View_Name = "`vw_" + istr_Table_Name.Replace("`", "") + "`"

        ' Clearing the name makes every later choice between view and table (Initialize_Controls,
        ' Localizar) fall back to the table.
        If Valid_Table_Exists(istr_View_Name) = False Then
            istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then

            ' Nothing is turned into "" so the `.Trim` calls in FormClosing, Load and Localizar
            ' never run on a null string.
            istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)

            'Carrega as variáveis de ID
            istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' The toolbar is set up for the owner criterion only when a positive Id is supplied.
            ' With an Id of 0, the criterion is stored but this setup is skipped.
            If Parameters_Forms.Id > 0 Then
                idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
            End If
        End If

        'Mapeamento dos controles
        ' Runs on the UI thread before Load. Localizar reads ICtrl_Fields_Control_Search, which
        ' this call fills.
        Initialize_Controls()
    End Sub

    ''' <summary>
    ''' Maps the search controls against the view when one exists, otherwise against the table. In
    ''' both cases the backticks are stripped first.
    ''' </summary>
    Private Sub Initialize_Controls()
        'Mapeamento dos campos de pesquisa
        ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")))
        ' Decimal formatting is always taken from the table, even when searches read from the
        ' view.
        Set_Format_Field_Decimal(Me, istr_Table_Name)
    End Sub

    ''' <summary>
    ''' Called only from the Novo handler, and only when the button's text after
    ''' Rule_Button_Registration_Default is not CO_Rule_New. It fills the sub-table defaults and
    ''' formats the empty numeric fields.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        ' Each sub-table Id box gets its default through the field mapping looked up by that
        ' textbox's name.
        Fill_Fields_Value_Default(Txt_Id_Faixa_Tensao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Faixa_Tensao.Name))
        Fill_Fields_Value_Default(Txt_Id_Tipo_Potencia_Aparente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Potencia_Aparente.Name))

        'Ajusta as casas decimais e milhar de cada controle numérico
        Format_Number_Tag(Txt_Pw_Ferro)
        Format_Number_Tag(Txt_Pw_Cobre)
        Format_Number_Tag(Txt_Pp_Ferro)
        Format_Number_Tag(Txt_Pp_Cobre)
        Format_Number_Tag(Txt_Pe_Impedacia)
        Format_Number_Tag(Txt_Pe_Resistencia)
        Format_Number_Tag(Txt_Pe_Reatancia)

    End Sub

#Region "Form Rotines"

    ''' <summary>
    ''' Takes the owner's icon. It centres the form on the owner only when the owner's name contains
    ''' CO_Form_List_Prefix. It applies access rules, then loads the Id passed to the constructor,
    ''' if any.
    ''' </summary>
    Private Sub Frm_Cadastro_Faixa_Tensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Reserva o ícone da aplicação
        If IsNothing(Owner) = False Then
            Icon = Owner.Icon

            'Nomeia a janela principal para MDI de cadastro Falcon
            If Owner.Name.Contains(CO_Form_List_Prefix) Then

                'Centraliza o form na tela
                Center_Form_By_Owner(Me, Owner)
                ' After centring, the form is moved 30 pixels further down.
                Top += 30
            End If
        End If

        ' Without a criterion owner, the standard access rules are applied using the Excluir
        ' button text. With one, the Id is locked so the user cannot leave the given record.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            'Rotina de direito de acesso do usuário logado
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False
        End If

        ' Loading happens here, after the constructor has filled ICtrl_Fields_Control_Search,
        ' which Localizar needs.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids)
        End If

    End Sub

    ''' <summary>
    ''' Brings the owner forward and then disposes the form. FormClosing has already notified the
    ''' owner by this point.
    ''' </summary>
    Private Sub Frm_Cadastro_Faixa_Tensao_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Owner) = False Then
            Owner.BringToFront()
        End If
        Dispose()
    End Sub

    ''' <summary>
    ''' Runs before FormClosed. The named method must exist on Owner and accept this form as its
    ''' single argument, or CallByName raises an error.
    ''' </summary>
    Private Sub Frm_Cadastro_Faixa_Tensao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        If IsNothing(Owner) = False AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Owner, istr_Method_Exclude_Form_List, vbMethod, Me)
        End If

    End Sub

    ''' <summary>
    ''' Reacts only to Ctrl without Alt or Shift. Ctrl+arrow keys move first, previous, next and
    ''' last, and Ctrl+F3 searches. The Ctrl branch of KeyDown has no F3 case, so Ctrl+F3 acts only
    ''' on key release here.
    ''' </summary>
    Private Sub Frm_Cadastro_Faixa_Tensao_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.Control = True Then

            If e.Alt = False AndAlso e.Shift = False Then

                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        ' Each button is clicked only when it is Enabled. This way the toolbar
                        ' state decides whether navigation is allowed at that moment.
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
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select

            End If

        End If

    End Sub

    Private Sub Frm_Cadastro_Faixa_Tensao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then

            ' Turned off so that focus changes caused by the button clicks below do not fire
            ' LostFocus searches.
            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True

                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.C

                Case Keys.D

                Case Keys.E
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If

                Case Keys.F
                    e.SuppressKeyPress = True
                    ' Same rule as Escape: when Fechar is disabled, the key clicks Novo if it is
                    ' available; otherwise it closes the form.
                    If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                Case Keys.G

                Case Keys.H

                Case Keys.I
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If

                Case Keys.L
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If

                Case Keys.M

                Case Keys.N
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If

                Case Keys.O

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If

                Case Keys.S
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
            End Select

            ibln_control_search = True

        Else

            ' Function keys act only without Alt or Shift. Shift and Alt combinations pass through
            ' untouched.
            If e.Alt = False AndAlso e.Shift = False Then

                ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If

                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    ' F4, F9 and F10 have no action and are not suppressed, so their default
                    ' handling still happens.
                    Case Keys.F4

                    Case Keys.F5
                        e.SuppressKeyPress = True

                    Case Keys.F6
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If

                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F9

                    Case Keys.F10

                    Case Keys.F11
                        e.SuppressKeyPress = True

                    Case Keys.F12
                        e.SuppressKeyPress = True

                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is set back to True before moving on, so the field being left runs
                    ' its LostFocus search or formatting exactly as a Tab would. SelectNextControl
                    ' is called with wrap set to False, so it does not cycle from the last tab
                    ' stop back to the first.
                    Case Keys.Enter
                        ibln_control_search = True
                        e.SuppressKeyPress = True
                        SelectNextControl(Me.ActiveControl, True, True, True, False)

                End Select

                ' Restores the gate after any key in this branch, whether or not a case matched.
                ibln_control_search = True

            End If

        End If

    End Sub

#End Region

#Region "Toolbar Rotine"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Applies the toolbar rule for Novo, then checks the button's resulting text. If the text
    ''' equals CO_Rule_New, focus goes to Txt_Id; otherwise defaults are filled and focus goes to
    ''' Txt_Sigla.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text)

        If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
            If Txt_Id.Enabled Then
                Txt_Id.Focus()
            End If
        Else
            Initialize_Value_Default()
            If Txt_Sigla.Enabled Then
                Txt_Sigla.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Save returns 1 for success, which resets the toolbar. A return of 2 means the record is
    ''' deactivated, and the user is asked whether to reactivate it. Any other value leaves the form
    ''' as it is.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim int_Ok As Integer = -1
        ' Non-numeric Id text is saved as Id 0. For example, "" or "abc" both give 0.
        Dim dbl_Id As Double = CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)

        int_Ok = Save(Me, istr_Table_Name, dbl_Id)

        If int_Ok = 1 Then

            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)

        ElseIf int_Ok = 2 Then

            ' The default button is No, so pressing Enter in this prompt does not reactivate the
            ' record.
            If MessageBox.Show("Este registro está desativado." + vbNewLine + _
                                "Deseja reativar este registro?", Default_MessageBox_System, MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                If Save_Reactivate({istr_Table_Name}, dbl_Id) Then
                    Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The toolbar is updated only when Exclude reports success.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click

        If Exclude(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double)) Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        End If

    End Sub

    ''' <summary>
    ''' Dispatches on substrings of the lowercased button name, tested in order: search, next,
    ''' previous, first, last. A name that contains more than one of these constants takes the first
    ''' match.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click,
                                                                                                Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click

        Dim str_Nome_Botao As String = sender.Name.ToString.ToLower

        If str_Nome_Botao.Contains(CO_Btn_Manager_Search) Then
            Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner)

        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_Next) Then
            ' Non-numeric text starts Next from 0 and Previous from 1. For example, an empty
            ' Txt_Id gives Localizar(0, Next) or Localizar(1, Previous).
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)

        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_Previous) Then
            Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)

        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_First) Then
            Localizar(0, CO_Navigate_First)

        ElseIf str_Nome_Botao.Contains(CO_Btn_Manager_Last) Then
            Localizar(0, CO_Navigate_Last)

        End If

        str_Nome_Botao = Nothing

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click

        Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name)

    End Sub

    ''' <summary>
    ''' Acts only on a positive numeric Id. Values such as "0", "-2" or "x" do nothing.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click

        If IsNumeric(Txt_Id.Text) Then
            If CType(Txt_Id.Text, Double) > 0 Then
                Set_Default_Registry(istr_Table_Name, CType(Txt_Id.Text, Double))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the audit view for the current Id, using 0 when the text is not numeric.
    ''' </summary>
    Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick

        Visualize_Audit(Me, istr_Table_Name, CType(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), Double))

    End Sub

#End Region

#Region "Sub-Tables Rotine"

    Public Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Faixa_Tensao.Click, _
                                                                                        Btn_Localiza_Tipo_Potencia_Aparente.Click
        Search_Sub_Table_Click(Me, sender)
    End Sub

    ''' <summary>
    ''' Finds the sub-table's Id textbox by replacing CO_Button_Registration with CO_TextBox_Id in
    ''' the button name. Its numeric value, or 0, is passed to Call_Form.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Faixa_Tensao.Click, _
                                                                                            Btn_Cadastro_Tipo_Potencia_Aparente.Click

        Dim parametros As New Call_Forms() With {.Id = 0}
        ' This local variable hides the form's own Txt_Id inside this method.
        Dim Txt_Id As TextBox = Nothing

        ' Controls.Find searches nested containers as well. If more than one TextBox matches, the
        ' last one found is used.
        For Each cntrl As Control In Controls.Find(sender.Name().ToString.Replace(CO_Button_Registration, CO_TextBox_Id), True)
            If TypeOf (cntrl) Is TextBox Then
                Txt_Id = cntrl
            End If
        Next

        parametros.Id = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
        Call_Form(Me, sender, parametros)

    End Sub

    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ant_Faixa_Tensao.Click, _
                                                                                            Btn_Reg_Ult_Faixa_Tensao.Click, _
                                                                                            Btn_Reg_Prox_Faixa_Tensao.Click, _
                                                                                            Btn_Reg_Pri_Faixa_Tensao.Click, _
                                                                                            Btn_Reg_Ant_Tipo_Potencia_Aparente.Click, _
                                                                                            Btn_Reg_Ult_Tipo_Potencia_Aparente.Click, _
                                                                                            Btn_Reg_Prox_Tipo_Potencia_Aparente.Click, _
                                                                                            Btn_Reg_Pri_Tipo_Potencia_Aparente.Click

        ' The clicked button's name selects the sub-table field mapping used for navigation.
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name))

    End Sub

    ''' <summary>
    ''' Fills the description only when the gate is open, the Id is positive and the Id differs from
    ''' the value recorded by Txt_Id_GotFocus. Leaving the box unchanged therefore does not search
    ''' again.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Faixa_Tensao.LostFocus, _
                                                                                        Txt_Id_Tipo_Potencia_Aparente.LostFocus

        If ibln_control_search Then
            If CType(IIf(IsNumeric(sender.Text), sender.Text, 0), Double) > 0 Then
                If idbl_Ctrl_Ids <> CType(sender.Text, Double) Then
                    'Preencher a descrição
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name))
                End If
            End If
        End If
    End Sub

#End Region

#Region "Main_Table Rotines"

    ''' <summary>
    ''' A positive Id that differs from the recorded one is looked up directly, because the
    ''' navigation type is empty. Empty text becomes "0". Non-positive text such as "-3" is left as
    ''' it is, with no search.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus

        'Verifica se o form está no controle de pesquisa por teclado
        If ibln_control_search Then

            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
                'Formata a localização para sempre pesquisar pelo Id do cadastro
                If idbl_Ctrl_Ids <> CType(sender.text, Double) Then
                    Localizar(CType(sender.Text, Double), "")
                End If
            Else
                If sender.Text.ToString.Trim.Length = 0 Then
                    'Trata para que o campo não fique vazio
                    sender.Text = "0"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shared by the main Id box and both sub-table Id boxes. Each focus overwrites idbl_Ctrl_Ids
    ''' with that box's value, replacing the Id set by Localizar.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, _
                                                                            Txt_Id_Faixa_Tensao.GotFocus, _
                                                                            Txt_Id_Tipo_Potencia_Aparente.GotFocus

        If ibln_control_search Then
            sender.SelectAll()
            'Demarca o Id atual
            idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
        End If

    End Sub

    ''' <summary>
    ''' Txt_Qt_Fases uses the same integer-only key filter as the Id boxes.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, _
                                                                                    Txt_Id_Faixa_Tensao.KeyPress, _
                                                                                    Txt_Id_Tipo_Potencia_Aparente.KeyPress, _
                                                                                    Txt_Qt_Fases.KeyPress

        Integer_Only(e.KeyChar)

    End Sub

    ''' <summary>
    ''' F3 in a sub-table Id box finds the matching search button by replacing CO_TextBox_Id with
    ''' CO_Button_Search. It then calls, late-bound, the form method named by
    ''' CO_Method_Button_Search_Sub_Tables, passing that button and the key arguments.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Faixa_Tensao.KeyDown, _
                                                                                            Txt_Id_Tipo_Potencia_Aparente.KeyDown

        Dim Btn_Search As Button = Nothing
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            For Each cntrl As Control In Controls.Find(sender.Name().ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)
                If TypeOf (cntrl) Is Button Then
                    Btn_Search = cntrl
                End If
            Next
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, vbMethod, Btn_Search, e)
        End If

    End Sub

    ''' <summary>
    ''' F3 in the main Id box opens the same search as the Localizar toolbar button.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If

    End Sub

#End Region

#Region "Other Fields Rotine"

    'Manter o campo selecionado
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus,
                                                                                Txt_Qt_Fases.GotFocus,
                                                                                Txt_Sigla.GotFocus

        ' Selection happens only for focus the user caused, not during key handling or Localizar.
        If ibln_control_search Then
            sender.SelectAll()
        End If

    End Sub

    'Aplica o upper case
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Rewrites the description through Get_First_ToUpper when the user leaves the field.
        If ibln_control_search Then
            sender.Text = Get_First_ToUpper(sender.Text.ToString())
        End If
    End Sub

    'Campos numéricos
    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Pw_Ferro.KeyPress, Txt_Pw_Cobre.KeyPress,
                                                                                        Txt_Pp_Ferro.KeyPress, Txt_Pp_Cobre.KeyPress,
                                                                                        Txt_Pe_Impedacia.KeyPress, Txt_Pe_Resistencia.KeyPress,
                                                                                        Txt_Pe_Reatancia.KeyPress

        Decimal_Only(sender, e)
    End Sub

    ''' <summary>
    ''' Applies number formatting on exit. Initialize_Value_Default applies the same formatting to
    ''' new records.
    ''' </summary>
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Pw_Ferro.LostFocus, Txt_Pw_Cobre.LostFocus,
                                                                                    Txt_Pp_Ferro.LostFocus, Txt_Pp_Cobre.LostFocus,
                                                                                    Txt_Pe_Impedacia.LostFocus, Txt_Pe_Resistencia.LostFocus,
                                                                                    Txt_Pe_Reatancia.LostFocus

        'Ajusta o campo numérico
        If ibln_control_search Then
            Format_Number_Tag(sender)
        End If
    End Sub

    ''' <summary>
    ''' Removes the formatting for editing by converting the text to Double and back. Text that is
    ''' not numeric, such as "abc", becomes 0.
    ''' </summary>
    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Pw_Ferro.GotFocus, Txt_Pw_Cobre.GotFocus,
                                                                                    Txt_Pp_Ferro.GotFocus, Txt_Pp_Cobre.GotFocus,
                                                                                    Txt_Pe_Impedacia.GotFocus, Txt_Pe_Resistencia.GotFocus,
                                                                                    Txt_Pe_Reatancia.GotFocus

        'Retira a formatação numérica
        If ibln_control_search Then
            sender.Text = CType(IIf(IsNumeric(sender.Text), sender.Text, "0"), Double)
            'Seleciona todos os valores
            sender.SelectAll()
        End If
    End Sub

#End Region

#Region "Public Methods (Locate)"

    ''' <summary>
    ''' The central load routine, called from Load, the navigation buttons and Txt_Id_LostFocus. It
    ''' searches the view if present, otherwise the table. A result of -1 changes nothing, not even
    ''' the toolbar. A result of 1 records the Id now shown in Txt_Id. A result of 0 resets Txt_Id
    ''' to 0 and focuses it when enabled.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        Dim int_Ok As Integer = -1
        ' Closing the gate stops the focus handlers from reacting while Search fills the controls.
        ibln_control_search = False
        int_Ok = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type)

        If int_Ok > -1 Then
            If int_Ok = 1 Then
                idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
            ElseIf int_Ok = 0 Then
                If Txt_Id.Enabled Then
                    ' The gate is still closed here, so this Focus does not record a new
                    ' idbl_Ctrl_Ids or select the text.
                    Txt_Id.Text = 0
                    Txt_Id.Focus()
                End If
            End If
            ' Runs for both 0 and 1, so the toolbar reflects either a loaded record or a not-found
            ' state.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text)
        End If
        ' The lock is reapplied after every search, whatever the result.
        If istr_Criterion_Owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ibln_control_search = True

    End Sub

    ''' <summary>
    ''' Table_Name may contain backticks. They are stripped only to look up the field mapping; the
    ''' name is passed unchanged to Search_Sub_Table_Default, with CO_Navigate_Broad as the
    ''' navigation type.
    ''' </summary>
    Public Overloads Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)

        'Pesquisa o txt_id e se não encontrar pesquisa a descrição
        Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", "")), "", CO_Navigate_Broad)

    End Sub

#End Region

End Class
