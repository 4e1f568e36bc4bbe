' Sets up the form for registering one sectioning-switch unit ("Un_Seccionador"), bound to a
' database table named after the form, or to its "vw_" view when that view exists. The constructor
' takes the caller's Call_Forms parameters, resolves the table or view, and loads field controls
' and decimal formats through Clas_Objetos. Load then opens the record id passed in, or presses
' New when the owner is the project or equipment form. Initialize_Value_Default fills lookup
' defaults and reapplies the movement date to unsaved records. Closing reverts pending changes,
' calls back into the owner, and disposes the form, while Ctrl shortcuts drive the navigation
' toolbar.
Imports System.ComponentModel
Imports Falcon_Dic
Imports Falcon_Sup
Partial Public Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    Private ibln_ctrl_new As Boolean = False
    ''' <summary>
    ''' Owner criterion passed by the caller; empty means none, and Load then applies the default
    ''' toolbar rules instead of locking the id field.
    ''' </summary>
    Private istr_criterion_owner As String = String.Empty
    ''' <summary>
    ''' Id of the record to open on Load; 0 means no record, and Initialize_Value_Default resets it
    ''' to 0 for unsaved records.
    ''' </summary>
    Private idbl_ctrl_ids As Double = 0
    ''' <summary>
    ''' False only while the constructor loads the field controls, True at all other times.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    ''' <summary>
    ''' Table name wrapped in backticks, built from the form's own Name by the constructor.
    ''' </summary>
    Private istr_table_name As String = String.Empty
    ''' <summary>
    ''' Backtick-quoted "vw_" view name, or empty when no such view exists, in which case queries
    ''' fall back to istr_table_name.
    ''' </summary>
    Private istr_view_name As String = String.Empty
    ''' <summary>
    ''' Starts as a new instance and is only replaced by a non-Nothing argument, so the With blocks
    ''' below can read .Dt_Movimento without a null check.
    ''' </summary>
    Private icls_Parameters_Forms As Clas_Forms.Call_Forms = New Clas_Forms.Call_Forms

    Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é necessária para o designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        ibln_control_search = False
        ' Quotes the normalized form name with backticks; if Normalize_Table_Name returned
        ' "un_seccionador", this would give "`un_seccionador`".
        istr_table_name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        ' Strips the backticks before adding the prefix, so the example above becomes
        ' "`vw_un_seccionador`" rather than nesting quotes.
        istr_view_name = "`vw_" & istr_table_name.Replace("`", "") & "`"

        ' When the view is missing its name is cleared, and every later IIf that tests
        ' istr_view_name.Trim.Length picks the table instead.
        If Not Mod_Structure_Table.Valid_Table_Exists( _
                                 istr_view_name,
                                 "") Then

            istr_view_name = String.Empty
        End If
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            ' Maps a Nothing owner criterion to an empty string, so the Trim call in the Load
            ' handler never runs on Nothing.
            istr_criterion_owner =
            IIf(IsNothing(Parameters_Forms.Criterion_Owner), "",
                Parameters_Forms.Criterion_Owner)
            ' Only a positive id is kept; Load later passes it to Localizar, and the toolbar is
            ' set for the owner criterion only in this case.
            If Parameters_Forms.Id > 0 Then
                idbl_ctrl_ids = Parameters_Forms.Id
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_criterion_owner)
            End If
        End If
        ' Appends the project title taken from the parameters, or from the default instance when
        ' none were passed.
        Me.Text = Me.Text & Clas_Objetos.Get_Title_Project_In_Form(icls_Parameters_Forms)
        ' Initialize_Controls runs before the constructor returns, while ibln_control_search is
        ' still False.
        Initialize_Controls()
        ' This flag goes back to True once the field controls have been loaded.
        ibln_control_search = True
    End Sub

    ''' <summary>
    ''' Loads the field-control set from the view when present, otherwise from the table, with
    ''' backticks removed because the helper receives a bare name.
    ''' </summary>
    Private Sub Initialize_Controls()
        ictrl_Fields_Control_Search =
        Clas_Objetos.Get_Fields_Control(Me,
                                        IIf(istr_view_name.Trim.Length = 0,
                                            istr_table_name.Replace("`", ""),
                                            istr_view_name.Replace("`", "")), SS_All, "", False)

        ' Applies decimal formats from the same source chosen above, so field controls and number
        ' formats read from one table or view.
        Call Clas_Objetos.Set_Format_Field_Decimal(Me,
         IIf(istr_view_name.Trim.Length = 0,
             istr_table_name.Replace("`", ""),
             istr_view_name.Replace("`", "")))
    End Sub

    ''' <summary>
    ''' Fills each lookup id box from its sub-table; all calls share the same flags except
    ''' Txt_Id_Tipo_Unidade, whose last argument is True.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Grupo_Tensao,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Grupo_Tensao.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Unidade,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Unidade.Name,
                                                                                    True, "",
                                                                                    True, True, True))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Situacao_Un_Seccionador,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Situacao_Un_Seccionador.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Posicao_Normal_Operacao,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Posicao_Normal_Operacao.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Posicao_Estado_Operacao,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Posicao_Estado_Operacao.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Controle,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Controle.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Un_Transformador,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Un_Transformador.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Classe_Tensao,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Classe_Tensao.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Meio_Isolante,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Meio_Isolante.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Capacidade_Elo_Fusivel,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Capacidade_Elo_Fusivel.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Corrente,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Corrente.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Interrupcao_Assimetrica,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Interrupcao_Assimetrica.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Fase_Conexao.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Tipo_Bypass,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Tipo_Bypass.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Distribuidora,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Distribuidora.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Conjunto_Eletrico.Name,
                                                                                    True, "",
                                                                                    True, True, False))
        Call Clas_Objetos.Fill_Fields_Value_Default(Txt_Id_Proprietario,
                                         Clas_Objetos.Get_Control_Fields_Sub_Tables(Me,
                                                                                    Txt_Id_Proprietario.Name,
                                                                                    True, "",
                                                                                    True, True, False))

        ' Applies the numeric format held in each box's Tag to the voltage, current and coordinate
        ' fields.
        Call Mod_Head.Format_Number_Tag(Txt_Vl_Tipo_Classe_Tensao)
        Call Mod_Head.Format_Number_Tag(Txt_Vl_Tipo_Corrente)
        Call Mod_Head.Format_Number_Tag(Txt_F_Nox)
        Call Mod_Head.Format_Number_Tag(Txt_F_Noy)
        Call Mod_Head.Format_Number_Tag(Txt_C_Nox)
        Call Mod_Head.Format_Number_Tag(Txt_C_Noy)
        Call Mod_Head.Format_Number_Tag(Txt_D_Nox)
        Call Mod_Head.Format_Number_Tag(Txt_D_Noy)
        Call Mod_Head.Format_Number_Tag(Txt_T_Nox)
        Call Mod_Head.Format_Number_Tag(Txt_T_Noy)

        ' A new record may set its installation date, but the deactivation date stays locked.
        Dtp_Dt_Instalacao.Enabled = True
        Dtp_Dt_Desativacao.Enabled = False

        ' Both notable-point boxes become editable and get the normal window background so they do
        ' not look read-only.
        Txt_Id_Ponto_Notavel_1.ReadOnly = False
        Txt_Id_Ponto_Notavel_1.BackColor = System.Drawing.SystemColors.Window
        Txt_Id_Ponto_Notavel_2.ReadOnly = False
        Txt_Id_Ponto_Notavel_2.BackColor = System.Drawing.SystemColors.Window

        ' Owner type is matched by its Name; only the project registration form enters this
        ' branch.
        If Not Me.Owner Is Nothing Then
            If Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name Then
                With icls_Parameters_Forms
                    If Not IsNothing(icls_Parameters_Forms) Then

                    End If
                    ' A non-numeric id counts as 0: "" or "abc" resets the record to id 0, while
                    ' "12" leaves it alone. Late binding compares the IIf result, a string or 0,
                    ' with 0.
                    If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) = 0 Then
                        idbl_ctrl_ids = 0
                        Txt_Id.Text = "0"
                        ' The movement date is copied only when its year is after 1900; an earlier
                        ' year leaves the picker's value as it is.
                        If .Dt_Movimento.Year > 1900 Then
                            Dtp_Dt_Instalacao.Value = .Dt_Movimento
                        End If
                    End If
                End With
            End If
        End If
        ' Applies the same reset and date copy for any owner, or none, using the parameters that
        ' were kept.
        With icls_Parameters_Forms
            If Not IsNothing(icls_Parameters_Forms) Then

            End If
            If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) = 0 Then
                idbl_ctrl_ids = 0
                Txt_Id.Text = "0"
                If .Dt_Movimento.Year > 1900 Then
                    Dtp_Dt_Instalacao.Value = .Dt_Movimento
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Order matters here: toolbar rules are set first, then a passed record is loaded, and finally
    ''' New is pressed for the project and equipment owners.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Seccionador_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Only owners whose Name contains the list-form prefix get the form centered over
            ' them, then moved 30 pixels down.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30

            End If
        End If

        ' With no owner criterion the default registration rules apply, given the delete button's
        ' caption; with one, the id cannot be edited, which keeps the record tied to that owner.
        If istr_criterion_owner.Trim.Length = 0 Then

            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            Txt_Id.Enabled = False

        End If
        ' Opens the record whose id came from the caller, using broad navigation.
        If idbl_ctrl_ids > 0 Then
            Call Localizar(idbl_ctrl_ids, Clas_Objetos.CO_Navigate_Broad)
        End If

        ' For these two owners the form opens on a blank new record; this runs after any Localizar
        ' above.
        If Not Me.Owner Is Nothing AndAlso
         (Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name OrElse
         Me.Owner.Name = GetType(Frm_Cadastro_Eq_Seccionador).Name) Then
            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Brings the owner back to the front before the form disposes itself once closed.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Seccionador_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()

        End If
        Call Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Un_Seccionador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Reverts pending changes through Clas_Objetos before the owner is notified.
        Call Clas_Objetos.MethodRevertAll()

        If Not Me.Owner Is Nothing Then
            ' The owner's method is named in the parameters; Nothing or blank skips the call,
            ' otherwise it is called late-bound by name with this form as its only argument.
            If Not icls_Parameters_Forms.Method_Exclude_Form_List Is Nothing Then
                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    CallByName(Me.Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Ctrl with no Alt or Shift maps keys to toolbar buttons; each key press is suppressed, and
    ''' the button's click runs only if it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Un_Seccionador_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    ' Ctrl+Up goes to the first record and Ctrl+Down to the last, while Ctrl+Left
                    ' and Ctrl+Right step back and forward.
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Call Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Call Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Call Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Call Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    ' Ctrl+F3 opens the search, but only when its button is both enabled and
                    ' visible.
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                         Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Call Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                End Select
            End If

        End If
    End Sub
End Class
