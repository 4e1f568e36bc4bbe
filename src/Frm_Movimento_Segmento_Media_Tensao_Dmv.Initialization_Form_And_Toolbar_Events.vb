' Runs a Windows Forms dialog that records the installation, removal or replacement of
' medium-voltage segments against a patrimony, a service order and, optionally, a project. The
' constructor copies the caller's Call_Forms parameters into fields and text boxes. Load checks
' the user's access profile and collaborator record, then locks or unlocks the install and removal
' sides according to Rule_Mov, and pre-loads the patrimony, the old segment, the service order and
' default values. Save checks the grids and the patrimony, calls Add_Segment_Medium_Voltage_Dmv,
' and tells a project owner form to reload. Closing always goes through the toolbar close button,
' and FormClosing can call back into the owner by a method name taken from the parameters.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Dictionary
Imports Falcon_Sys

Partial Public Class Frm_Movimento_Segmento_Media_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Variáveis Globais"

    Dim idbl_ctrl_ids As Double = 0
    ''' <summary>
    ''' Starts True. Load sets it to False while it fills and configures the controls, and sets it
    ''' back to True just before the grids are initialised.
    ''' </summary>
    Dim ibln_control_search As Boolean = True

    ''' <summary>
    ''' Holds the last three characters of the search button's name, so the old-segment search
    ''' stores "Old".
    ''' </summary>
    Dim istr_aux_search As String = String.Empty

#End Region

#Region "Construtor(es)"

    ''' <summary>
    ''' Copied from Rule_Mov in the constructor and passed to the access-profile check in Load. It
    ''' stays empty when the form is built without parameters.
    ''' </summary>
    Dim istr_type_mov_eq As String = String.Empty
    ''' <summary>
    ''' Starts as a new instance and is only replaced by a non-Nothing argument, so the members read
    ''' in Load, FormClosing and Save always have an object to read from.
    ''' </summary>
    Dim icls_Parameters_Forms As New Clas_Forms.Call_Forms

    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)

        MyBase.New

        InitializeComponent()

        ' With no parameters, every field keeps its default and the text boxes stay blank, so
        ' Load's service-order lookup is skipped.
        If Not IsNothing(Parameters_Forms) Then

            icls_Parameters_Forms = Parameters_Forms
            ' Load uses this date for both date pickers only when its year is after 1900.
            ' Otherwise it uses the server date.
            idte_moviment = Parameters_Forms.Dt_Movimento
            istr_type_mov_eq = Parameters_Forms.Rule_Mov

            ' A positive numeric sequence placed here makes Load run the commercial service-order
            ' search.
            Txt_Sequencia_Os.Text = Parameters_Forms.Id_Sequencia_Os
            Txt_Id_Os_Comercial.Text = Parameters_Forms.Protocol
            Txt_Id_Sub_Os_Comercial.Text = Parameters_Forms.SubProtocol

        End If

    End Sub

#End Region

#Region "Inicializa Controles"

    ''' <summary>
    ''' Each column name comes from the control name: "Txt_Vl_Comprimento_Old" is lower-cased, loses
    ''' "_old" and then "txt_", which gives "vl_comprimento". Each old/new pair is therefore
    ''' formatted from the same column of CO_View_Segmento_Media_Tensao.
    ''' </summary>
    Private Sub Initialize_Controls()

        Set_Format_Field_Decimal(Txt_Vl_Comprimento_Old, CO_View_Segmento_Media_Tensao, Txt_Vl_Comprimento_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Comprimento_New, CO_View_Segmento_Media_Tensao, Txt_Vl_Comprimento_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

        Set_Format_Field_Decimal(Txt_Vl_Total_Comprimento_Old, CO_View_Segmento_Media_Tensao, Txt_Vl_Total_Comprimento_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Total_Comprimento_New, CO_View_Segmento_Media_Tensao, Txt_Vl_Total_Comprimento_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))


        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Fase_Old, CO_View_Segmento_Media_Tensao, Txt_Vl_Total_Kg_Fase_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Fase_New, CO_View_Segmento_Media_Tensao, Txt_Vl_Total_Kg_Fase_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Neutro_Old, CO_View_Segmento_Media_Tensao, Txt_Vl_Total_Kg_Neutro_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Set_Format_Field_Decimal(Txt_Vl_Total_Kg_Neutro_New, CO_View_Segmento_Media_Tensao, Txt_Vl_Total_Kg_Neutro_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

    End Sub

    ''' <summary>
    ''' Fills the movement type, classification, cause and reason fields from their sub-table
    ''' definitions. Load calls it after the movement type text has already been set.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        Fill_Fields_Value_Default(Txt_Id_Tipo_Pnt_Movimento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pnt_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Pnt_Mov_Clas, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pnt_Mov_Clas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Pnt_Causas, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Pnt_Causas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Motivo_Movimento, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Motivo_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")

    End Sub

    ''' <summary>
    ''' Order matters here. The access and collaborator checks come first and close the form through
    ''' the close button if they fail. The controls are configured with ibln_control_search lowered,
    ''' and the flag is raised again only before the grids are initialised.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Media_Tensao_Dmv_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim dte_Data As DateTime = Nothing

        Try

            If Not Falcon_Dic.Mod_Business_Rules.IsValid_Acess_Profile_Mov(istr_type_mov_eq) Then

                MessageBox.Show(Message_Mov_Acess_Profile_Denied, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            Else

                ' The server date is read before any check so it can later serve as the fallback
                ' date for the pickers.
                dte_Data = Get_Date_Hour_MySQL()

                ' The current user must have a row in the collaborator table, matched by id_user.
                ' Otherwise the form closes.
                If Not Valid_Registry_Table("`id`", CO_Table_Colaborador, "`id_user` = " & Usuario.Id, Integracao.BD_Falcon) Then

                    MessageBox.Show(Message_Register_Collaborator, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Else

                    If Not IsNothing(Me.Owner) Then
                        Me.Icon = Me.Owner.Icon
                    End If

                    ibln_control_search = False

                    Call Initialize_Controls()

                    With icls_Parameters_Forms

                        If Not IsNothing(icls_Parameters_Forms) Then

                            ' A patrimony passed by the caller is shown, locked against editing
                            ' and searched at once. A missing start or end date is shown as
                            ' 01/01/1900.
                            If .Id_Pat > 0.0 Then

                                Txt_Id_Pat.Text = .Id_Pat
                                Txt_Ds_Pat.Text = IIf(Not IsNothing(.Ds_Pat), .Ds_Pat, "")
                                Txt_Dt_Inicio.Text = Format(IIf(Not IsNothing(.Dt_Pat_Start), .Dt_Pat_Start, "01/01/1900"), "dd/MM/yyyy")
                                Txt_Dt_Termino.Text = Format(IIf(Not IsNothing(.Dt_Pat_Finish), .Dt_Pat_Finish, "01/01/1900"), "dd/MM/yyyy")

                                Txt_Id_Pat.ReadOnly = True
                                Txt_Id_Pat.TabStop = False

                                Btn_Cadastro_Pat.Enabled = False
                                Btn_Localiza_Pat.Enabled = False

                                ' Repaints the form before the patrimony search runs.
                                Me.Update()

                                Call Search_Patrimony()

                            End If

                            Select Case .Rule_Mov

                                ' For installation, the old segment is forced to 0 and locked. The
                                ' removal date, the removal grid and the report grid are disabled,
                                ' so only the install side can be filled.
                                Case CO_Rule_Mov_Pnt_Install

                                    Me.Text = Me.Text & " - Instalação"

                                    Txt_Id_Segmento_Media_Tensao_Old.Text = "0"
                                    Txt_Id_Segmento_Media_Tensao_Old.ReadOnly = True
                                    Txt_Id_Segmento_Media_Tensao_Old.TabStop = False

                                    Btn_Localiza_Segmento_Media_Tensao_Old.Enabled = False

                                    Dtp_Dt_Retirada.Enabled = False

                                    Btn_Adiciona_Segmento_Media_Tensao_Retirar.Enabled = False
                                    Btn_Remove_Segmento_Media_Tensao_Retirar.Enabled = False

                                    Dwg_Segmento_Media_Tensao_Retirar.Enabled = False

                                    Txt_Id_Laudo_Almox.Text = "0"
                                    Txt_Id_Laudo_Almox.ReadOnly = True
                                    Txt_Id_Laudo_Almox.TabStop = False

                                    Btn_Localiza_Outro_Laudo.Enabled = False
                                    Btn_Localiza_Outro_Laudo.TabStop = False

                                    Btn_Adiciona_Segmento_Media_Tensao_Laudo_Dmv.Enabled = False
                                    Btn_Remove_Segmento_Media_Tensao_Laudo_Dmv.Enabled = False

                                    Dwg_Segmento_Media_Tensao_Laudo_Dmv.Enabled = False

                                ' For removal, the new segment side, the install grid and the
                                ' warehouse-exit grid are disabled. A positive Id_Old is loaded
                                ' and locked so the segment to remove cannot be changed.
                                Case CO_Rule_Mov_Pnt_Remove

                                    Me.Text = Me.Text & " - Retirada / Desativação"

                                    Txt_Id_Segmento_Media_Tensao_New.Text = "0"
                                    Txt_Id_Segmento_Media_Tensao_New.ReadOnly = True
                                    Txt_Id_Segmento_Media_Tensao_New.TabStop = False

                                    Btn_Localiza_Segmento_Media_Tensao_New.Enabled = False
                                    Btn_Cadastro_Segmento_Media_Tensao_New.Enabled = False

                                    Dtp_Dt_Instalacao.Enabled = False

                                    Btn_Adiciona_Segmento_Media_Tensao_Instalar.Enabled = False
                                    Btn_Remove_Segmento_Media_Tensao_Instalar.Enabled = False

                                    Dwg_Segmento_Media_Tensao_Instalar.Enabled = False

                                    Txt_Id_Saida_Almox.Text = "0"
                                    Txt_Id_Saida_Almox.ReadOnly = True
                                    Txt_Id_Saida_Almox.TabStop = False

                                    Btn_Adiciona_Segmento_Media_Tensao_Saida_Dmv.Enabled = False
                                    Btn_Remove_Segmento_Media_Tensao_Saida_Dmv.Enabled = False

                                    Dwg_Segmento_Media_Tensao_Saida_Dmv.Enabled = False

                                    If .Id_Old > 0.0 Then

                                        Txt_Id_Segmento_Media_Tensao_Old.Text = .Id_Old
                                        Call Search_Segment_Medium_Voltage_Old(.Id_Old)

                                        Txt_Id_Segmento_Media_Tensao_Old.ReadOnly = True
                                        Txt_Id_Segmento_Media_Tensao_Old.TabStop = False
                                        Btn_Localiza_Segmento_Media_Tensao_Old.Enabled = False

                                    End If

                                ' For replacement, a positive Id_Old is loaded but the field and
                                ' its search button stay editable, so the user can pick another
                                ' old segment.
                                Case CO_Rule_Mov_Pnt_Replace

                                    Me.Text = Me.Text & " - Substituição"

                                    If .Id_Old > 0.0 Then

                                        Txt_Id_Segmento_Media_Tensao_Old.Text = .Id_Old
                                        Call Search_Segment_Medium_Voltage_Old(.Id_Old)

                                        Txt_Id_Segmento_Media_Tensao_Old.ReadOnly = False
                                        Txt_Id_Segmento_Media_Tensao_Old.TabStop = True
                                        Btn_Localiza_Segmento_Media_Tensao_Old.Enabled = True

                                    End If

                                ' For any other rule value, no control is disabled and both sides
                                ' stay available.
                                Case Else

                                    Me.Text = Me.Text & " - Instalação /  Retirada"

                            End Select

                        End If

                    End With

                    With Txt_Id_Tipo_Pnt_Movimento

                        ' The owner is matched by comparing its Name with the project form's type
                        ' name. Called from a project, the default movement type is construction;
                        ' otherwise it is emergency.
                        If Not IsNothing(Me.Owner) AndAlso Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name Then
                            .Text = Id_Type_Pnt_Moviment_Construction
                        Else
                            .Text = Id_Type_Pnt_Moviment_Emergency
                        End If

                        .Select()
                        .SelectAll()

                    End With

                    ' Year() on an unset date gives 1, so an empty movement date falls back to the
                    ' server date read at the start.
                    Dtp_Dt_Instalacao.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, dte_Data)
                    Dtp_Dt_Retirada.Value = IIf(Year(idte_moviment) > 1900, idte_moviment, dte_Data)

                    ' Non-numeric text becomes 0, so an empty sequence, for example, skips the
                    ' service-order search.
                    If CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)) > 0 Then

                        Search_Service_Order_Commercial(CLng(IIf(IsNumeric(Txt_Sequencia_Os.Text), Txt_Sequencia_Os.Text, 0)), 0.0, 0L)

                    End If

                    Call Initialize_Value_Default()

                    ' Brings the main tab to the front before control is given back to the user.
                    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal

                    ibln_control_search = True

                    Call Initialize_DataGrid_Sem_Dados()

                End If

            End If

        Catch ex As Exception
            ' Any failure during Load only shows the message. The form stays open in whatever
            ' state it reached.
            MessageBox.Show("Erro!" & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Brings the owner back to the front and disposes this form, so an instance cannot be shown
    ''' again after it closes.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Media_Tensao_Dmv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not IsNothing(Me.Owner) Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' When there is an owner and Method_Exclude_Form_List is not blank, the owner method with that
    ''' name is called by late binding, with this form as the argument. The owner method must exist
    ''' and accept one argument.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Media_Tensao_Dmv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If Not IsNothing(Me.Owner) Then

            If Not IsNothing(icls_Parameters_Forms.Method_Exclude_Form_List) Then

                If icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then
                    'A chamada abaixo é responsável por fazer a chamada do outro form com o Método
                    CallByName(Me.Owner, icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+S saves and Ctrl+F closes, both through the toolbar buttons. Esc also closes. Enter
    ''' moves focus to the next tab-stop control and does not wrap past the last one.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Media_Tensao_Dmv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control Then

            Select Case e.KeyCode

                Case Keys.S

                    ' Suppressing the key press keeps the keystroke from also reaching the focused
                    ' control.
                    e.SuppressKeyPress = True

                    Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F

                    e.SuppressKeyPress = True

                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            End Select

        Else
            Select Case e.KeyCode

                Case Keys.Escape

                    e.SuppressKeyPress = True

                    Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()


                Case Keys.Return

                    e.SuppressKeyPress = True

                    Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

            End Select

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The flag only ever goes from True to False. Refusing the quantity-difference prompt does not
    ''' stop the rule checks below from running and showing their own warnings.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click

        Dim bln_sucesso As Boolean = True
        Dim str_acao As String = String.Empty

        Try

            ' Non-empty analysis text is read as a difference between material quantities and
            ' needs a Yes to continue.
            If Txt_Analise_Requisicao.Text.Trim.Length > 0 Then

                bln_sucesso = MessageBox.Show("Existe diferenças entre as quantidades dos materiais, deseja continuar mesmo assim?", _
                                              Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes

            End If

            ' Replacement needs both the install grid and the removal grid filled. Install needs
            ' only the install grid, and removal only the removal grid. A row count of 1 or 0
            ' counts as no conductor added.
            If icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Replace Then

                If Not Dwg_Segmento_Media_Tensao_Instalar.Rows.Count > 1 Then

                    MessageBox.Show("Para fazer a substituição do segmento de média tensão, " &
                                    "é necessário que você adicione o condutor a instalar!",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bln_sucesso = False

                ElseIf Not Dwg_Segmento_Media_Tensao_Retirar.Rows.Count > 1 Then

                    MessageBox.Show("Para fazer a substituição do segmento de média tensão, " &
                                    "é necessário que você adicione o condutor a retirar!",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bln_sucesso = False

                End If

            ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Install Then

                If Not Dwg_Segmento_Media_Tensao_Instalar.Rows.Count > 1 Then

                    MessageBox.Show("Para fazer a instalação do segmento de média tensão, " &
                                    "é necessário que você adicione o condutor a instalar!",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bln_sucesso = False

                End If

            ElseIf icls_Parameters_Forms.Rule_Mov = CO_Rule_Mov_Eq_Remove Then

                If Not Dwg_Segmento_Media_Tensao_Retirar.Rows.Count > 1 Then

                    MessageBox.Show("Para fazer a retirada do segmento de média tensão, " &
                                    "é necessário que você adicione o condutor a retirar!",
                                    Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bln_sucesso = False

                End If

            End If

            ' A failed check goes to the validation tab. Otherwise a patrimony id must be present
            ' before anything is written.
            If bln_sucesso Then

                If CDbl(IIf(IsNumeric(Txt_Id_Pat.Text), Txt_Id_Pat.Text, 0)) > 0 Then

                    ' A failed patrimony check only warns. The prompt defaults to No, so pressing
                    ' Enter cancels the save.
                    If Not Valid_Patrimony() Then
                        bln_sucesso = MessageBox.Show(Message_Dmv_Period_Date_Patrimony & vbCrLf & vbCrLf & "Deseja continuar mesmo assim?",
                                                      Default_MessageBox_System, MessageBoxButtons.YesNo,
                                                      MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes
                    End If

                    If bln_sucesso Then
                        ' All four grids are passed together, and the result decides between the
                        ' success and failure messages.
                        bln_sucesso = Add_Segment_Medium_Voltage_Dmv(Dwg_Segmento_Media_Tensao_Instalar, Dwg_Segmento_Media_Tensao_Retirar, Dwg_Segmento_Media_Tensao_Laudo_Dmv, Dwg_Segmento_Media_Tensao_Saida_Dmv)
                    End If

                    ' The Count > 1 tests build the label from both grids. For example, rows in
                    ' both give "instalação e retirada", and rows only in the removal grid give
                    ' "retirada".
                    str_acao = IIf(Dwg_Segmento_Media_Tensao_Instalar.Rows.Count > 1, "instalação", "")
                    str_acao = str_acao & IIf(Dwg_Segmento_Media_Tensao_Retirar.Rows.Count > 1, IIf(str_acao.Trim.Length > 0, " e ", "") & "retirada", "")

                    ' After a successful save from a project form, the grid rows are added to the
                    ' project tables. The owner is then reloaded by late binding with the project
                    ' id converted to Double.
                    If bln_sucesso Then

                        If Not IsNothing(Me.Owner) Then

                            If Me.Owner.Name = GetType(Frm_Cadastro_Prj).Name Then

                                Insert_Prj_Tables_Dwg(Dwg_Segmento_Media_Tensao_Instalar, Dwg_Segmento_Media_Tensao_Retirar, icls_Parameters_Forms)

                                CallByName(Me.Owner, CO_Method_Call_Load_Prj_Segmento_Media_Tensao, CallType.Method, CDbl(icls_Parameters_Forms.Id_Project))

                            End If

                        End If

                        MessageBox.Show("Processo de " & str_acao & ", realizada com sucesso!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Closing through the button also runs FormClosing, so the owner callback
                        ' fires after a successful save.
                        Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    Else
                        MessageBox.Show("Processo de " & str_acao & ", não foi bem sucedido!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                Else

                    MessageBox.Show("Não foi selecionado o período do patrimônio!", Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
                    Txt_Id_Pat.Focus()
                    Txt_Id_Pat.SelectAll()

                End If

            Else
                Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Validacao
            End If

        Catch ex As Exception

            ' The last ADODB connection error, when there is one, is shown in place of the
            ' exception text, because it usually holds the database's own description.
            With Adodb_Connection

                If .Errors.Count > 0 Then

                    MessageBox.Show("Erro: " & .Errors(.Errors.Count - 1).Description, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

                Else

                    MessageBox.Show("Erro: " & ex.Message, Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

            End With

        End Try

    End Sub

    ''' <summary>
    ''' The sub-table name comes from the button name with "_Old" removed, for example
    ''' "Btn_Localiza_Segmento_Media_Tensao". The search is limited by the criterion for installed
    ''' segments, which suits picking a segment to remove or replace.
    ''' </summary>
    Public Sub Btn_Localiza_Segmento_Media_Tensao_Old_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Segmento_Media_Tensao_Old.Click

        Dim str_name_sub_table As String = String.Empty

        With sender

            str_name_sub_table = .Name.ToString.Replace("_Old", "")


            istr_aux_search = .Name.Substring(.Name.Length - 3, 3)

            Search_Sub_Table_Click(Me, sender, Get_Criterion_Plot_Segment_Medium_Voltage_Situation_Installed(), Integracao.BD_Falcon, str_name_sub_table, False)

        End With

    End Sub

#End Region

End Class
