Imports Falcon_Dic
Imports Falcon_Sup
Imports Falcon_Sys
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Prj
    Inherits System.Windows.Forms.Form

#Region "Atributos"

    Private istr_Criterion_Owner As String = String.Empty
    'Esta propriedade mensura os dados passados por outras formas, do qual esta recebe como parametro seu ID principal para localização.
    Private idbl_Ctrl_Ids As Double = 0
    'Esta variavel indica se o carregamento dos dados é automático
    Private ibln_control_search As Boolean = True
    'Este atrubuto armazena o nome do metodo da Form Lista que irá excluir a referencia a esta instancia da forma.
    Private istr_Method_Exclude_Form_List As String = String.Empty
    'Esta propriedade armazena o nome da tabela para manipulação dos dados
    Private istr_Table_Name As String = String.Empty
    'Esta propriedade armazena o nome da view para manipulação dos dados
    Private istr_View_Name As String = String.Empty
    'Este atributo armazena os campos da tabela ou view para pesquisa.


#End Region

#Region "Metodos"
    Public Sub New(Optional ByVal Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
        'O método de intanciar a forma iniciaiza os objetos da forma.
        'Todos os campos e colunas de tabela definidas como chave estrangeiras se auto populam.
        'já os relacioanmento de muitos com muitos são tradadas nas forms que as completam.
        Me.InitializeComponent()
        'Identifica a tabela relacionada a esta forma cadastrada na base de dados.
        Me.istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
        'Define uma view (vw_nome_tabela) ara recuperar os campos e suas informações relacionadas.
        Me.istr_View_Name = "`vw_" & Me.istr_Table_Name.Replace("`", "") & "`"
        'Caso não exista, invalida a declaração que ela existe.
        If Not Mod_Structure_Table.Valid_Table_Exists(Me.istr_View_Name, "") Then Me.istr_View_Name = String.Empty

        'Seta o nome do metodo para retirar a referencia da Form da Coleção.
        'Caso esta instancia não tenha objeto OWNER, seu valor é null.
        If Not IsNothing(Parameters_Forms) Then

            Me.istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
            'Se o valor do campo nome_tabela da view vw_nome_tabela for igual a OWNER ele fica definido como criterio de todas as pesquisas.
            Me.istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)
            'Neste estrutura se existir um ID ele aplica na forma para localizar o registro.
            If Parameters_Forms.Id > 0 Then
                'direciona o Id para a variavel tempor de int, utilizada em varios métodos.
                Me.idbl_Ctrl_Ids = Parameters_Forms.Id
                'Aplicar as entidades "Txt_Id" as regras da entidade do OWNER para localizar os registros relacionados.
                Call Clas_Objetos.Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, Me.istr_Criterion_Owner)
            End If
        End If
        'Inicializa os contoles da form para pesquisa, na thread da interface e antes do Load.
        Call Me.Initialize_Controls()
    End Sub

    Private Sub Initialize_Controls()
        Me.ICtrl_Fields_Control_Search = Clas_Objetos.Get_Fields_Control(Me, IIf(Me.istr_View_Name.Trim.Length = 0, Me.istr_Table_Name.Replace("`", ""), Me.istr_View_Name.Replace("`", "")), SS_All, "", False)
        'Seta o controle Datagridview Name Grid_Pesquisa com o padrão de casas decimais conforme definido na tabela de campos.
        Call Clas_Objetos.Set_Format_Field_Decimal(Me, Me.istr_Table_Name)
    End Sub

    Private Sub Initialize_Value_Default()
        Call Clas_Objetos.Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Projeto, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Me.Txt_Id_Tipo_Projeto.Name, True, "", True, True, False, False, ""), Nothing, "")
    End Sub

#End Region

#Region "Controle do Form"

    Private Sub Frm_Cadastro_Prj_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.ibln_control_search = False
        'Defini dados no Formulario.
        '#/Begin Definições padrões novas para todas as formas do projeto.
        If Not Me.Owner Is Nothing Then
            Me.Icon = Me.Owner.Icon
            ' Only owners whose name contains the list-form prefix center this form, which then
            ' moves 30 pixels down.
            If Me.Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Call Clas_Main.Center_Form_By_Owner(Me, Me.Owner)
                Me.Top += 30
            End If
        End If
        '#/We End

        If Me.istr_Criterion_Owner.Trim.Length = 0 Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else

            Me.Txt_Id.Enabled = False
        End If

        'Seta a data atual no DateTimePicker.
        Me.Dtp_Dt_Inicio.Value = Clas_MySQL.Get_Date_Hour_MySQL()
        Call Mod_Head.Get_Period_Between_DateTimePicker(Me.Dtp_Dt_Inicio, Me.Dtp_Dt_Termino, 0)
        Me.Tcl_Dados.SelectedTab = Me.Tcl_Dados_Tpg_Prj_Ponto_Notavel
        Me.Tcl_Dados.Update()
        ' Runs only when the constructor received a positive id.
        If Me.idbl_Ctrl_Ids > 0 Then Call Me.Localizar(Me.idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
        Me.Update()
        Me.ibln_control_search = True
    End Sub

    Private Sub Frm_Cadastro_Prj_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The owner is brought forward before Dispose, which releases this form's handles.
        If Not Me.Owner Is Nothing Then Me.Owner.BringToFront()
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Prj_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Me.Owner Is Nothing Then
            ' CallByName is late-bound. The owner must have a public method with this name taking
            ' the form as its one argument, or the call fails at run time with
            ' MissingMemberException.
            If Me.istr_Method_Exclude_Form_List.Trim.Length > 0 Then CallByName(Me.Owner, Me.istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    'Existe 4 tipos de interação com teclas
    'A primeira utiliza combinação de teclas INTERIOR + EXTERIOR  
    Private Sub Frm_Cadastro_Prj_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' KeyUp handles Ctrl+arrows and Ctrl+F3. Plain F3 and the Ctrl+letter shortcuts are
        ' handled in KeyDown.
        If e.Control Then
            'A combinação de teclas utilizadas aqui geralmente formada por um complemento INTERIOR com  4 setas EXTERIOR.
            If Not e.Alt AndAlso Not e.Shift Then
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

    'A Segunda é utiliza atual EXTERIOR + SETA INTERIOR
    Private Sub Frm_Cadastro_Prj_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Este evento gerencia os eventos do Form utilizando as teclas de atalhos, 
        'Como regra os atalhor definidos para a DataGridView Principal são definidos em outro método.
        If e.Control Then
            'A combinação de teclas utilizadas aqui geralmente formada por uma lra do teclado.
            Me.ibln_control_search = False

            ' Ctrl+A, B and P are only swallowed. Ctrl+C, D, G, H, M and O are listed but not
            ' suppressed, so the focused control still receives them, for example copy in a text
            ' box.
            Select Case e.KeyCode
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
                Case Keys.F
                    e.SuppressKeyPress = True
                    If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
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
            Me.ibln_control_search = True
        Else
            If Not e.Alt AndAlso Not e.Shift Then
                Me.ibln_control_search = False

                'A combinação de teclas utilizadas aqui geralmente são unicas do tipo (F1 .. F12) ou simples (Escape e Enter).
                Select Case e.KeyCode
                    Case Keys.F2
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Me.Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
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
                    Case Keys.F10
                        e.SuppressKeyPress = True
                    Case Keys.F11
                        e.SuppressKeyPress = True
                    Case Keys.F12
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        e.SuppressKeyPress = True
                        'Formularios do tipo (Cadastro ou Pesquisa) fechamento do formulario ou limpeza do formulario.
                        If Me.Tsp_Barra_Opcoes_Tsb_Fechar.Enabled = False Then
                            If Me.Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso Me.Tsp_Barra_Opcoes_Tsb_Novo.Visible Then Me.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                        Else
                            Me.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                        End If
                    Case Keys.Enter
                        'Formularios do tipo (Cadastro, pesquisa, e de tabelas basicas) tens regras diferentes para complementar as regras do KeyUp.
                        Me.ibln_control_search = True
                        e.SuppressKeyPress = True
                        ' Arguments: forward, tab-stop controls only, nested controls included, no
                        ' wrap. The last control therefore keeps focus.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
                    Case Keys.F4
                    Case Keys.F9
                End Select
                Me.ibln_control_search = True
            End If

        End If
    End Sub


#Region "Eventos da barra de botoens do Form"

    Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
        Call Me.Close()
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
        Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Novo.Text, True)
        ' The button text is compared after the rule call, so a relabel made by that call decides
        ' the branch. Defaults are filled and focus goes to Txt_Sigla only when the text is not
        ' CO_Rule_New.
        If sender.Text.ToString.ToLower.Replace("&", "") <> Clas_Objetos.CO_Rule_New Then
            Call Me.Initialize_Value_Default()
            If Me.Txt_Sigla.Enabled Then Call Me.Txt_Sigla.Focus()
        Else
            If Me.Txt_Id.Enabled Then Call Me.Txt_Id.Focus()
        End If
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click 'Evento de Salvar
        Dim iint_Action_Save As Integer = -1
        Dim Id As Double = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))
        Dim iblnInclude As Boolean = (Id = 0)

        'Desta forma garantimos que não gravaremos "0" (zero) no sistema
        iint_Action_Save = Mod_Query.Save(Me, Me.istr_Table_Name, Id, False, Nothing, Nothing, Nothing, Nothing, "", "", True)
        ' Only results 1 (saved) and 2 (record exists but is deactivated) are handled. Any other
        ' result leaves the toolbar and the situation history untouched.
        If iint_Action_Save = 1 Then

            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            If iblnInclude Then Call Mod_Query.Insert_Prj_Situation(Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), Mod_Business_Rules.Id_Project_Situation_Include, DateTime.MinValue, "")

        ElseIf iint_Action_Save = 2 Then
            ' The default button is No (Button2), so pressing Enter on this prompt never
            ' reactivates the record.
            If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?", Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Mod_Query.Save_Reactivate({Me.istr_Table_Name}, Id, "", "") Then Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If

        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
        ' An empty or non-numeric id is passed as 0.
        If Mod_Query.Exclude(Me, Me.istr_Table_Name, Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0)), "", "", True) Then
            Call Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        End If

    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
        ' The name is lowercased before matching, so the CO_Btn_Manager_* values must be lowercase
        ' to match. The first match wins, so a name containing two tokens takes the earlier
        ' branch.
        Dim istr_Button_Name As String = sender.Name.ToString.ToLower
        If istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Search) Then
            Call Clas_Pesquisa.Search_Table_Dinamic(Me, Clas_Objetos.CO_Method_Search_Default, Me.istr_Table_Name, Me.istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Next) Then
            Call Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)), Clas_Objetos.CO_Navigate_Next)
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Previous) Then
            ' With no numeric id, Next starts from 0 and Previous from 1.
            Call Me.Localizar(Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1)), Clas_Objetos.CO_Navigate_Previous)
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_First) Then
            Call Me.Localizar(0, Clas_Objetos.CO_Navigate_First)
        ElseIf istr_Button_Name.Contains(Clas_Objetos.CO_Btn_Manager_Last) Then
            Call Me.Localizar(0, Clas_Objetos.CO_Navigate_Last)
        End If
        istr_Button_Name = Nothing
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
        Dim strFields As String = "ponto_notavel_dmv,segmento_media_tensao_dmv"
        'Aqui chama o codigo da impressão
        Call mod_Impressao.Print_Prj(Me, Clas_Main.Integracao.BD_Falcon, "prj", "`id` = " & CLng(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)).ToString, strFields, "id_prj,id_prj")

    End Sub

    '//Histórico: o projeto com as situações (prj_situacao) que as gravações escreveram para ele
    Private Sub Tsp_Barra_Opcoes_Tsb_Historico_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Historico.Click
        Call mod_Impressao.Print_Prj(Me, Clas_Main.Integracao.BD_Falcon, "prj", "`id` = " & CLng(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)).ToString, "prj_situacao", "id_prj")
    End Sub

    Private Sub Tsp_Barra_Opcoes_Tsb_Atualizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Atualizar.Click
        ' A reload happens only for a positive numeric id. Otherwise only the message is shown.
        If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) > 0 Then
            Call Me.Localizar(CDbl(Txt_Id.Text), Clas_Objetos.CO_Navigate_Broad)
        Else
            MessageBox.Show("Você precisa ter um segmento de baixa tensão informada!", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

#End Region
#End Region

End Class
