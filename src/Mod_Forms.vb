' Opens application windows from UI events by turning a control's name into a form class name and
' creating that form. Call_Form, Call_Form_List and Call_Form_Mov each build a candidate name from
' the sender's Name with their own prefix ("Frm_Cadastro_", "Frm_Lista_", "Frm_Movimento_"). Each
' hands that name to Define_Form, which maps the exact string to a constructor through one large
' Select Case and yields Nothing for unknown names. The caller then shows the result, owned by the
' calling form. Call_Form and Call_Form_Mov can also invoke, by late binding, a method on the
' owner that receives the new form. The grid double-click helper feeds Call_Form with the selected
' row's id, and the last function tests an owner form's Name against one type name.
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup.Mod_Head
Public Module Mod_Forms

    ''' <summary>
    ''' Resolves and shows the Frm_Cadastro_ form tied to the sender control. Form_Owner is both the
    ''' owner passed to Show and the object whose method may be invoked afterwards. sender must
    ''' expose a Name member, because Get_Form_Name reads it through late binding. If no form class
    ''' matches, the call does nothing: no window is shown, no callback runs and no error is raised.
    ''' </summary>
    Public Sub Call_Form(ByRef Form_Owner As Form, ByRef sender As Object, ByVal Parameters_Forms As Call_Forms)

        ' The instance created here never reaches the screen. Define_Form assigns its ByRef
        ' argument on every branch, so after that call this variable holds either the matched form
        ' or Nothing.
        Dim _Form As New Form
        ' Get_Form_Name returns Object, so ToString turns the result back into a String for the
        ' comparisons below.
        Dim _Full_Form_Name As String = Get_Form_Name(sender, Parameters_Forms).ToString
        ' Replace removes every occurrence of "_Dmv", not only a trailing one. When the name does
        ' not contain it, both variables hold the same text and the retry below is skipped.
        Dim _Form_Name As String = _Full_Form_Name.Replace("_Dmv", "")

        ' The stripped name is tried first, so if both the stripped and the full name matched a
        ' case, the stripped one would win.
        Define_Form(_Form, _Form_Name, Parameters_Forms)
        ' Windows whose class names end in "_Dmv" are matched by the name before the removal.
        If _Form Is Nothing AndAlso _Full_Form_Name <> _Form_Name Then
            ' This second lookup runs only when the first one failed and the stripping actually
            ' changed the name, so names without "_Dmv" are looked up once.
            Define_Form(_Form, _Full_Form_Name, Parameters_Forms)
        End If
        ' Guards against the Case Else result; Show on a Nothing reference would throw for any
        ' unmapped control name.
        If Not _Form Is Nothing Then
            ' Show with an owner keeps the window modeless but tied to Form_Owner: it stays in
            ' front of the owner and is minimized and closed together with it.
            _Form.Show(Form_Owner)
            ' The callback is optional, and a Nothing or whitespace-only method name skips it. The
            ' Nothing test must come before the Trim test, because Trim on Nothing would throw.
            If Not Parameters_Forms.Method_Add_Form_List Is Nothing Then
                If Parameters_Forms.Method_Add_Form_List.Trim.Length > 0 Then
                    ' CallByName invokes, by late binding, the public method on Form_Owner whose
                    ' name is held in Method_Add_Form_List, passing the new form as its single
                    ' argument. If the owner has no such method or the signature does not fit,
                    ' this throws at run time. It runs after Show, so the method receives a form
                    ' that is already visible.
                    CallByName(Form_Owner, Parameters_Forms.Method_Add_Form_List, CallType.Method, _Form)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same flow as Call_Form, but for the Frm_Lista_ forms. The name comes from
    ''' Get_Form_List_Name, which ignores Rule_Alias. There is no "_Dmv" retry and no owner
    ''' callback, so the form is only shown when its name maps to a case.
    ''' </summary>
    Public Sub Call_Form_List(ByRef Form_Owner As Form, ByRef sender As Object, ByVal Parameters_Forms As Call_Forms)
        ' As in Call_Form, Define_Form always replaces this placeholder with the matched form or
        ' Nothing.
        Dim _Form As New Form
        Dim _Form_Name As String = Get_Form_List_Name(sender)

        Define_Form(_Form, _Form_Name, Parameters_Forms)
        ' Without a match, nothing is shown and no error is raised.
        If Not _Form Is Nothing Then
            _Form.Show(Form_Owner)
        End If
    End Sub
    ''' <summary>
    ''' Variant for the Frm_Movimento_ forms. The name is used exactly as built, with no Rule_Alias
    ''' removal and no "_Dmv" stripping, so a Movimento case matches only when the built name
    ''' already equals the full type name, suffix included.
    ''' </summary>
    Public Sub Call_Form_Mov(ByRef Form_Owner As Form, ByRef sender As Object, ByVal Parameters_Forms As Call_Forms)
        Dim _Form As New Form
        Dim _Form_Name As String = Get_Form_Mov_Name(sender)

        Define_Form(_Form, _Form_Name, Parameters_Forms)
        If Not _Form Is Nothing Then
            _Form.Show(Form_Owner)
            ' Same optional callback as in Call_Form: it is skipped for a Nothing or blank method
            ' name; otherwise the owner's method is called by name with the new form.
            If Not Parameters_Forms.Method_Add_Form_List Is Nothing Then
                If Parameters_Forms.Method_Add_Form_List.Trim.Length > 0 Then
                    CallByName(Form_Owner, Parameters_Forms.Method_Add_Form_List, CallType.Method, _Form)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Central table from name to constructor. Form_Name is compared, top to bottom, with each
    ''' class's simple type name from GetType(...).Name, which carries no namespace, so a candidate
    ''' must equal the class name exactly. The first matching case creates the form and passes
    ''' Parameters_Forms to its constructor. Any other name sets Form_Define to Nothing, which every
    ''' caller tests before showing. Using GetType(...).Name instead of a string literal keeps each
    ''' key in step when a class is renamed.
    ''' </summary>
    Private Sub Define_Form(ByRef Form_Define As Form, ByVal Form_Name As String, Parameters_Forms As Call_Forms)

        ' Adding a form means adding one Case here; a form class without a case cannot be opened
        ' through this module.
        Select Case Form_Name
            '--- Cadastro --- 
            Case GetType(Frm_Cadastro_Pat).Name : Form_Define = New Frm_Cadastro_Pat(Parameters_Forms)
            Case GetType(Frm_Cadastro_Conjunto_Eletrico).Name : Form_Define = New Frm_Cadastro_Conjunto_Eletrico(Parameters_Forms)
            Case GetType(Frm_Cadastro_Area_Atuacao).Name : Form_Define = New Frm_Cadastro_Area_Atuacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Subestacao).Name : Form_Define = New Frm_Cadastro_Subestacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Barramento).Name : Form_Define = New Frm_Cadastro_Barramento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Alimentador).Name : Form_Define = New Frm_Cadastro_Alimentador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Grupo_Estruturas).Name : Form_Define = New Frm_Cadastro_Pn_Grupo_Estruturas(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Subgrupo_Estruturas).Name : Form_Define = New Frm_Cadastro_Pn_Subgrupo_Estruturas(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Estruturas).Name : Form_Define = New Frm_Cadastro_Pn_Estruturas(Parameters_Forms)
            Case GetType(Frm_Cadastro_Empresa_Usuo_Mutuo).Name : Form_Define = New Frm_Cadastro_Empresa_Usuo_Mutuo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Estrutura_Material).Name : Form_Define = New Frm_Cadastro_Pn_Estrutura_Material(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Unidade_Material).Name : Form_Define = New Frm_Cadastro_Pn_Unidade_Material(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Grupo_Material).Name : Form_Define = New Frm_Cadastro_Pn_Grupo_Material(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Estruturas_Mat).Name : Form_Define = New Frm_Cadastro_Pn_Estruturas_Mat(Parameters_Forms)
            Case GetType(Frm_Cadastro_Regiao).Name : Form_Define = New Frm_Cadastro_Regiao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Proprietario).Name : Form_Define = New Frm_Cadastro_Proprietario(Parameters_Forms)
            Case GetType(Frm_Cadastro_Distribuidora).Name : Form_Define = New Frm_Cadastro_Distribuidora(Parameters_Forms)
            Case GetType(Frm_Cadastro_Relacao_Corrente).Name : Form_Define = New Frm_Cadastro_Relacao_Corrente(Parameters_Forms)
            Case GetType(Frm_Cadastro_Relacao_Potencia).Name : Form_Define = New Frm_Cadastro_Relacao_Potencia(Parameters_Forms)
            Case GetType(Frm_Cadastro_Relacao_Transformacao).Name : Form_Define = New Frm_Cadastro_Relacao_Transformacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Interrupcao_Assimetrica).Name : Form_Define = New Frm_Cadastro_Interrupcao_Assimetrica(Parameters_Forms)
            Case GetType(Frm_Cadastro_Empresa_Terceirizada).Name : Form_Define = New Frm_Cadastro_Empresa_Terceirizada(Parameters_Forms)
            Case GetType(Frm_Cadastro_Fabricante).Name : Form_Define = New Frm_Cadastro_Fabricante(Parameters_Forms)
            Case GetType(Frm_Cadastro_Grandeza_Medida_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Grandeza_Medida_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Modulo_Corte_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Modulo_Corte_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Modulo_Display_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Modulo_Display_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Faixa_Tensao).Name : Form_Define = New Frm_Cadastro_Faixa_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Perdas_Trafo).Name : Form_Define = New Frm_Cadastro_Perdas_Trafo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Ponto_Iluminacao).Name : Form_Define = New Frm_Cadastro_Ponto_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Estrutura_Tipo).Name : Form_Define = New Frm_Cadastro_Estrutura_Tipo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Estrutura_Material).Name : Form_Define = New Frm_Cadastro_Estrutura_Material(Parameters_Forms)
            Case GetType(Frm_Cadastro_Estrutura_Altura).Name : Form_Define = New Frm_Cadastro_Estrutura_Altura(Parameters_Forms)
            Case GetType(Frm_Cadastro_Estrutura_Esforco).Name : Form_Define = New Frm_Cadastro_Estrutura_Esforco(Parameters_Forms)
            Case GetType(Frm_Cadastro_Caracteristica).Name : Form_Define = New Frm_Cadastro_Caracteristica(Parameters_Forms)
            Case GetType(Frm_Cadastro_Ponto_Notavel).Name : Form_Define = New Frm_Cadastro_Ponto_Notavel(Parameters_Forms)
            Case GetType(Frm_Cadastro_Ponto_Notavel_Estruturas).Name : Form_Define = New Frm_Cadastro_Ponto_Notavel_Estruturas(Parameters_Forms)
            Case GetType(Frm_Cadastro_Ponto_Notavel_Protecoes).Name : Form_Define = New Frm_Cadastro_Ponto_Notavel_Protecoes(Parameters_Forms)
            Case GetType(Frm_Cadastro_Ponto_Notavel_Usuo_Mutuo).Name : Form_Define = New Frm_Cadastro_Ponto_Notavel_Usuo_Mutuo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Estrutura_Protecao).Name : Form_Define = New Frm_Cadastro_Pn_Estrutura_Protecao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Pn_Estrutura_Estais).Name : Form_Define = New Frm_Cadastro_Pn_Estrutura_Estais(Parameters_Forms)
            Case GetType(Frm_Cadastro_Condutor_Geometria).Name : Form_Define = New Frm_Cadastro_Condutor_Geometria(Parameters_Forms)
            Case GetType(Frm_Cadastro_Condutor_Formacao).Name : Form_Define = New Frm_Cadastro_Condutor_Formacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Condutor_Material).Name : Form_Define = New Frm_Cadastro_Condutor_Material(Parameters_Forms)
            Case GetType(Frm_Cadastro_Condutor_Bitola).Name : Form_Define = New Frm_Cadastro_Condutor_Bitola(Parameters_Forms)
            Case GetType(Frm_Cadastro_Condutor_Isolacao).Name : Form_Define = New Frm_Cadastro_Condutor_Isolacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Ramal_Ligacao).Name : Form_Define = New Frm_Cadastro_Ramal_Ligacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Segmento_Condutor).Name : Form_Define = New Frm_Cadastro_Segmento_Condutor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Segmento_Condutor_Iso).Name : Form_Define = New Frm_Cadastro_Segmento_Condutor_Iso(Parameters_Forms)
            Case GetType(Frm_Cadastro_Segmento_Media_Tensao).Name : Form_Define = New Frm_Cadastro_Segmento_Media_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Segmento_Baixa_Tensao).Name : Form_Define = New Frm_Cadastro_Segmento_Baixa_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Un_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Un_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Un_Consumidor).Name : Form_Define = New Frm_Cadastro_Un_Consumidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Un_Regulador).Name : Form_Define = New Frm_Cadastro_Un_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Un_Seccionador).Name : Form_Define = New Frm_Cadastro_Un_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Un_Transformador).Name : Form_Define = New Frm_Cadastro_Un_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Conjunto_Medicao).Name : Form_Define = New Frm_Cadastro_Conjunto_Medicao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Eq_Transformador).Name : Form_Define = New Frm_Cadastro_Eq_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Eq_Seccionador).Name : Form_Define = New Frm_Cadastro_Eq_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Eq_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Eq_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Eq_Regulador).Name : Form_Define = New Frm_Cadastro_Eq_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Subestacao).Name : Form_Define = New Frm_Cadastro_Situacao_Subestacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Barramento).Name : Form_Define = New Frm_Cadastro_Situacao_Barramento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Alimentador).Name : Form_Define = New Frm_Cadastro_Situacao_Alimentador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Conjunto_Medicao).Name : Form_Define = New Frm_Cadastro_Situacao_Conjunto_Medicao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Ponto_Notavel).Name : Form_Define = New Frm_Cadastro_Situacao_Ponto_Notavel(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Un_Transformador).Name : Form_Define = New Frm_Cadastro_Situacao_Un_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Un_Seccionador).Name : Form_Define = New Frm_Cadastro_Situacao_Un_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Un_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Situacao_Un_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Un_Regulador).Name : Form_Define = New Frm_Cadastro_Situacao_Un_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Eq_Transformador).Name : Form_Define = New Frm_Cadastro_Situacao_Eq_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Eq_Seccionador).Name : Form_Define = New Frm_Cadastro_Situacao_Eq_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Eq_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Situacao_Eq_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Eq_Regulador).Name : Form_Define = New Frm_Cadastro_Situacao_Eq_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Situacao_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Un_Consumidor).Name : Form_Define = New Frm_Cadastro_Situacao_Un_Consumidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Ponto_Iluminacao).Name : Form_Define = New Frm_Cadastro_Situacao_Ponto_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Projeto).Name : Form_Define = New Frm_Cadastro_Situacao_Projeto(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Ramal_Ligacao).Name : Form_Define = New Frm_Cadastro_Situacao_Ramal_Ligacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Segmento_Baixa_Tensao).Name : Form_Define = New Frm_Cadastro_Situacao_Segmento_Baixa_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Situacao_Segmento_Media_Tensao).Name : Form_Define = New Frm_Cadastro_Situacao_Segmento_Media_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Eq_Transformador).Name : Form_Define = New Frm_Cadastro_Posicao_Eq_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Conjunto_Medicao).Name : Form_Define = New Frm_Cadastro_Posicao_Conjunto_Medicao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Eq_Seccionador).Name : Form_Define = New Frm_Cadastro_Posicao_Eq_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Eq_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Posicao_Eq_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Eq_Regulador).Name : Form_Define = New Frm_Cadastro_Posicao_Eq_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Un_Consumidor).Name : Form_Define = New Frm_Cadastro_Posicao_Un_Consumidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Posicao_Ponto_Iluminacao).Name : Form_Define = New Frm_Cadastro_Posicao_Ponto_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Barramento).Name : Form_Define = New Frm_Cadastro_Tipo_Barramento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Bitola_Condutor).Name : Form_Define = New Frm_Cadastro_Tipo_Bitola_Condutor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Braco_Luminaria).Name : Form_Define = New Frm_Cadastro_Tipo_Braco_Luminaria(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Bypass).Name : Form_Define = New Frm_Cadastro_Tipo_Bypass(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Capacidade_Elo_Fusivel).Name : Form_Define = New Frm_Cadastro_Tipo_Capacidade_Elo_Fusivel(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Capacidade_Interrupcao).Name : Form_Define = New Frm_Cadastro_Tipo_Capacidade_Interrupcao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Classe).Name : Form_Define = New Frm_Cadastro_Tipo_Classe(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Classe_Sub).Name : Form_Define = New Frm_Cadastro_Tipo_Classe_Sub(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Classe_Tensao).Name : Form_Define = New Frm_Cadastro_Tipo_Classe_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Classe_Exatidao).Name : Form_Define = New Frm_Cadastro_Tipo_Classe_Exatidao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Tipo_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Composicao_Isoladores).Name : Form_Define = New Frm_Cadastro_Tipo_Composicao_Isoladores(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Tipo_Comunicacao_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Configuracao_Circuito).Name : Form_Define = New Frm_Cadastro_Tipo_Configuracao_Circuito(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Conjunto_Isoladores).Name : Form_Define = New Frm_Cadastro_Tipo_Conjunto_Isoladores(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Conjunto_Medicao).Name : Form_Define = New Frm_Cadastro_Tipo_Conjunto_Medicao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Controle).Name : Form_Define = New Frm_Cadastro_Tipo_Controle(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Controle_Iluminacao).Name : Form_Define = New Frm_Cadastro_Tipo_Controle_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Corrente).Name : Form_Define = New Frm_Cadastro_Tipo_Corrente(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Disjuntor).Name : Form_Define = New Frm_Cadastro_Tipo_Disjuntor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Medidor).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Medidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Movimento).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Movimento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Partida_Iluminacao).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Partida_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Regulador).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Seccionador).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Eq_Transformador).Name : Form_Define = New Frm_Cadastro_Tipo_Eq_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Fase_Conexao).Name : Form_Define = New Frm_Cadastro_Tipo_Fase_Conexao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Fases_Polos).Name : Form_Define = New Frm_Cadastro_Tipo_Fases_Polos(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Funcao_Alimentador).Name : Form_Define = New Frm_Cadastro_Tipo_Funcao_Alimentador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Grupo_Tarifario).Name : Form_Define = New Frm_Cadastro_Tipo_Grupo_Tarifario(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Grupo_Tensao).Name : Form_Define = New Frm_Cadastro_Tipo_Grupo_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Instalacao_Eq_Transformador).Name : Form_Define = New Frm_Cadastro_Tipo_Instalacao_Eq_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Instalacao).Name : Form_Define = New Frm_Cadastro_Tipo_Instalacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Isolacao_Barramento).Name : Form_Define = New Frm_Cadastro_Tipo_Isolacao_Barramento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Jumper_Segmento).Name : Form_Define = New Frm_Cadastro_Tipo_Jumper_Segmento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Lampada).Name : Form_Define = New Frm_Cadastro_Tipo_Lampada(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Laudo).Name : Form_Define = New Frm_Cadastro_Tipo_Laudo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Laudo_Destino).Name : Form_Define = New Frm_Cadastro_Tipo_Laudo_Destino(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Laudo_Origem).Name : Form_Define = New Frm_Cadastro_Tipo_Laudo_Origem(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Interna).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Interna(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Interna_Transformador).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Interna_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Nucleo).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Nucleo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Regulador).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Transformador).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ligacao_Ventilacao).Name : Form_Define = New Frm_Cadastro_Tipo_Ligacao_Ventilacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Local_Eq_Seccionador).Name : Form_Define = New Frm_Cadastro_Tipo_Local_Eq_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Local_Instalacao).Name : Form_Define = New Frm_Cadastro_Tipo_Local_Instalacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Luminaria).Name : Form_Define = New Frm_Cadastro_Tipo_Luminaria(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Material_Barramento).Name : Form_Define = New Frm_Cadastro_Tipo_Material_Barramento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Material_Isoladores).Name : Form_Define = New Frm_Cadastro_Tipo_Material_Isoladores(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Meio_Isolante).Name : Form_Define = New Frm_Cadastro_Tipo_Meio_Isolante(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Motivo_Movimento).Name : Form_Define = New Frm_Cadastro_Tipo_Motivo_Movimento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Natureza_Segmento).Name : Form_Define = New Frm_Cadastro_Tipo_Natureza_Segmento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Operacao_Regulador).Name : Form_Define = New Frm_Cadastro_Tipo_Operacao_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Padrao_Medicao).Name : Form_Define = New Frm_Cadastro_Tipo_Padrao_Medicao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Patrimonio).Name : Form_Define = New Frm_Cadastro_Tipo_Patrimonio(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Pessoa).Name : Form_Define = New Frm_Cadastro_Tipo_Pessoa(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Pnt_Causas).Name : Form_Define = New Frm_Cadastro_Tipo_Pnt_Causas(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Pnt_Movimento).Name : Form_Define = New Frm_Cadastro_Tipo_Pnt_Movimento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Pnt_Mov_Clas).Name : Form_Define = New Frm_Cadastro_Tipo_Pnt_Mov_Clas(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Ponto_Notavel).Name : Form_Define = New Frm_Cadastro_Tipo_Ponto_Notavel(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Posicao_Estado_Operacao).Name : Form_Define = New Frm_Cadastro_Tipo_Posicao_Estado_Operacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Posicao_Normal_Operacao).Name : Form_Define = New Frm_Cadastro_Tipo_Posicao_Normal_Operacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Posto_Horario).Name : Form_Define = New Frm_Cadastro_Tipo_Posto_Horario(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Posto_Transformacao).Name : Form_Define = New Frm_Cadastro_Tipo_Posto_Transformacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Potencia_Aparente).Name : Form_Define = New Frm_Cadastro_Tipo_Potencia_Aparente(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Potencia_Iluminacao).Name : Form_Define = New Frm_Cadastro_Tipo_Potencia_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Potencia_Reativa).Name : Form_Define = New Frm_Cadastro_Tipo_Potencia_Reativa(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Prj_Movto_Item).Name : Form_Define = New Frm_Cadastro_Tipo_Prj_Movto_Item(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Protecao).Name : Form_Define = New Frm_Cadastro_Tipo_Protecao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Resistencia_Regulatoria).Name : Form_Define = New Frm_Cadastro_Tipo_Resistencia_Regulatoria(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Seccionador).Name : Form_Define = New Frm_Cadastro_Tipo_Seccionador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Subestacao).Name : Form_Define = New Frm_Cadastro_Tipo_Subestacao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Condutor).Name : Form_Define = New Frm_Cadastro_Tipo_Condutor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Tap).Name : Form_Define = New Frm_Cadastro_Tipo_Tap(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Temporizador_Regulador).Name : Form_Define = New Frm_Cadastro_Tipo_Temporizador_Regulador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Tensao).Name : Form_Define = New Frm_Cadastro_Tipo_Tensao(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Transformador).Name : Form_Define = New Frm_Cadastro_Tipo_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Trecho_Segmento).Name : Form_Define = New Frm_Cadastro_Tipo_Trecho_Segmento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Unidade).Name : Form_Define = New Frm_Cadastro_Tipo_Unidade(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Unidade_Consumidor).Name : Form_Define = New Frm_Cadastro_Tipo_Unidade_Consumidor(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Unidade_Grupo).Name : Form_Define = New Frm_Cadastro_Tipo_Unidade_Grupo(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Unidade_Transformador).Name : Form_Define = New Frm_Cadastro_Tipo_Unidade_Transformador(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Vip).Name : Form_Define = New Frm_Cadastro_Tipo_Vip(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Custos).Name : Form_Define = New Frm_Cadastro_Tipo_Custos(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Projeto).Name : Form_Define = New Frm_Cadastro_Tipo_Projeto(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Item_Projeto).Name : Form_Define = New Frm_Cadastro_Tipo_Item_Projeto(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Classe_Projeto).Name : Form_Define = New Frm_Cadastro_Tipo_Classe_Projeto(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Sistema_Atendimento).Name : Form_Define = New Frm_Cadastro_Tipo_Sistema_Atendimento(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Unc_Movimento).Name : Form_Define = New Frm_Cadastro_Tipo_Unc_Movimento(Parameters_Forms)
            ' Worked example: Get_Form_Name yields "Frm_Cadastro_Tipo_Situacao_Dmv". Call_Form
            ' first tries "Frm_Cadastro_Tipo_Situacao", which has no case and gives Nothing.
            ' Because the two names differ, it retries with the full name and matches here. The
            ' next case is reached the same way.
            Case GetType(Frm_Cadastro_Tipo_Situacao_Dmv).Name : Form_Define = New Frm_Cadastro_Tipo_Situacao_Dmv(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Estorno_Dmv).Name : Form_Define = New Frm_Cadastro_Tipo_Estorno_Dmv(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Rele).Name : Form_Define = New Frm_Cadastro_Tipo_Rele(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Controle_Rele).Name : Form_Define = New Frm_Cadastro_Tipo_Controle_Rele(Parameters_Forms)
            Case GetType(Frm_Cadastro_Tipo_Potencia_Rele).Name : Form_Define = New Frm_Cadastro_Tipo_Potencia_Rele(Parameters_Forms)

            '--- Lista --- 
            Case GetType(Frm_Lista_Alimentador).Name : Form_Define = New Frm_Lista_Alimentador(Parameters_Forms)
            Case GetType(Frm_Lista_Barramento).Name : Form_Define = New Frm_Lista_Barramento(Parameters_Forms)
            Case GetType(Frm_Lista_Eq_Compensador_Reativo).Name : Form_Define = New Frm_Lista_Eq_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Lista_Eq_Regulador).Name : Form_Define = New Frm_Lista_Eq_Regulador(Parameters_Forms)
            Case GetType(Frm_Lista_Eq_Seccionador).Name : Form_Define = New Frm_Lista_Eq_Seccionador(Parameters_Forms)
            Case GetType(Frm_Lista_Eq_Transformador).Name : Form_Define = New Frm_Lista_Eq_Transformador(Parameters_Forms)
            Case GetType(Frm_Lista_Ponto_Iluminacao).Name : Form_Define = New Frm_Lista_Ponto_Iluminacao(Parameters_Forms)
            Case GetType(Frm_Lista_Ponto_Notavel).Name : Form_Define = New Frm_Lista_Ponto_Notavel(Parameters_Forms)
            Case GetType(Frm_Lista_Ponto_Notavel_Usuo_Mutuo).Name : Form_Define = New Frm_Lista_Ponto_Notavel_Usuo_Mutuo(Parameters_Forms)
            Case GetType(Frm_Lista_Ramal_Ligacao).Name : Form_Define = New Frm_Lista_Ramal_Ligacao(Parameters_Forms)
            Case GetType(Frm_Lista_Segmento_Baixa_Tensao).Name : Form_Define = New Frm_Lista_Segmento_Baixa_Tensao(Parameters_Forms)
            Case GetType(Frm_Lista_Segmento_Media_Tensao).Name : Form_Define = New Frm_Lista_Segmento_Media_Tensao(Parameters_Forms)
            Case GetType(Frm_Lista_Un_Compensador_Reativo).Name : Form_Define = New Frm_Lista_Un_Compensador_Reativo(Parameters_Forms)
            Case GetType(Frm_Lista_Un_Consumidor).Name : Form_Define = New Frm_Lista_Un_Consumidor(Parameters_Forms)
            Case GetType(Frm_Lista_Un_Regulador).Name : Form_Define = New Frm_Lista_Un_Regulador(Parameters_Forms)
            Case GetType(Frm_Lista_Un_Seccionador).Name : Form_Define = New Frm_Lista_Un_Seccionador(Parameters_Forms)
            Case GetType(Frm_Lista_Un_Transformador).Name : Form_Define = New Frm_Lista_Un_Transformador(Parameters_Forms)

            '--- Projeto --- 
            Case GetType(Frm_Cadastro_Prj).Name : Form_Define = New Frm_Cadastro_Prj(Parameters_Forms)
            ' This key is a string literal, not a type name, so it is tied to no class and does
            ' not follow a rename. It lets a name built as "Frm_Cadastro_Projeto" open
            ' Frm_Cadastro_Prj.
            Case "Frm_Cadastro_Projeto" : Form_Define = New Frm_Cadastro_Prj(Parameters_Forms)
            ' This literal key's text differs from the class it creates, Frm_Cadastro_Projeto_Itc.
            ' The lookup only compares strings, so the built name must be exactly
            ' "Frm_Cadastro_Projeto_Ite".
            Case "Frm_Cadastro_Projeto_Ite" : Form_Define = New Frm_Cadastro_Projeto_Itc(Parameters_Forms)
            Case GetType(Frm_Cadastro_Projeto_Est).Name : Form_Define = New Frm_Cadastro_Projeto_Est(Parameters_Forms)

            '--- Cadastro --- 
            Case GetType(Frm_Cadastro_Clientes_Pendentes).Name : Form_Define = New Frm_Cadastro_Clientes_Pendentes(Parameters_Forms)

            '--- Movimento---                               
            Case GetType(Frm_Movimento_Controle_Dmv).Name : Form_Define = New Frm_Movimento_Controle_Dmv(Parameters_Forms)
            ' This Frm_Cadastro_ name sits among the Movimento cases. Names from Call_Form_Mov
            ' always start with "Frm_Movimento_", so only Call_Form, or the grid helper that goes
            ' through it, can produce a name that matches this case.
            Case GetType(Frm_Cadastro_Laudo).Name : Form_Define = New Frm_Cadastro_Laudo(Parameters_Forms)
            Case GetType(Frm_Movimento_Ponto_Notavel_Dmv).Name : Form_Define = New Frm_Movimento_Ponto_Notavel_Dmv(Parameters_Forms)
            Case GetType(Frm_Movimento_Segmento_Baixa_Tensao_Dmv).Name : Form_Define = New Frm_Movimento_Segmento_Baixa_Tensao_Dmv(Parameters_Forms)
            Case GetType(Frm_Movimento_Segmento_Media_Tensao_Dmv).Name : Form_Define = New Frm_Movimento_Segmento_Media_Tensao_Dmv(Parameters_Forms)
            Case GetType(Frm_Movimento_Eq_Transformador_Dmv).Name : Form_Define = New Frm_Movimento_Eq_Transformador_Dmv(Parameters_Forms)
            Case GetType(Frm_Movimento_Eq_Seccionador_Dmv).Name : Form_Define = New Frm_Movimento_Eq_Seccionador_Dmv(Parameters_Forms)

            ' Any name not listed above falls here. Setting Nothing tells each caller to show
            ' nothing, and in Call_Form it is also what triggers the "_Dmv" retry.
            Case Else
                Form_Define = Nothing

        End Select


    End Sub

    ''' <summary>
    ''' Builds the Frm_Cadastro_ candidate name from the sender's Name. sender is typed Object, so
    ''' sender.Name is resolved by late binding and throws at run time if the object has no Name
    ''' member. The result is returned as Object, although it is always a String.
    ''' </summary>
    Private Function Get_Form_Name(ByRef sender As Object, Parameters_Forms As Call_Forms) As Object

        ' REMOVE _Frm_ DO NOME DO OBJETO E CONTROI O NOME DO FORMULARIO
        Dim _New_Form_Name As String = Normalize_Table_Name(sender.Name.ToString).ToLower

        ' ToLower on the line above makes the text handed to Get_First_ToUpper all lower case, so
        ' any capitals after the prefix come only from Get_First_ToUpper.
        Dim _Form_Name As String = "Frm_Cadastro_" & Get_First_ToUpper(_New_Form_Name)

        ' Rule_Alias is optional: Nothing or a whitespace-only value skips the removal. The
        ' Nothing test comes first because Trim on Nothing would throw.
        If Not IsNothing(Parameters_Forms.Rule_Alias) Then
            If Parameters_Forms.Rule_Alias.Trim.Length > 0 Then
                ' String.Replace is ordinal and case-sensitive and removes every occurrence of
                ' Rule_Alias anywhere in the name, the prefix included. Example: with Rule_Alias
                ' "_Dmv", "Frm_Cadastro_Ponto_Notavel_Dmv" becomes "Frm_Cadastro_Ponto_Notavel".
                _Form_Name = _Form_Name.Replace(Parameters_Forms.Rule_Alias, "")
            End If
        End If

        ' Call_Form strips "_Dmv" again from this result, so both removals can apply to one name.
        Return _Form_Name

    End Function

    ''' <summary>
    ''' Builds the Frm_Lista_ candidate name for Call_Form_List, with the same normalization as
    ''' Get_Form_Name but no Rule_Alias removal.
    ''' </summary>
    Private Function Get_Form_List_Name(ByRef sender As Object) As Object

        ' REMOVE _Frm_ DO NOME DO OBJETO E CONTROI O NOME DO FORMULARIO
        Dim _New_Form_Name As String = Normalize_Table_Name(sender.Name.ToString).ToLower

        Return "Frm_Lista_" & Get_First_ToUpper(_New_Form_Name)

    End Function
    ''' <summary>
    ''' Builds the Frm_Movimento_ candidate name for Call_Form_Mov the same way, again without
    ''' Rule_Alias removal. Call_Form_Mov passes this text to Define_Form unchanged, so whatever
    ''' suffix the normalized name carries stays in place.
    ''' </summary>
    Private Function Get_Form_Mov_Name(ByRef sender As Object) As Object

        ' REMOVE _Frm_ DO NOME DO OBJETO E CONTROI O NOME DO FORMULARIO
        Dim _New_Form_Name As String = Normalize_Table_Name(sender.Name.ToString).ToLower

        Return "Frm_Movimento_" & Get_First_ToUpper(_New_Form_Name)

    End Function
    ''' <summary>
    ''' Handles a double-click on a grid by opening the Frm_Cadastro_ form for the selected row's
    ''' id. sender is late-bound and must provide Rows, SelectedRows and a cell named "id", as a
    ''' DataGridView does. The grid's own Name picks the form through Get_Form_Name. Criterio_Owner
    ''' is passed ByVal, so filling it in here does not change the caller's string.
    ''' </summary>
    Public Sub Call_Form_Sub_Tables_DataGridVIew_DoubleClick(ByVal sender As Object, ByRef Form_Owner As Form, ByVal Criterio_Owner As String)

        ' The new Call_Forms gets only Id and Criterion_Owner set here. Every other member,
        ' including Rule_Alias and Method_Add_Form_List read by Call_Form, keeps the value a new
        ' instance starts with.
        Dim Par As New Call_Forms

        With sender
            ' Both checks are needed: an empty grid, or one with rows but no selection, does
            ' nothing, and SelectedRows(0) is only read once a selection exists.
            If .Rows.Count > 0 Then
                If .SelectedRows.Count > 0 Then
                    ' A criterion supplied by the caller is kept as it is; only a blank one is
                    ' replaced by a filter on the selected row's id.
                    If Criterio_Owner.Trim.Length = 0 Then
                        ' The id cell text is used when IsNumeric accepts it, and 0 otherwise.
                        ' Example: cell text "42" gives "`id` = 42", while "abc" gives "`id` = 0".
                        ' The column name is wrapped in backticks inside the criterion text.
                        Criterio_Owner = "`id` = " & Convert.ToDouble(IIf(IsNumeric(.SelectedRows(0).Cells("id").Value.ToString), .SelectedRows(0).Cells("id").Value.ToString, 0))
                    End If

                    ' Same conversion as above, repeated so Par.Id is set even when the caller
                    ' supplied its own criterion. In that case Par.Id and the criterion are
                    ' independent and need not refer to the same row.
                    Par.Id = Convert.ToDouble(IIf(IsNumeric(.SelectedRows(0).Cells("id").Value.ToString), .SelectedRows(0).Cells("id").Value.ToString, 0))
                    Par.Criterion_Owner = Criterio_Owner

                    ' The grid itself is passed as sender, so the form is chosen by the grid's
                    ' Name, not the owner's.
                    Call_Form(Form_Owner, sender, Par)

                End If

            End If
        End With


    End Sub

    ''' <summary>
    ''' Reports whether Form_Owner's Name property equals the type name of
    ''' Frm_Cadastro_Clientes_Pendentes. The Select Case is inverted: the constant is the test
    ''' expression and the owner's Name is the single case. It compares the Name property, not the
    ''' runtime type, so a form whose Name differs from its class name is not recognized, and any
    ''' form given that Name is.
    ''' </summary>
    Public Function Is_Form_Owner_Clients_Pending(ByRef Form_Owner As Form) As Boolean

        Select Case GetType(Frm_Cadastro_Clientes_Pendentes).Name
            Case Form_Owner.Name
                Is_Form_Owner_Clients_Pending = True
            Case Else
                Is_Form_Owner_Clients_Pending = False
        End Select

    End Function

End Module
