Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Partial Public Class Frm_Cadastro_Eq_Regulador
    Inherits System.Windows.Forms.Form

#Region "Atributes"
    Dim istr_Criterion_Owner As String = String.Empty                                                   'Chave da tabela pai
    Dim idbl_Ctrl_Ids As Double = 0                                                                     'Controle de ID para reposicionamento do RecordSet
    Dim ibln_control_search As Boolean = True                                                           'Controle de busca automática no campo ID
    Dim istr_Method_Exclude_Form_List As String = String.Empty
    'Variaveis para montar e controlar os objetos presente no formulário
    Dim istr_Table_Name As String = String.Empty
    Dim istr_View_Name As String = String.Empty
    'Declaração de variaveis
    Dim idbl_Id_Project As Double = 0
    Dim idbl_Id_Tipo_Prj_Movto_Item As Double = 0
    Dim idbl_Id_Ordem As Double = 0
#End Region

#Region "Construct"
    ''' <summary>
    ''' Construtor do formulário
    ''' </summary>
    ''' <param name="Parameters_Forms"></param>
    ''' <remarks></remarks>
    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        ' Chamada necessária pelo designer.
        Me.InitializeComponent()

        ' Initialize Variables
        Me.istr_Table_Name = "`" & Normalize_Table_Name(Me.Name) & "`"
        ' The view name is derived from the table name by stripping the backticks and adding a
        ' prefix. For example, a table name of `abc` gives `vw_abc`.
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        ' If no such view exists, the view name is cleared. Initialize_Controls then reads field
        ' metadata from the table instead of the view.
        If Valid_Table_Exists(Me.istr_View_Name, "") = False Then
            Me.istr_View_Name = String.Empty
        End If

        If IsNothing(Parameters_Forms) = False Then
            ' A Nothing list-removal method or owner criterion is turned into "". Later code calls
            ' Trim on both values, which would throw on Nothing.
            Me.istr_Method_Exclude_Form_List = CType(IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List), String)
            Me.istr_Criterion_Owner = CType(IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner), String)
            Me.idbl_Id_Project = Parameters_Forms.Id_Project
            Me.idbl_Id_Tipo_Prj_Movto_Item = Parameters_Forms.Id_Tipo_Prj_Movto_Item
            Me.idbl_Id_Ordem = Parameters_Forms.Id_Ordem

            ' An Id above zero means an existing record should be opened. Load reads idbl_Ctrl_Ids
            ' and locates it, and the toolbar follows the owner criterion rules.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs on the UI thread and completes before the constructor goes on,
        ' so the search field arrays are set before the title is built and Load runs.
        Me.Initialize_Controls()

        If Me.idbl_Id_Project > 0 Then
            ' The title gets the project context only when a project Id is present. For example,
            ' project 12 and order 3 append " ( Projeto ID: 12 Ordem: 3 - " plus the sigla and " )
            ' ".
            Me.Text &= " ( Projeto ID: " & Me.idbl_Id_Project & " Ordem: " & Me.idbl_Id_Ordem & " - " & Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Prj_Movto_Item, "`id` = " & Me.idbl_Id_Tipo_Prj_Movto_Item, "", "", False, False) & " ) "
        End If
    End Sub
    ''' <summary>
    ''' Rotina para inicializar Controles com padrões
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Controls()
        ' The view is used whenever one was found, and the table otherwise. Backticks are removed
        ' before the name is passed on.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, CType(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), String), SS_All, "", False)
        Set_Format_Field_Decimal(Me, CType(IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), String))

        ' The warehouse material Id and description are kept together as the lookup pair for that
        ' search.
        Me.ICtrl_Warehouse_Fields_Control_Search = New Control() {Me.Txt_Id_Material_Almox, Me.Txt_Ds_Material_Almox}
    End Sub
    ''' <summary>
    ''' Rotina para inicializar valores padrões
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize_Value_Default()
        'Campos para busca sem vinculos relacionais
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Eq_Regulador, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Eq_Regulador.Name))
        ' Each lookup field here is filled from the sub-table bound to the control's name.
        Fill_Fields_Value_Default(Me.Txt_Id_Situacao_Eq_Regulador, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Situacao_Eq_Regulador.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Posicao_Eq_Regulador, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Posicao_Eq_Regulador.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Classe_Tensao, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Classe_Tensao.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Potencia_Aparente, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Potencia_Aparente.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Corrente, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Corrente.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Fases_Polos.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Fase_Conexao_Primaria, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Fase_Conexao_Primaria.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Fase_Conexao_Secundaria, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Fase_Conexao_Secundaria.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Relacao_Corrente, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Relacao_Corrente.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Relacao_Potencia, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Relacao_Potencia.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Distribuidora.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Conjunto_Eletrico.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Proprietario.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Fabricante, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Fabricante.Name))

        'Campos numéricos sem vinculos relacionais
        Format_Number_Tag(Me.Txt_Vl_Tipo_Classe_Tensao)
        ' Numeric fields are formatted according to each control's Tag.
        Format_Number_Tag(Me.Txt_Vl_Tipo_Potencia_Aparente)
        Format_Number_Tag(Me.Txt_Vl_Tipo_Corrente)
        Format_Number_Tag(Me.Txt_Qt_Fases)
        Format_Number_Tag(Me.Txt_Vl_R)
        Format_Number_Tag(Me.Txt_Vl_Xhl)
        Format_Number_Tag(Me.Txt_Vl_Tr)
        Format_Number_Tag(Me.Txt_Pw_Ferro)
        Format_Number_Tag(Me.Txt_Pw_Cobre)

        'Datas
        Me.Dtp_Dt_Instalacao.Enabled = False
        ' The date pickers start disabled on a new record.
        Me.Dtp_Dt_Compra.Enabled = False
        Me.Dtp_Dt_Imobilizacao.Enabled = False
        Me.Dtp_Dt_Desativacao.Enabled = False

        'Campos relacionais
        Me.Txt_Id_Un_Regulador.Enabled = False
        ' Relational fields start disabled and at "0" on a new record.
        Me.Txt_Id_Subestacao.Enabled = False
        Me.Txt_Id_Alimentador.Enabled = False
        Me.Txt_Id_Regiao.Enabled = False
        Me.Txt_Id_Tipo_Instalacao.Enabled = False

        'O que estiver no padrão deve ser desabilitado
        Me.Txt_Id_Un_Regulador.Text = "0"
        ' These "0" values are the defaults that are disabled above.
        Me.Txt_Id_Subestacao.Text = "0"
        Me.Txt_Id_Alimentador.Text = "0"
        Me.Txt_Id_Regiao.Text = "0"
        Me.Txt_Id_Tipo_Instalacao.Text = "0"
    End Sub
#End Region

#Region "Loads"
    ''' <summary>
    '''  Carregamento inicial do formulário
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Eq_Regulador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If IsNothing(Me.Owner) = False Then
            ' The form always takes the owner's icon when an owner exists.
            Me.Icon = Me.Owner.Icon
            ' Only owners that are list forms, identified by the name prefix, cause centering. The
            ' form is then moved 30 pixels below the owner's center.
            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If

        'Criterio externo
        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            'Regra padrão é desativar para Desktop_Cadastro
            Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text)
        Else
            ' With an external criterion, the Id field is locked and the default toolbar rule is
            ' not applied.
            Me.Txt_Id.Enabled = False
        End If

        'Inicializar registro
        If Me.idbl_Ctrl_Ids > 0 Then
            ' A record is located only when a positive Id arrived through the parameters.
            ' Otherwise the form opens empty.
            Me.Localizar(Me.idbl_Ctrl_Ids)
        End If
    End Sub
    ''' <summary>
    '''  Rotina executada depois da descarga do formulário da memória do computador.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Eq_Regulador_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If IsNothing(Me.Owner) = False Then
            ' The owner is brought back to front because this window is going away.
            Me.Owner.BringToFront()
        End If
        ' The form is disposed as soon as it has closed.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Rotina Executada antes do fechamento do formulario
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Eq_Regulador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If IsNothing(Me.Owner) = False Then
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then
                ' This is a late-bound call into the owner, by method name, with this form as the
                ' only argument. If the owner has no public method of that name, CallByName throws
                ' MissingMemberException.
                CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
            End If
        End If
    End Sub
#End Region

#Region "Form Events"
    ''' <summary>
    ''' Atalhos de teclado próprios do formulário
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Eq_Regulador_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Navigation fires only for Ctrl with no Alt or Shift. Form-level key events only see keys
        ' typed in child controls when KeyPreview is enabled.
        If e.Control = True Then
            If e.Alt = False AndAlso e.Shift = False Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Anterior.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        ' Ctrl+F3 also requires the button to be visible, unlike the arrow
                        ' shortcuts, which check only Enabled.
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Processamento dos comandos de tecla pressionada
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_Cadastro_Eq_Regulador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control = True Then
            ' The automatic ID search flag is off while a shortcut's button click runs. It is set
            ' back to True at the end of the Ctrl branch.
            Me.ibln_control_search = False
            Select Case e.KeyCode
                ' Ctrl+A is swallowed with no action of its own.
                Case Keys.A
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                Case Keys.N
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    End If
                Case Keys.S
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                    End If
                Case Keys.E
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                    End If
                Case Keys.L
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                ' Ctrl+B is swallowed with no action of its own.
                Case Keys.B
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                Case Keys.P
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible = True Then
                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    ' When the close button is disabled, Ctrl+F acts as New instead of closing.
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                ' These Ctrl combinations are not suppressed, so they reach the focused control,
                ' for example Ctrl+C to copy.
                Case Keys.C, Keys.D, Keys.G, Keys.H, Keys.M, Keys.O
            End Select
            Me.ibln_control_search = True
        Else
            If e.Alt = False AndAlso e.Shift = False Then
                Me.ibln_control_search = False
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                    ' F4, F9 and F10 do nothing and are not suppressed.
                    Case Keys.F4
                    ' F5 is swallowed with no action.
                    Case Keys.F5
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    Case Keys.F6
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If
                    Case Keys.F8
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible = True Then
                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If
                    Case Keys.F9
                    Case Keys.F10
                    ' F11 and F12 are swallowed with no action.
                    Case Keys.F11
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    Case Keys.F12
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                    Case Keys.Escape
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        ' When the close button is disabled, Escape acts as New instead of
                        ' closing. This is the same rule as Ctrl+F.
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled = True AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible = True Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        ' For Enter, the search flag is turned back on before focus moves. This
                        ' way, leaving the field happens with automatic search enabled.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True 'Indica que o evento do teclado foi tratado
                        ' The arguments are forward, tab stops only, nested controls included and
                        ' no wrap. On the last control, focus stays where it is.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)  'Passando o cursor para o proximo controle
                End Select
                Me.ibln_control_search = True
            End If
        End If
    End Sub
#End Region

#Region "Commands"
#End Region

#Region "Eventos Handles Toolbar"
    ''' <summary>
    ''' Rotina para fechar o formulário, também o click no botão fechar
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rotina para regra de inserção de novos registros, também a rotina para aplicar o Click na toolbar do botão novo
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        ' The New toolbar rule is applied before the defaults and focus are set.
        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' The button text is compared in lower case with the mnemonic ampersand removed, so
        ' "&Novo" becomes "novo". Defaults are loaded and the description field is focused only
        ' when the text differs from CO_Rule_New. Otherwise focus goes to the Id field.
        If sender.Text.ToString.ToLower.Replace("&", "") <> CO_Rule_New Then
            Me.Initialize_Value_Default()

            If Me.Txt_Descricao.Enabled = True Then
                Me.Txt_Descricao.Focus()
            End If
        Else
            If Me.Txt_Id.Enabled = True Then
                Me.Txt_Id.Focus()
            End If
        End If
    End Sub
#End Region
End Class
