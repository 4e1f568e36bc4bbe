' A form for recording a movement of Segmento_Baixa_Tensao items (installation, removal or
' replacement), optionally linked to a commercial service order and a Pat record. The constructor
' copies the caller's Call_Forms values into fields and text boxes. Load then checks the access
' profile and the collaborator registration, locks or unlocks controls according to Rule_Mov, sets
' dates and default values, and triggers the searches. On closing, it calls back a method on the
' owner by name, then brings the owner forward and disposes itself.
Imports System.Drawing.Imaging
Imports System.String
Imports System.Math

Imports Falcon_Dic.Clas_Forms.Enumeradores
Imports Falcon_Sys.Frm_Mensagem
Imports Falcon_Sup
Imports Falcon_Dic

Partial Public Class Frm_Movimento_Segmento_Baixa_Tensao_Dmv
    Inherits System.Windows.Forms.Form

#Region "Controles"
    Friend WithEvents Btn_Localiza_Outra_Saida As System.Windows.Forms.Button
    Friend WithEvents Btn_Localiza_Laudo_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Status_Sub_Os_Comercial As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Status_Os_Comercial As System.Windows.Forms.TextBox
#End Region

#Region "Atributos"
    ''' <summary>
    ''' Assigning Nothing to a Date gives DateTime.MinValue (year 1), so Load's "Year &gt; 1900"
    ''' test treats an untouched value as no date supplied.
    ''' </summary>
    Private idte_moviment As Date = Nothing
    Private idte_os_conclusion As Date = Nothing
    Private idbl_ctrl_ids As Double = 0

    ''' <summary>
    ''' Load sets this False while it fills fields from code and sets it back to True just before
    ''' initializing the grids.
    ''' </summary>
    Private ibln_control_search As Boolean = True
    Private istr_aux_search As String = String.Empty
    Private istr_type_mov_eq As String = String.Empty

#End Region

#Region "Propriedades"

    ''' <summary>
    ''' Starts as a fresh instance, so FormClosing and Load can read its members even when the
    ''' constructor received no parameters.
    ''' </summary>
    Private icls_Parameters_Forms As New Falcon_Dic.Clas_Forms.Call_Forms

#End Region

#Region "Construtores"

    ''' <summary>
    ''' Parameters_Forms is optional. When it is omitted, the default Call_Forms instance is kept
    ''' and the text boxes keep their designer values.
    ''' </summary>
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)

        ' Esta chamada é exigida pelo Windows Form Designer.
        Me.InitializeComponent()

        ' Adicione os inicializadores apresentados para o componente aqui.
        If Not IsNothing(Parameters_Forms) Then

            ' The same object is kept so that Load can later read Id_Pat, Id_Old and Rule_Mov, and
            ' FormClosing can read Method_Exclude_Form_List.
            Me.icls_Parameters_Forms = Parameters_Forms

            Me.idte_moviment = Parameters_Forms.Dt_Movimento
            ' The rule is stored separately because Load checks it for access before it reads any
            ' other parameter.
            Me.istr_type_mov_eq = Parameters_Forms.Rule_Mov

            Me.Txt_Sequencia_Os.Text = Parameters_Forms.Id_Sequencia_Os
            Me.Txt_Id_Os_Comercial.Text = Parameters_Forms.Protocol
            Me.Txt_Id_Sub_Os_Comercial.Text = Parameters_Forms.SubProtocol

        End If

    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Each format key is derived from the control's own name. For example,
    ''' "Txt_Vl_Comprimento_Old" is lowercased, then "_old" and "txt_" are removed, giving
    ''' "vl_comprimento". As a result, each Old/New pair shares one decimal format from
    ''' CO_View_Segmento_Baixa_Tensao. Renaming a control changes its key.
    ''' </summary>
    Private Sub Initialize_Controls()
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Comprimento_Old, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Comprimento_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Comprimento_New, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Comprimento_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Total_Comprimento_Old, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Total_Comprimento_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Total_Comprimento_New, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Total_Comprimento_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Total_Kg_Fase_Old, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Total_Kg_Fase_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Total_Kg_Fase_New, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Total_Kg_Fase_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Total_Kg_Neutro_Old, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Total_Kg_Neutro_Old.Name.ToLower.Replace("_old", "").Replace("txt_", ""))
        Call Clas_Objetos.Set_Format_Field_Decimal(Me.Txt_Vl_Total_Kg_Neutro_New, Clas_Objetos.CO_View_Segmento_Baixa_Tensao, Me.Txt_Vl_Total_Kg_Neutro_New.Name.ToLower.Replace("_new", "").Replace("txt_", ""))

    End Sub

    ''' <summary>
    ''' For each of the four type text boxes, field metadata is looked up by the control's name and
    ''' passed to Fill_Fields_Value_Default. Load calls this only after it has already written
    ''' Txt_Id_Tipo_Pnt_Movimento.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        Call Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Movimento, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Mov_Clas, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Mov_Clas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Pnt_Causas, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Pnt_Causas.Name, True, "", True, True, False, False, ""), Nothing, "")
        Call Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Motivo_Movimento, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Motivo_Movimento.Name, True, "", True, True, False, False, ""), Nothing, "")

    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' The steps run in order: access check, collaborator check, control setup, Pat search,
    ''' per-rule locking, movement type, dates, service-order search, defaults, then grid
    ''' initialization. Any failure closes the form through the Fechar toolbar button.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Baixa_Tensao_Dmv_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Dim Datetime As Date = Nothing

        Try

            ' If the profile is denied, nothing else in Load runs. The form closes before any
            ' control is configured.
            If Not (Mod_Business_Rules.IsValid_Acess_Profile_Mov(Me.istr_type_mov_eq)) Then

                Call MessageBox.Show(Mod_Business_Rules.Message_Mov_Acess_Profile_Denied, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

                Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

            Else

                ' The database server's clock is read here and used later as the fallback date for
                ' both date pickers.
                Datetime = Clas_MySQL.Get_Date_Hour_MySQL()

                ' The current user's numeric Id is concatenated into the filter. The form is
                ' closed unless a collaborator row exists for that user.
                If Not Mod_Hand.Valid_Registry_Table("`id`", Clas_Objetos.CO_Table_Colaborador, "`id_user` = " & Clas_Main.Usuario.Id, Clas_Main.Integracao.BD_Falcon) Then

                    MessageBox.Show(Mod_Business_Rules.Message_Register_Collaborator, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Else

                    ' A form opened without an owner keeps its own icon.
                    If Me.Owner IsNot Nothing Then Me.Icon = Me.Owner.Icon

                    Me.ibln_control_search = False

                    Call Initialize_Controls()

                    With Me.icls_Parameters_Forms

                        ' The field starts as a new instance, and the constructor replaces it only
                        ' with a non-Nothing value, so this branch runs on every path shown.
                        If Not IsNothing(Me.icls_Parameters_Forms) Then

                            ' A positive Id_Pat means the caller fixed the Pat. Its fields are
                            ' filled and locked, and both buttons are disabled so it cannot be
                            ' changed here.
                            If .Id_Pat > 0 Then

                                Me.Txt_Id_Pat.Text = .Id_Pat
                                Me.Txt_Ds_Pat.Text = IIf(Not IsNothing(.Ds_Pat), .Ds_Pat, "")
                                Me.Txt_Dt_Inicio.Text = Format(IIf(Not IsNothing(.Dt_Pat_Start), .Dt_Pat_Start, "01/01/1900"), "dd/MM/yyyy")
                                Me.Txt_Dt_Termino.Text = Format(IIf(Not IsNothing(.Dt_Pat_Finish), .Dt_Pat_Finish, "01/01/1900"), "dd/MM/yyyy")

                                Me.Txt_Id_Pat.ReadOnly = True
                                Me.Txt_Id_Pat.TabStop = False

                                Me.Btn_Cadastro_Pat.Enabled = False
                                Me.Btn_Localiza_Pat.Enabled = False

                                ' The form is repainted so the filled Pat fields appear before
                                ' Search_Patrimony runs.
                                Call Me.Update()

                                Call Me.Search_Patrimony()

                            End If

                            ' Installation disables the removal-side controls (old segment,
                            ' removal date, removal grid, laudo). Removal disables the
                            ' installation side (new segment, installation date, installation
                            ' grid, saida). Replacement leaves both sides open. Any other rule
                            ' changes only the caption.
                            Select Case .Rule_Mov

                                Case Clas_Objetos.CO_Rule_Mov_Pnt_Install

                                    Me.Text = Me.Text & " - Instalação"

                                    ' "0" in the old-segment id marks that an installation has no
                                    ' segment being removed.
                                    Me.Txt_Id_Segmento_Baixa_Tensao_Old.Text = "0"
                                    Me.Txt_Id_Segmento_Baixa_Tensao_Old.ReadOnly = True
                                    Me.Txt_Id_Segmento_Baixa_Tensao_Old.TabStop = False

                                    Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Enabled = False

                                    Me.Dtp_Dt_Retirada.Enabled = False

                                    Me.Btn_Adiciona_Segmento_Baixa_Tensao_Retirar.Enabled = False
                                    Me.Btn_Remove_Segmento_Baixa_Tensao_Retirar.Enabled = False
                                    Me.Dwg_Segmento_Baixa_Tensao_Retirar.Enabled = False

                                    Me.Txt_Id_Laudo_Almox.Text = "0"
                                    Me.Txt_Id_Laudo_Almox.ReadOnly = True
                                    Me.Txt_Id_Laudo_Almox.TabStop = False

                                    Me.Btn_Localiza_Outro_Laudo.Enabled = False
                                    Me.Btn_Localiza_Outro_Laudo.TabStop = False

                                    Me.Btn_Adiciona_Segmento_Baixa_Tensao_Laudo_Dmv.Enabled = False
                                    Me.Btn_Remove_Segmento_Baixa_Tensao_Laudo_Dmv.Enabled = False
                                    Me.Dwg_Segmento_Baixa_Tensao_Laudo_Dmv.Enabled = False

                                Case Clas_Objetos.CO_Rule_Mov_Pnt_Remove

                                    Me.Text = Me.Text & " - Retirada / Desativação"

                                    Me.Txt_Id_Segmento_Baixa_Tensao_New.Text = "0"
                                    Me.Txt_Id_Segmento_Baixa_Tensao_New.ReadOnly = True
                                    Me.Txt_Id_Segmento_Baixa_Tensao_New.TabStop = False

                                    Me.Btn_Localiza_Segmento_Baixa_Tensao_New.Enabled = False
                                    Me.Btn_Cadastro_Segmento_Baixa_Tensao_New.Enabled = False

                                    Me.Dtp_Dt_Instalacao.Enabled = False

                                    Me.Btn_Adiciona_Segmento_Baixa_Tensao_Instalar.Enabled = False
                                    Me.Btn_Remove_Segmento_Baixa_Tensao_Instalar.Enabled = False
                                    Me.Dwg_Segmento_Baixa_Tensao_Instalar.Enabled = False

                                    Me.Txt_Id_Saida_Almox.Text = "0"
                                    Me.Txt_Id_Saida_Almox.ReadOnly = True
                                    Me.Txt_Id_Saida_Almox.TabStop = False

                                    Me.Btn_Adiciona_Segmento_Baixa_Tensao_Saida_Dmv.Enabled = False
                                    Me.Btn_Remove_Segmento_Baixa_Tensao_Saida_Dmv.Enabled = False
                                    Me.Dwg_Segmento_Baixa_Tensao_Saida_Dmv.Enabled = False

                                    ' For a removal, a caller-supplied Id_Old is loaded and then
                                    ' locked, so the segment to remove cannot be changed.
                                    If .Id_Old > 0 Then

                                        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Text = .Id_Old
                                        Call Me.Search_Segment_Lower_Voltage_Old(.Id_Old)

                                        Me.Txt_Id_Segmento_Baixa_Tensao_Old.ReadOnly = True
                                        Me.Txt_Id_Segmento_Baixa_Tensao_Old.TabStop = False

                                        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Enabled = False

                                    End If

                                Case Clas_Objetos.CO_Rule_Mov_Pnt_Replace

                                    Me.Text = Me.Text & " - Substituição"

                                    ' For a replacement, the caller's Id_Old is loaded but stays
                                    ' editable, and its search button stays enabled.
                                    If .Id_Old > 0 Then

                                        Me.Txt_Id_Segmento_Baixa_Tensao_Old.Text = .Id_Old
                                        Call Me.Search_Segment_Lower_Voltage_Old(.Id_Old)

                                        Me.Txt_Id_Segmento_Baixa_Tensao_Old.ReadOnly = False
                                        Me.Txt_Id_Segmento_Baixa_Tensao_Old.TabStop = True

                                        Me.Btn_Localiza_Segmento_Baixa_Tensao_Old.Enabled = True

                                    End If

                                Case Else

                                    Me.Text = Me.Text & " - Instalação /  Retirada"

                            End Select

                        End If

                        With Me.Txt_Id_Tipo_Pnt_Movimento

                            If Me.Owner IsNot Nothing Then

                                ' The owner's Name is compared with the Frm_Cadastro_Prj type
                                ' name. Opening from that form gives the construction movement
                                ' type; any other owner, or no owner, gives the emergency type.
                                If Me.Owner.Name = GetType(Falcon_Cad.Frm_Cadastro_Prj).Name Then

                                    .Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Construction

                                Else

                                    .Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency

                                End If

                            Else

                                .Text = Mod_Business_Rules.Id_Type_Pnt_Moviment_Emergency

                            End If

                            ' Focus and selection go to the movement type so the user can type
                            ' over the default directly.
                            .Select()
                            .SelectAll()

                        End With

                        ' Example: when no Dt_Movimento was passed, idte_moviment is year 1. Since
                        ' 1 is not greater than 1900, both pickers take the server time read
                        ' earlier.
                        Me.Dtp_Dt_Instalacao.Value = IIf(Year(Me.idte_moviment) > 1900, Me.idte_moviment, Datetime)
                        Me.Dtp_Dt_Retirada.Value = IIf(Year(Me.idte_moviment) > 1900, Me.idte_moviment, Datetime)

                        ' Non-numeric text counts as 0, so no search runs. For example, "15" calls
                        ' Search_Service_Order_Commercial(15, 0, 0), while "abc" or "0" skips the
                        ' call.
                        If CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)) > 0 Then _
                            Call Me.Search_Service_Order_Commercial(CLng(IIf(IsNumeric(Me.Txt_Sequencia_Os.Text), Me.Txt_Sequencia_Os.Text, 0)), 0, 0)

                        Call Me.Initialize_Value_Default()

                        ' The main tab is selected so the form always opens on it, whichever
                        ' controls were focused during setup.
                        Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Principal

                        ' Re-enabled only after every programmatic fill above has finished.
                        Me.ibln_control_search = True

                        Call Me.Initialize_DataGrid_Sem_Dados()

                    End With

                End If

            End If

        Catch ex As Exception

            ' Exceptions are only shown to the user. The form stays open in whatever state it
            ' reached.
            MessageBox.Show("Erro!" & ex.Message, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' The owner is brought forward before this form releases its resources with Dispose.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Baixa_Tensao_Dmv_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not Me.Owner Is Nothing Then

            Me.Owner.BringToFront()

        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' FormClosing runs before FormClosed. If there is an owner and Method_Exclude_Form_List holds
    ''' a non-blank name, that method is called on the owner through late binding, with this form as
    ''' its argument.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Baixa_Tensao_Dmv_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Me.Owner IsNot Nothing Then

            If Me.icls_Parameters_Forms.Method_Exclude_Form_List IsNot Nothing Then

                If Me.icls_Parameters_Forms.Method_Exclude_Form_List.Trim.Length > 0 Then

                    Call CallByName(Me.Owner, Me.icls_Parameters_Forms.Method_Exclude_Form_List, CallType.Method, Me)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Ctrl+S clicks Salvar, and Ctrl+F or Escape clicks Fechar. Enter moves focus forward to the
    ''' next tab-stop control, searching nested containers, without wrapping past the last one.
    ''' SuppressKeyPress stops the focused control from also receiving the key.
    ''' </summary>
    Private Sub Frm_Movimento_Segmento_Baixa_Tensao_Dmv_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        'shortcut
        If e.Control = True Then

            Select Case e.KeyCode

                Case Keys.S

                    e.SuppressKeyPress = True
                    Call Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                Case Keys.F

                    e.SuppressKeyPress = True
                    Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Case Else

            End Select

        Else

            Select Case e.KeyCode

                Case Keys.Escape

                    e.SuppressKeyPress = True
                    Call Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()

                Case Keys.Enter

                    e.SuppressKeyPress = True
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, False)

                Case Else

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Every close path in this form goes through this handler, so FormClosing and FormClosed
    ''' always follow.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click

        Call Me.Close()

    End Sub

#End Region

End Class
