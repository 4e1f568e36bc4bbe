' Sets up a record-editing form whose table name comes from the form's own name, with a "vw_" view
' used instead when that view exists. The constructor copies the optional caller parameters into
' the fields below and then builds the control arrays from the chosen table or view. Load
' positions the form, applies the toolbar rules and opens the record passed in, if there is one.
' KeyUp and KeyDown turn keyboard shortcuts into toolbar button clicks. Closing calls a method on
' the owner, named by the caller, and then disposes the form.
Imports System.ComponentModel
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports System.Windows.Forms

Partial Public Class Frm_Cadastro_Eq_Medidor
    Inherits System.Windows.Forms.Form

#Region "Atributos"
    ''' <summary>
    ''' When empty, Load applies the default toolbar rules; when not empty, Load locks Txt_Id
    ''' instead. It reaches the toolbar initializer only when the caller also passes an Id.
    ''' </summary>
    Private istr_Criterion_Owner As String = String.Empty
    ''' <summary>
    ''' Record Id to open in Load; 0 means no record. It is set only from a positive caller Id.
    ''' </summary>
    Private idbl_Ctrl_Ids As Double = 0
    ''' <summary>
    ''' KeyDown clears this flag while it dispatches a shortcut and sets it back afterwards, so code
    ''' that runs inside a PerformClick started there sees False.
    ''' </summary>
    Private ibln_control_search As Boolean = True

    ''' <summary>
    ''' Name of a method on the owner form that FormClosing invokes late-bound, passing this form;
    ''' an empty value turns that call off.
    ''' </summary>
    Private istr_Method_Exclude_Form_List As String = String.Empty
    ''' <summary>
    ''' Both names keep their backtick quotes; code that needs the bare name strips them with
    ''' Replace.
    ''' </summary>
    Private istr_Table_Name As String = String.Empty
    Private istr_View_Name As String = String.Empty

    ''' <summary>
    ''' Project context passed by the caller; only a positive project Id changes the window title.
    ''' </summary>
    Private idbl_Id_Project As Double = 0
    Private idbl_Id_Tipo_Prj_Movto_Item As Double = 0
    Private idbl_Id_Ordem As Double = 0

#End Region
#Region "Construtores"
    Public Sub New(Optional ByVal Parameters_Forms As Falcon_Dic.Clas_Forms.Call_Forms = Nothing)
        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Example: if Normalize_Table_Name returns eq_medidor, the table name becomes `eq_medidor`
        ' and the view name becomes `vw_eq_medidor`.
        Me.istr_Table_Name = "`" + Normalize_Table_Name(Me.Name) + "`"
        ' Backticks are removed before the prefix is added, so the view name ends up with exactly
        ' one pair of quotes.
        Me.istr_View_Name = "`vw_" + Me.istr_Table_Name.Replace("`", "") + "`"
        ' An empty view name is the signal Initialize_Controls uses to fall back to the table
        ' name.
        If Not Valid_Table_Exists(Me.istr_View_Name) Then
            Me.istr_View_Name = String.Empty
        End If

        ' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            ' Nothing is turned into "" here so the later .Trim() calls in Load and FormClosing
            ' never run on Nothing.
            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' These three values are copied whether or not an Id is given.
            Me.idbl_Id_Project = Parameters_Forms.Id_Project
            Me.idbl_Id_Tipo_Prj_Movto_Item = Parameters_Forms.Id_Tipo_Prj_Movto_Item
            Me.idbl_Id_Ordem = Parameters_Forms.Id_Ordem

            ' Zero or a negative Id opens the form without loading a record and without the
            ' owner-specific toolbar setup.
            If Parameters_Forms.Id > 0 Then
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id

                ' This runs before Initialize_Controls and Load, so Load's own toolbar handling
                ' comes after it.
                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If

        ' Initialize_Controls runs on the UI thread before the constructor continues, so both
        ' control arrays are set before Load or an early event reads them.
        Me.Initialize_Controls()

        ' Example: Text "Medidor", project 5, order 12, sigla "AB" gives "Medidor ( Projeto ID: 5
        ' Ordem: 12 - AB ) ". The sigla is looked up by an id filter built from the stored Double.
        If Me.idbl_Id_Project > 0 Then
            Me.Text = Me.Text _
                        & " ( Projeto ID: " _
                        & CStr(Me.idbl_Id_Project) _
                        & " Ordem: " _
                        & CStr(Me.idbl_Id_Ordem) & " - " _
                        & Get_Value_Field_Table("`sigla`", CO_Table_Tipo_Prj_Movto_Item, "`id` = " + CStr(Me.idbl_Id_Tipo_Prj_Movto_Item)) _
                        & " ) "
        End If
    End Sub
#End Region
#Region "Rotinas e Funções Privadas"
    Private Sub Initialize_Controls()
        ' The view name is used without backticks when the view exists, for example vw_eq_medidor;
        ' otherwise the bare table name is used. The same expression is used on the next line, so
        ' field lookup and decimal formatting read the same object.
        Me.ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim().Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")))
        Set_Format_Field_Decimal(Me, IIf(Me.istr_View_Name.Trim().Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")))

        ' Holds only the two warehouse material controls, kept apart from the generic field array
        ' built above.
        Me.ICtrl_Warehouse_Fields_Control_Search = New Control() {Me.Txt_Id_Material_Almox, Me.Txt_Ds_Material_Almox}

    End Sub


    ''' <summary>
    ''' Called only from the Novo click handler. It fills each lookup Id box with a default value,
    ''' using the sub-table fields found under that control's name. A new lookup box needs its own
    ''' line here to get a default.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Unidade, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Unidade.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Eq_Medidor, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Eq_Medidor.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Tensao, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Tensao.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Corrente_Nominal, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Corrente_Nominal.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Corrente_Maxima, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Corrente_Maxima.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Fases_Polos.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Fase_Conexao.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Grandeza_Medida_Eq_Medidor, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Grandeza_Medida_Eq_Medidor.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Modulo_Corte_Eq_Medidor, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Modulo_Corte_Eq_Medidor.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Modulo_Display_Eq_Medidor, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Modulo_Display_Eq_Medidor.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Comunicacao_Eq_Medidor, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Comunicacao_Eq_Medidor.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Situacao_Eq_Medidor, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Situacao_Eq_Medidor.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Instalacao.Name))

        '---------------------------------------------------------------------------------------------------
        ' Campos Especificos
        '---------------------------------------------------------------------------------------------------
        Fill_Fields_Value_Default(Me.Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Distribuidora.Name))
        ' These lookups follow the same pattern as the block above.
        Fill_Fields_Value_Default(Me.Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Subestacao.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Alimentador.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Proprietario.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Regiao.Name))
        Fill_Fields_Value_Default(Me.Txt_Id_Fabricante, Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Fabricante.Name))

        ' Each numeric box is formatted by its own call, so a numeric box missing from this list
        ' keeps its earlier format after a reset.
        Format_Number_Tag(Me.Txt_Vl_Tipo_Corrente_Maxima)
        Format_Number_Tag(Me.Txt_Vl_Tipo_Corrente_Nominal)
        Format_Number_Tag(Me.Txt_Vl_Tipo_Tensao)

        Format_Number_Tag(Me.Txt_Constante)

        Format_Number_Tag(Me.Txt_Constante_Kvarh_FP)
        Format_Number_Tag(Me.Txt_Constante_Kvarh_P)

        Format_Number_Tag(Me.Txt_Constante_Kvar_FP)
        Format_Number_Tag(Me.Txt_Constante_Kvar_P)

        Format_Number_Tag(Me.Txt_Constante_Kwh_FP)
        Format_Number_Tag(Me.Txt_Constante_Kwh_I)
        Format_Number_Tag(Me.Txt_Constante_Kwh_P)

        Format_Number_Tag(Me.Txt_Constante_Kw_FP)
        Format_Number_Tag(Me.Txt_Constante_Kw_P)

    End Sub

    ''' <summary>
    ''' The icon comes from the owner. The form is centred on the owner, and then moved 30 pixels
    ''' down, only when the owner's name contains the list-form prefix. String.Contains is
    ''' case-sensitive.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Medidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon

            If Me.Owner.Name.Contains(CO_Form_List_Prefix) Then
                Center_Form_By_Owner(Me, Me.Owner)
                Me.Top = Me.Top + 30
            End If
        End If

        ' With no criterion owner the standard registration buttons are applied. Otherwise the key
        ' field is disabled so the caller's record identity stays fixed.
        If Me.istr_Criterion_Owner.Trim().Length = 0 Then
            Call Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Me.Txt_Id.Enabled = False

        End If

        ' The record is opened last, after the toolbar state above has been set.
        If Me.idbl_Ctrl_Ids > 0 Then
            Me.Localizar(Me.idbl_Ctrl_Ids, CO_Navigate_Broad)
        End If
    End Sub

    ''' <summary>
    ''' The owner is brought forward before Dispose. Nothing in this form should be touched after
    ''' Dispose.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Medidor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Me.Owner Is Nothing Then
            Me.Owner.BringToFront()
        End If

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' CallByName resolves the method at run time, so it must exist on the owner as a method that
    ''' accepts this form as its only argument.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Medidor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Owner Is Nothing _
             AndAlso Me.istr_Method_Exclude_Form_List.Trim().Length > 0 Then

            CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)

        End If
    End Sub

    ''' <summary>
    ''' With Ctrl held and neither Alt nor Shift, the arrow keys go to the first, previous, next and
    ''' last record, and F3 searches. Each button is clicked only when it is enabled.
    ''' </summary>
    Private Sub Frm_Cadastro_Eq_Medidor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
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

                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled _
                              AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub

    Private Sub Frm_Cadastro_Eq_Medidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Me.ibln_control_search = False

            Select Case e.KeyCode
                Case Keys.A
                    e.SuppressKeyPress = True
                Case Keys.N
                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled _
                            AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()

                    End If
                Case Keys.S
                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled _
                         AndAlso Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                        Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

                    End If

                Case Keys.E
                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled _
                            AndAlso Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()

                    End If

                Case Keys.L
                    e.SuppressKeyPress = True

                    ' And evaluates both properties, but with two Booleans the result is the same
                    ' as AndAlso.
                    If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled _
                      And Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                    End If
                Case Keys.I
                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled _
                       AndAlso Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                    End If
                Case Keys.B
                    e.SuppressKeyPress = True

                ' VB cases do not fall through, so Ctrl+C does nothing here and is not suppressed.
                Case Keys.C
                Case Keys.P
                    e.SuppressKeyPress = True

                    If Me.Tsp_Barra_Opcoes_Tsb_Padrao.Enabled _
                        AndAlso Me.Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then

                        Me.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                    End If
                Case Keys.F
                    e.SuppressKeyPress = True

                    ' When closing is disabled, the key clicks Novo instead, if Novo is enabled
                    ' and visible.
                    If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled _
                             AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Else
                        Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                    End If
                Case Keys.D
                Case Keys.G
                Case Keys.H
                Case Keys.M
                Case Keys.O
            End Select

            Me.ibln_control_search = True
        Else
            ' Plain keys without modifiers: F2 new, F3 locate, F6 save, F7 print, F8 delete, Esc
            ' close or new, Enter next field. F4, F9 and F10 pass through unchanged; F5, F11 and
            ' F12 are swallowed.
            If Not e.Alt AndAlso Not e.Shift Then
                Me.ibln_control_search = False

                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled _
                             AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                          Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If

                    Case Keys.F4
                    Case Keys.F5
                        e.SuppressKeyPress = True
                    Case Keys.F6
                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso
                           Me.Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                        End If
                    Case Keys.F7
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso
                          Me.Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                            Me.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                        End If

                    Case Keys.F8
                        e.SuppressKeyPress = True

                        If Me.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso
                           Me.Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then

                            Me.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                        End If

                    Case Keys.F9
                    Case Keys.F10
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    ' Uses the same close-or-new fallback as Ctrl+F.
                    Case Keys.Escape
                        e.SuppressKeyPress = True

                        If Not Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled _
                                AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                                Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                            End If
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If

                    ' The flag is restored before focus moves, so handlers that fire on the focus
                    ' change see True.
                    Case Keys.Enter
                        Me.ibln_control_search = True

                        e.SuppressKeyPress = True

                        ' Moves forward through tab stops, including nested controls. The last
                        ' argument turns off wrapping, so Enter on the last field leaves focus
                        ' where it is.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                End Select

                ' Restores the flag for every key that reaches this branch, including keys with no
                ' case.
                Me.ibln_control_search = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which runs the owner callback, and then FormClosed, which brings
    ''' the owner forward and disposes the form.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' The shared rule receives the button text. The text is read again only after that call, so
    ''' the comparison sees whatever text the call leaves on the button.
    ''' </summary>
    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

        ' sender is an Object, so .Text is resolved late-bound. Example: "&Novo" becomes "novo"
        ' before it is compared with CO_Rule_New. When the text differs, defaults are filled and
        ' focus goes to Txt_Descricao; when it matches, focus goes to Txt_Id.
        If sender.Text.ToString().ToLower().Replace("&", "") <> CO_Rule_New Then
            Initialize_Value_Default()

            ' Focus is set only on enabled fields, so a field locked by the rules above is
            ' skipped.
            If Me.Txt_Descricao.Enabled Then
                Me.Txt_Descricao.Focus()
            End If
        Else
            If Me.Txt_Id.Enabled Then
                Me.Txt_Id.Focus()
            End If
        End If
    End Sub

#End Region

End Class
