Imports Falcon_Dic
Imports Falcon_Sup

Partial Public Class Frm_Cadastro_Alimentador
    Inherits System.Windows.Forms.Form

#Region "Class Variables"

#End Region

#Region "Components Events"

#Region "TextBox"

    ''' <summary>
    ''' AO RECEBER FOCO
    ''' FAZ SELEÇÃO DO TEXTO DO CONTRUTOR COMO PROPRIEDADE NUMERICA PARA CONTROLE DE QUERY
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Tipo_Funcao_Alimentador.GotFocus, Txt_Id_Tipo_Tensao_Nominal.GotFocus, Txt_Id_Tipo_Tensao_Operacao.GotFocus, Txt_Id_Tipo_Corrente.GotFocus, Txt_Id_Relacao_Corrente.GotFocus, Txt_Id_Relacao_Potencia.GotFocus, Txt_Id_Distribuidora.GotFocus, Txt_Id_Subestacao.GotFocus, Txt_Id_Barramento.GotFocus, Txt_Id_Proprietario.GotFocus, Txt_Id_Situacao_Alimentador.GotFocus, Txt_Id_Regiao.GotFocus, Txt_Id_Tipo_Grupo_Tensao.GotFocus, Txt_Id_Un_Seccionador.GotFocus, Txt_Id_Ponto_Notavel.GotFocus
        'VERIFICA SE É CONTROLE INTERNO
        If ibln_control_search Then
            ' sender is late-bound, so every listed handler source must expose SelectAll and Text.
            sender.SelectAll()
            ' Records the id shown when the field gains focus, for example 0 when the field is
            ' empty or holds "abc".
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If

    End Sub

    ''' <summary>
    ''' SOMENTE NÚMEROS INTEIROS
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Tipo_Funcao_Alimentador.KeyPress, Txt_Id_Tipo_Tensao_Nominal.KeyPress, Txt_Id_Tipo_Tensao_Operacao.KeyPress, Txt_Id_Tipo_Corrente.KeyPress, Txt_Id_Relacao_Corrente.KeyPress, Txt_Id_Relacao_Potencia.KeyPress, Txt_Id_Distribuidora.KeyPress, Txt_Id_Subestacao.KeyPress, Txt_Id_Barramento.KeyPress, Txt_Id_Proprietario.KeyPress, Txt_Id_Situacao_Alimentador.KeyPress, Txt_Id_Regiao.KeyPress, Txt_Id_Tipo_Grupo_Tensao.KeyPress, Txt_Id_Un_Seccionador.KeyPress, Txt_Id_Ponto_Notavel.KeyPress
        ' Txt_Id and every lookup id field share the same whole-number rule.
        Integer_Only(e.KeyChar) 'FUNÇÃO GLOBAL
    End Sub

    ''' <summary>
    ''' F3 PARA CHAMAR O BOTAO PEQUISAR SUB TABELAS
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id_Tipo_Funcao_Alimentador.KeyDown, Txt_Id_Tipo_Tensao_Nominal.KeyDown, Txt_Id_Tipo_Tensao_Operacao.KeyDown, Txt_Id_Tipo_Corrente.KeyDown, Txt_Id_Relacao_Corrente.KeyDown, Txt_Id_Relacao_Potencia.KeyDown, Txt_Id_Distribuidora.KeyDown, Txt_Id_Subestacao.KeyDown, Txt_Id_Barramento.KeyDown, Txt_Id_Proprietario.KeyDown, Txt_Id_Situacao_Alimentador.KeyDown, Txt_Id_Regiao.KeyDown, Txt_Id_Tipo_Grupo_Tensao.KeyDown, Txt_Id_Un_Seccionador.KeyDown, Txt_Id_Ponto_Notavel.KeyDown
        ' Passed to the search method as the sender, standing in for a real button click.
        Dim Ctrl As Button = Nothing

        'TESTE TECLA PRESSIONADA
        If e.KeyCode = Keys.F3 Then

            'IMPEDE QUE A TECLA PROVOQUE FEITO NO WINDOWS FROM
            e.SuppressKeyPress = True

            'CONSTRUTOR NOME DO BOTAO QUE EXECUTA A PESQUISA
            For Each Ctrl_Find As Button In (Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_TextBox_Id, Clas_Objetos.CO_Button_Search), True))
                ' Find searches nested containers too. If several controls match, the last one
                ' wins; if none match, Ctrl stays Nothing and Nothing is passed to the search
                ' method.
                If TypeOf Ctrl_Find Is Button Then
                    Ctrl = Ctrl_Find
                End If
            Next

            'CHAMA QUERY DO BOTAO QUE EXECUTA A PESQUISA
            CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, Ctrl, e)

        End If

    End Sub

    ''' <summary>
    ''' F3 PARA CHAMAR O BOTAO PARA EXECUTAR A PESQUISA
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Id.KeyDown

        'TESTE TECLA PRESSIONADA
        If e.KeyCode = Keys.F3 Then

            'IMPEDE QUE A TECLA PROVOQUE FEITO NO WINDOWS FROM
            e.SuppressKeyPress = True

            'CHAMA O BOTAO PARA A PESQUISA
            Me.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' SELECIONA TODO CONTEUDO CONTIDO NO CAMPO
    ''' PARA POSTERIOR EDIÇÃO
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        'VERIFICA SE É CONTROLE DE PESQUISA INTERNO
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' APLICA REGRA PRIMEIRA LETRA MAIUSCULA NOS CAMPOS DE TEXTO
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Descricao.LostFocus
        'VERIFICA SE É CONTROLE DE PESQUISA INTERNO
        If ibln_control_search Then
            ' Only Txt_Descricao is capitalised; Txt_Sigla shares the focus selection but not this
            ' rule.
            sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
        End If
    End Sub

    ''' <summary>
    ''' SOMENTE NÚMEROS DECIMAIS COM VIRGULA
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_Numeric_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vl_R_F0.KeyPress, Txt_Vl_R_F1.KeyPress, Txt_Vl_R_F2.KeyPress, Txt_Vl_R_F3.KeyPress, Txt_Vl_Tensao_Operacao.KeyPress
        ' All five value fields share the same limits passed to Decimal_Only.
        Decimal_Only(sender, e, 19, 2) 'FUNÇÃO GLOBAL
    End Sub

    ''' <summary>
    ''' TERMINADO ENTRADA DE VALORES
    ''' FAZ APLICAÇÃO DA REGRA DE MASCARA NUMERICA
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_Numeric_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Vl_R_F0.LostFocus, Txt_Vl_R_F1.LostFocus, Txt_Vl_R_F2.LostFocus, Txt_Vl_R_F3.LostFocus, Txt_Vl_Tensao_Operacao.LostFocus
        'VERIFICA SE É CONTROLE DE PESQUISA INTERNO
        If ibln_control_search Then
            ' Skipped during Localizar so values loaded by Search are not reformatted.
            Format_Number_Tag(sender)
        End If
    End Sub

    ''' <summary>
    ''' AO RECEBER FOCO
    ''' FAZ SELEÇÃO DO TEXTO DO CONTRUTOR COMO PROPRIEDADE NUMERICA PARA CONTROLE DE QUERY
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Other_Fields_Numeric_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Vl_R_F0.GotFocus, Txt_Vl_R_F1.GotFocus, Txt_Vl_R_F2.GotFocus, Txt_Vl_R_F3.GotFocus, Txt_Vl_Tensao_Operacao.GotFocus
        'VERIFICA SE É CONTROLE INTERNO
        If ibln_control_search Then
            ' Writing the Double back normalises the text before editing, for example empty text
            ' becomes 0.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

#End Region

#End Region

#Region "Class Events"

    ''' <summary>
    ''' QUERY PARA LOCALIZAR REGISTROS NA PERSISTÊNCIA
    ''' </summary>
    ''' <param name="Id">VALOR ALVO DA PESQUISA COMO FILTRO PK DA TABELA</param>
    ''' <param name="Navigate_Type">FILTRO DE LOCALIZAÇÕES QUANDO VARIAS</param>
    ''' <remarks></remarks>
    Public Overloads Sub Localizar(ByVal Id As Double, Optional ByVal Navigate_Type As String = "")

        'DECLARAÇÃO DE VARIAVEIS
        Dim Ctrl_Err As Integer = -1

        'INICIA CONTROLE DO METODO SEARCH PARA NÃO FAZER AÇOES DA INTERFACE GRAFICA
        Me.ibln_control_search = False

        'CHAMA PESQUISA NO BANCO DE DADOS
        Ctrl_Err = Search(Me, Me.ICtrl_Fields_Control_Search, CType(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), String), Id, Me.istr_Criterion_Owner, Navigate_Type, "", False)

        'VERIFICA SE EXECUTOU A QUERY E RETORNOU ALGO
        If Ctrl_Err > -1 Then

            'VERIFICA SE EXECUTOU A QUERY E RETORNOU ALGO
            If Ctrl_Err = 1 Then                      'REGISTRO ENCONTRADO, ATUALIZA ESTADO / CONTROLE RECORDSET ATUAL
                ' Search has already written the found record into Txt_Id, so the current record
                ' id is read back from it; non-numeric text gives 0.
                Me.idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Me.Txt_Id.Text), Me.Txt_Id.Text, 0))                                                     'VARIAVEL NUMERICA PARA CONTROLE DO RECORDSET

            ElseIf Ctrl_Err = 0 Then
                If Me.Txt_Id.Enabled Then
                    ' A miss resets the id to 0 only while Txt_Id is editable; when an owner
                    ' criterion has locked it, the shown id is kept.
                    Me.Txt_Id.Text = 0
                    Me.Txt_Id.Focus()                                    'POSICIONA FOCO NA PRIMEIRO COMPONENTE
                End If
            End If

            'VERIFICA SE FUNÇÃO INTERNA DOS BOTÕES ESTA ATIVA
            'DESABILITA SE CONSULTA UNICA
            Clas_Objetos.Rule_Button_Registration_Default(Me, Me.Tsp_Barra_Opcoes, Me.Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)

        End If

        'VERIFICA SE FOI RECEBIDO UM IDENTIFICADOR COMO REFERENCIAL
        'PARA QUERY
        If Me.istr_Criterion_Owner.Trim.Length > 0 Then

            'DESABILITA O ID, POIS SERÁ A BASE DO QUE ESTA SENDO EXIBIDO
            Me.Txt_Id.Enabled = False

        End If

        'FINALIZA CONTROLE DO METODO SEARCH PARA DEMAIS AÇOES DO SISTEMA
        Me.ibln_control_search = True

    End Sub

    ''' <summary>
    ''' FAZ CHAMADA DO FORMULÁRIO DE PESQUISA DE TABELAS DETERMINADAS
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Localizar_Sub_Tabelas(ByVal Id As Double, ByVal Table_Name As String)
        Dim Id_Id As Double = Id
        Dim Id_Table_Name As String = Table_Name

        ' Backticks are stripped only for the field lookup; Search_Sub_Table_Default still
        ' receives the table name as given.
        Dim Ctrl_Fields() As Control = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), True, "", True, True, False, False, "")

        'CHAMA PESQUISA DE SUB TABELAS
        Search_Sub_Table_Default(Id_Id, Id_Table_Name, Ctrl_Fields, "", Clas_Objetos.CO_Navigate_Broad, "", "", Nothing)

    End Sub

#End Region

End Class
