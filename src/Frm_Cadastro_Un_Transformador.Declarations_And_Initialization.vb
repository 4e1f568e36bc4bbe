' Runs a Windows Forms data-entry screen whose table name, and an optional `vw_` view name, come
' from the form's own name. The constructor reads the caller's Call_Forms parameters, clears the
' view name when Valid_Table_Exists rejects it, and binds the fields through Initialize_Controls
' before the form is shown. Load then applies toolbar rules, locates a passed record id and may
' click Novo, whose handler calls Initialize_Value_Default to fill defaults. Keyboard shortcuts
' are mapped onto the same toolbar buttons. The shared flag ibln_control_search is held False
' while the constructor and the key handlers run, and is set back to True afterwards.
#Region " Imports "

Imports Falcon_Dic
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup

#End Region

Partial Public Class Frm_Cadastro_Un_Transformador
    Inherits System.Windows.Forms.Form

#Region " Declarations "

    ''' <summary>
    ''' Set True only by the Novo handler when it enters new-record mode; nothing in this code
    ''' resets it.
    ''' </summary>
    Dim ibln_ctrl_new As Boolean = False
    ''' <summary>
    ''' An empty value makes Load apply Rule_Button_Registration_Default; any other value disables
    ''' Txt_Id instead.
    ''' </summary>
    Dim istr_criterion_owner As String = String.Empty
    ''' <summary>
    ''' Record id that Load passes to Localizar when it is above zero. It is taken from
    ''' Parameters_Forms.Id &gt; 0 and reset to 0 by Initialize_Value_Default when Txt_Id holds no
    ''' positive number.
    ''' </summary>
    Dim idbl_ctrl_ids As Double = 0
    ''' <summary>
    ''' Although it starts True, the constructor and each key handler clear it while they run. Code
    ''' that reads it can tell programmatic or shortcut-driven changes apart from user edits.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Stored wrapped in MySQL backtick quotes. For a normalized name X this holds "`X`", and
    ''' istr_view_name holds "`vw_X`".
    ''' </summary>
    Dim istr_table_name As String = String.Empty
    Dim istr_view_name As String = String.Empty
    ''' <summary>
    ''' Starts as a new instance, so Load, FormClosing and Initialize_Value_Default can use its
    ''' members even when the constructor receives Nothing.
    ''' </summary>
    Dim icls_Parameters_Forms As Call_Forms = New Call_Forms

#End Region

#Region " Class Constructor "

    ''' <summary>
    ''' Parameters_Forms is optional. When it is Nothing, the defaults from the field declarations
    ''' stay in place and no record is located on Load.
    ''' </summary>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        ibln_control_search = False
        istr_table_name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' The backticks are stripped before the prefix is added, so the result is "`vw_X`" and not
        ' "`vw_`X``".
        istr_view_name = "`vw_" & istr_table_name.Replace("`", "") & "`"
        ' An empty view name is the signal that Initialize_Controls uses to fall back to the table
        ' name.
        If Not Valid_Table_Exists(istr_view_name, "") Then
            istr_view_name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            icls_Parameters_Forms = Parameters_Forms

            ' Pega Criterio
            istr_criterion_owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' The toolbar criterion rule and the later Localizar call in Load both depend on a
            ' positive id. With Id = 0, the form opens without a located record.
            If Parameters_Forms.Id > 0 Then
                idbl_ctrl_ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)
            End If
        End If

        ' Adiciona texto no titulo do formulario
        Me.Text = Me.Text & Get_Title_Project_In_Form(icls_Parameters_Forms)

        ' Initialize_Controls runs before the constructor returns, so ictrl_Fields_Control_Search
        ' is set before Load or the first user actions.
        Initialize_Controls()

        ' Restored only after Initialize_Controls, so control changes made during binding run with
        ' the flag False.
        ibln_control_search = True

    End Sub

#End Region

#Region " Initialize Components "

    Private Sub Initialize_Controls()
        ' The source name has its backticks stripped. It is the view when one exists, for example
        ' "vw_X", and otherwise the table, "X". The same choice is repeated on the next line so
        ' both calls use one source.
        ictrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(istr_view_name.Trim.Length = 0, istr_table_name.Replace("`", ""), istr_view_name.Replace("`", "")), SS_All, "", False)
        Set_Format_Field_Decimal(Me, IIf(istr_view_name.Trim.Length = 0, istr_table_name.Replace("`", ""), istr_view_name.Replace("`", "")))
    End Sub

    ''' <summary>
    ''' Called from the Novo handler in new-record mode. It fills the lookup fields' defaults,
    ''' formats the numeric boxes, and sets the date and read-only state for a fresh entry.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        ' This call is the only one that passes True as the seventh argument to
        ' Get_Control_Fields_Sub_Tables; every other lookup below passes False there.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Unidade, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Unidade.Name, True, "", True, True, True, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Unidade_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Unidade_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Posto_Transformacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Posto_Transformacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Configuracao_Circuito, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Configuracao_Circuito.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Ligacao_Interna_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Ligacao_Interna_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Situacao_Un_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Un_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Potencia_Aparente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Potencia_Aparente.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Corrente, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Corrente.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Capacidade_Elo_Fusivel, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Interrupcao_Assimetrica, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Interrupcao_Assimetrica.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Nothing, "")

        ' Numeric text boxes are grouped as values/quantities, parameters ('parametros') and
        ' drawing coordinates and angles ('Desenho'), and each group gets the same
        ' Format_Number_Tag call.
        Format_Number_Tag(Txt_Vl_Tipo_Corrente)
        Format_Number_Tag(Txt_Vl_Interrupcao_Assimetrica)
        Format_Number_Tag(Txt_Vl_Tipo_Potencia_Aparente)

        Format_Number_Tag(Txt_Qt_Fases)
        Format_Number_Tag(Txt_Indice_Termico)

        'parametros
        Format_Number_Tag(Txt_Vl_R_At_Primaria)
        Format_Number_Tag(Txt_Vl_R_At_Secundaria)
        Format_Number_Tag(Txt_Vl_X_At_Primaria)
        Format_Number_Tag(Txt_Vl_X_At_Secundaria)

        'Desenho
        Format_Number_Tag(Txt_F_Nox)
        Format_Number_Tag(Txt_F_Noy)
        Format_Number_Tag(Txt_D_Nox)
        Format_Number_Tag(Txt_D_Noy)
        Format_Number_Tag(Txt_D_Angulo)
        Format_Number_Tag(Txt_T_Nox)
        Format_Number_Tag(Txt_T_Noy)
        Format_Number_Tag(Txt_T_Angulo)

        ' Installation date is editable for a new record, and the deactivation date is locked.
        Dtp_Dt_Instalacao.Enabled = True
        Dtp_Dt_Desativacao.Enabled = False

        Txt_Id_Ponto_Notavel.ReadOnly = False
        Txt_Id_Ponto_Notavel.BackColor = SystemColors.Window

        ' When the owner is Frm_Cadastro_Prj, the reset below runs here and again in the
        ' unconditional block that follows. Both passes give the same result, so this owner ends
        ' up with the same values as any other.
        If Not Me.Owner Is Nothing Then
            If Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name Then
                With icls_Parameters_Forms
                    If Not IsNothing(icls_Parameters_Forms) Then
                    End If

                    ' Empty or non-numeric text is treated as 0. For example, "" gives 0 and
                    ' triggers the reset, while "15" gives 15 and keeps the record id.
                    If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then
                        idbl_ctrl_ids = 0
                        Txt_Id.Text = "0"
                        ' A Date that was never assigned has year 1, so this check keeps the
                        ' picker's own value unless a real movement date was passed in.
                        If .Dt_Movimento.Year > 1900 Then
                            Dtp_Dt_Instalacao.Value = .Dt_Movimento
                        End If
                    End If
                End With
            End If
        End If

        ' The field is never Nothing here, because it is either the default instance or a non-null
        ' constructor argument.
        With icls_Parameters_Forms
            If Not IsNothing(icls_Parameters_Forms) Then
            End If

            If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then
                idbl_ctrl_ids = 0
                Txt_Id.Text = "0"
                If .Dt_Movimento.Year > 1900 Then
                    Dtp_Dt_Instalacao.Value = .Dt_Movimento
                End If
            End If
        End With

    End Sub

#End Region

#Region " Form Behavior "

    ''' <summary>
    ''' The form takes the owner's icon. When the owner's name contains CO_Form_List_Prefix, the
    ''' form is centered on the owner and moved down 30 pixels. The steps are ordered: toolbar rules
    ''' first, then locating the record, then possibly starting a new record.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Transformador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Pega icone 
        If Me.Owner IsNot Nothing Then
            Me.Icon = Me.Owner.Icon
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)

                ' Como controle é filho, a posicao do seu form nao é no proprio monitor, e sim na tela do seu pai
                ' Mesmo a frente, fica escondido o controle
                Me.Top = Me.Top + 30
            End If
        End If

        ' Desabilita Barra de navegação
        If istr_criterion_owner.Trim.Length = 0 Then
            ' The caption of Tsp_Barra_Opcoes_Tsb_Excluir is passed to select which rule set
            ' applies.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If

        ' idbl_ctrl_ids is positive only when the constructor received a positive Id.
        If idbl_ctrl_ids > 0 Then
            Localizar(idbl_ctrl_ids, Clas_Objetos.CO_Navigate_Broad)
        End If

        ' Opening from either of these two owners goes straight into new-record mode, after any
        ' record located above.
        If Me.Owner IsNot Nothing AndAlso (Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name OrElse Me.Owner.Name = GetType(Frm_Cadastro_Eq_Transformador).Name) Then
            Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        End If

        ' The start picker is taken from Clas_MySQL.Get_Date_Hour_MySQL, not the local clock,
        ' before the period helper sets the end picker from it.
        Dtp_Carregamento_Ini.Value = Clas_MySQL.Get_Date_Hour_MySQL

        Get_Period_Between_DateTimePicker(Dtp_Carregamento_Ini, Dtp_Carregamento_Fim, 3)

    End Sub

    ''' <summary>
    ''' The owner is brought forward again, and the form disposes itself after closing.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Transformador_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' MethodRevertAll runs first, then the owner is notified. CallByName binds late, so the owner
    ''' must have a public method with the given name that accepts this form as its one argument. A
    ''' missing method raises an error at run time.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Transformador_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Reverte todos metodos flags desta tela
        MethodRevertAll()

        If Not Me.Owner Is Nothing Then
            If Not icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing Then
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    CallByName(Me.Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+arrow keys map to first, previous, next and last record, and Ctrl+F3 maps to Localizar.
    ''' Combinations that also hold Alt or Shift are ignored. Each button is clicked only when
    ''' enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Transformador_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        If e.Control Then
            If e.Alt OrElse e.Shift Then Return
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
    ''' Ctrl combinations are handled here even when Alt or Shift is also held. Plain function keys
    ''' are handled only when neither modifier is held. ibln_control_search stays False for the
    ''' duration of either branch.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Transformador_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.Control Then

            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()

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

                ' Ctrl+B is swallowed without any action.
                Case Keys.B
                    e.SuppressKeyPress = True

                Case Keys.P
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()

                ' When Fechar is disabled, Ctrl+F clicks Novo instead of closing; when Fechar is
                ' enabled, it closes the form. Escape below follows the same rule.
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If

                ' These letters match but do nothing, and the key press is not suppressed, so it
                ' reaches the focused control.
                Case Keys.C
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            ibln_control_search = True

        Else

            ' This return comes before the flag is cleared, so Alt or Shift presses leave
            ' ibln_control_search unchanged.
            If e.Alt OrElse e.Shift Then Return

            ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.F2
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                Case Keys.F3
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                ' F4 and F9 match but are not suppressed, so they reach the focused control.
                Case Keys.F4
                Case Keys.F5
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Atualizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Atualizar.Visible Then Tsp_Barra_Opcoes_Tsb_Atualizar.PerformClick()
                Case Keys.F6
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                Case Keys.F7
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                Case Keys.F8
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                Case Keys.F9
                Case Keys.F10
                    e.SuppressKeyPress = True
                    If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                Case Keys.F11
                    e.SuppressKeyPress = True
                    ' F11 and F12 call Execute_Capture directly with the button, not PerformClick,
                    ' subject to the same Enabled and Visible checks.
                    If Btn_No_Fonte.Enabled AndAlso Btn_No_Fonte.Visible Then Execute_Capture(Btn_No_Fonte)
                Case Keys.F12
                    e.SuppressKeyPress = True
                    If Btn_No_Desenho.Enabled AndAlso Btn_No_Desenho.Visible Then Execute_Capture(Btn_No_Desenho)
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    If Not Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Else
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' The flag is set True before focus moves, so events raised by the focus change
                ' see searching enabled. SelectNextControl moves forward through tab stops,
                ' including nested controls, without wrapping past the last one.
                Case Keys.Enter ' or keys.return
                    ibln_control_search = True
                    e.SuppressKeyPress = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

            End Select

            ibln_control_search = True

        End If
    End Sub

#End Region

#Region " Tools Bars "

    ''' <summary>
    ''' Close raises FormClosing, which reverts flags and notifies the owner, and then FormClosed,
    ''' which disposes the form.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The sender's caption is read after Rule_Button_Registration_Default has run, lowercased and
    ''' stripped of the &amp; mnemonic. If it differs from CO_Rule_New, the form enters new-record
    ''' mode and loads defaults. Otherwise focus goes to Txt_Id.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click

        Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            ibln_ctrl_new = True
            Initialize_Value_Default()

            ' Focus moves only to enabled controls, because Focus does nothing on a disabled
            ' control.
            If Txt_Instalacao.Enabled Then Txt_Instalacao.Focus()
        Else
            If Txt_Id.Enabled Then Txt_Id.Focus()
        End If
    End Sub

#End Region

End Class
