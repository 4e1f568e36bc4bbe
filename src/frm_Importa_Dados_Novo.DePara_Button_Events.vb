' Each mapping button on the import form is wired to a handler that opens a conversion window for
' one lookup table. Almost every handler goes through Load_Converte_Tabelas. That method turns the
' clicked button's name into a key, asks ModConversao for the matching query, and shows
' frm_Converte_Tabelas owned by this form. Handlers pass either an empty table name or one of the
' shared istrTabela_ constants, so several buttons can point at the same target table while
' keeping their own keys. The street-name button opens its own form instead. The start button
' clears the error box and hands the progress controls to Importa_Na_Sequencia. Seta_Avisos puts
' messages into a text box, newest first.
Imports Falcon_Dic.Clas_Pad_Pesq
Imports Falcon_Sup
Imports Falcon_Sys

Partial Public Class frm_Importa_Dados_Novo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts pMensagem at the top of the box and pushes any earlier text below it, so the newest
    ''' message is always first. For example, with the box holding "A" and pMensagem "B", the result
    ''' is "B", a line break, then "A". If the box is blank or only whitespace, the message replaces
    ''' it with no line break, and the old whitespace is dropped.
    ''' </summary>
    Private Sub Seta_Avisos(ByRef txt_avisos As TextBox, pMensagem As String)
        With (txt_avisos)
            ' IIf evaluates both branches before choosing one. That is harmless here because both
            ' branches are plain strings; only the Trim test decides whether the old text is kept.
            .Text = pMensagem & IIf(.Text.Trim() <> "", Environment.NewLine & .Text, "")
            ' Refresh repaints the box at once, so the message appears even while the UI thread is
            ' still busy with work that would otherwise hold back the normal paint.
            .Refresh()
        End With
    End Sub

    ''NOVO FORM DE CONVERSÂO DE TABELAS 
    Private Sub Load_Converte_Tabelas(sender As Object, tabela As String)
        'OBJETIVO: Criação de uma tela genérica para todos os de-paras das tabelas.

        Dim lstr_Arquivo As String = sender.Name.ToString.Replace("btn_DePara_", "")

        ' The key is the clicked button's name with the "btn_DePara_" prefix removed; for example,
        ' btn_DePara_Tipo_Unidade yields "Tipo_Unidade". Because of this, renaming a button in the
        ' designer changes the key passed to both Get_Query_Converte_Tabelas and the new form. The
        ' sender must expose a Name property, since it is read late-bound from an Object. The
        ' tabela argument goes through unchanged to both calls.
        Dim lfrm_Converte_Tabelas As New frm_Converte_Tabelas(lstr_Arquivo, ModConversao.Get_Query_Converte_Tabelas(lstr_Arquivo, tabela), tabela)

        ' Show(Me) opens the window modeless with this form as owner, so the handler returns at
        ' once. Each click creates a new instance, so several conversion windows can be open
        ' together.
        lfrm_Converte_Tabelas.Show(Me)
    End Sub

    ''' <summary>
    ''' Handlers passing an empty table name rely only on the key taken from their own button name.
    ''' How that empty value is treated is decided by Get_Query_Converte_Tabelas and
    ''' frm_Converte_Tabelas.
    ''' </summary>
    Private Sub btn_DePara_Estrutura_Tipo_Click(sender As Object, e As EventArgs) Handles btn_DePara_Estrutura_Tipo.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Estrutura_Material_Click(sender As Object, e As EventArgs) Handles btn_DePara_Estrutura_Material.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Estrutura_Altura_Click(sender As Object, e As EventArgs) Handles btn_DePara_Estrutura_Altura.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Estrutura_Esforco_Click(sender As Object, e As EventArgs) Handles btn_DePara_Estrutura_Esforco.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Tipo_Ponto_Notavel_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Ponto_Notavel.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Condutor_Geometria_Click(sender As Object, e As EventArgs) Handles btn_DePara_Condutor_Geometria.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Condutor_Formacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Condutor_Formacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Condutor_Isolacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Condutor_Isolacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Condutor_Material_Click(sender As Object, e As EventArgs) Handles btn_DePara_Condutor_Material.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' The phase and neutral gauge buttons both pass istrTabela_Condutor_Bitola. They still get
    ''' different keys from their names, so two mappings refer to the same gauge table.
    ''' </summary>
    Private Sub btn_DePara_Condutor_Bitola_Fase_Click(sender As Object, e As EventArgs) Handles btn_DePara_Condutor_Bitola_Fase.Click
        Load_Converte_Tabelas(sender, istrTabela_Condutor_Bitola)
    End Sub

    ''' <summary>
    ''' Shares istrTabela_Condutor_Bitola with the phase gauge handler; only the key taken from the
    ''' button name differs.
    ''' </summary>
    Private Sub btn_DePara_Condutor_Bitola_Neutro_Click(sender As Object, e As EventArgs) Handles btn_DePara_Condutor_Bitola_Neutro.Click
        Load_Converte_Tabelas(sender, istrTabela_Condutor_Bitola)
    End Sub

    Private Sub btn_DePara_Tipo_Bypass_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Bypass.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Jumper_Segmento_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Jumper_Segmento.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Natureza_Segmento_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Natureza_Segmento.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Trecho_Segmento_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Trecho_Segmento.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Capacidade_Elo_Fusivel_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Capacidade_Elo_Fusivel.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Meio_Isolante_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Meio_Isolante.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Unidade_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Unidade.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Classe_Tensao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Classe_Tensao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Corrente_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Corrente.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Fase_Conexao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Fase_Conexao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Passes istrTabela_Tipo_Fase_Conexao, while btn_DePara_Tipo_Fase_Conexao itself passes an
    ''' empty name. This mapping therefore points at the phase-connection table under its own key.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Fase_SMediaTensao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Fase_SMediaTensao.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Fase_Conexao)
    End Sub

    Private Sub btn_DePara_Tipo_Local_Eq_Seccionador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Local_Eq_Seccionador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Eq_Seccionador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Eq_Seccionador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Seccionador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Seccionador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Posicao_Normal_Operacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Posicao_Normal_Operacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Posicao_Estado_Operacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Posicao_Estado_Operacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Controle_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Controle.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Passes istrTabela_Tipo_Classe_Tensao, the same table used by the regulator-unit
    ''' voltage-class button.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Classe_Tensao_Eq_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Classe_Tensao_Eq_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Classe_Tensao)
    End Sub

    ''' <summary>
    ''' Uses istrTabela_Relacao_Corrente, which is shared with the primary and secondary
    ''' current-ratio regulator buttons.
    ''' </summary>
    Private Sub btn_DePara_Relacao_Corrente_Eq_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Relacao_Corrente_Eq_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Relacao_Corrente)
    End Sub

    ''' <summary>
    ''' Uses istrTabela_Tipo_Potencia_Aparente, which is also passed by the transformer loss-power
    ''' and transformer apparent-power buttons.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Potencia_Aparente)
    End Sub

    ''' <summary>
    ''' Uses istrTabela_Relacao_Potencia, which is shared with the primary and secondary power-ratio
    ''' regulator buttons.
    ''' </summary>
    Private Sub btn_DePara_Relacao_Potencia_Eq_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Relacao_Potencia_Eq_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Relacao_Potencia)
    End Sub

    Private Sub btn_DePara_Tipo_Classe_Tensao_Un_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Classe_Tensao_Un_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Classe_Tensao)
    End Sub

    ''' <summary>
    ''' Uses istrTabela_Tipo_Tensao; the primary, secondary, consumer and meter voltage buttons pass
    ''' the same constant.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Tensao_Un_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Tensao_Un_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Tensao)
    End Sub

    ''' <summary>
    ''' Uses istrTabela_Tipo_Corrente; the switch and meter current buttons pass the same constant.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Corrente_Un_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Corrente_Un_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Corrente)
    End Sub

    Private Sub btn_DePara_Tipo_Ligacao_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Ligacao_Regulador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Relacao_Corrente_Primario_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Relacao_Corrente_Primario_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Relacao_Corrente)
    End Sub

    Private Sub btn_DePara_Relacao_Corrente_Secundario_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Relacao_Corrente_Secundario_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Relacao_Corrente)
    End Sub

    Private Sub btn_DePara_Relacao_Potencia_Primario_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Relacao_Potencia_Primario_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Relacao_Potencia)
    End Sub

    Private Sub btn_DePara_Relacao_Potencia_Secundario_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Relacao_Potencia_Secundario_Regulador.Click
        Load_Converte_Tabelas(sender, istrTabela_Relacao_Potencia)
    End Sub

    Private Sub btn_DePara_Tipo_Temporizador_Regulador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Temporizador_Regulador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Pn_Unidade_Material_Click(sender As Object, e As EventArgs) Handles btn_DePara_Pn_Unidade_Material.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Pn_Grupo_Material_Click(sender As Object, e As EventArgs) Handles btn_DePara_Pn_Grupo_Material.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Posicao_Eq_Compensador_Reativo_Click(sender As Object, e As EventArgs) Handles btn_DePara_Posicao_Eq_Compensador_Reativo.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Situacao_Eq_Compensador_Reativo_Click(sender As Object, e As EventArgs) Handles btn_DePara_Situacao_Eq_Compensador_Reativo.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    Private Sub btn_DePara_Tipo_Compensador_Reativo_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Compensador_Reativo.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Points the loss-power mapping at the apparent-power table, not at a table of its own.
    ''' </summary>
    Private Sub btn_DePara_Potencia_Perdas_Trafo_Click(sender As Object, e As EventArgs) Handles btn_DePara_Potencia_Perdas_Trafo.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Potencia_Aparente)
    End Sub

    Private Sub btn_DePara_Tipo_Ligacao_Transformador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Ligacao_Transformador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Ligacao_Interna_Transformador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Ligacao_Interna_Transformador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Situacao_Eq_Transformador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Situacao_Eq_Transformador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Posicao_Eq_Transformador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Posicao_Eq_Transformador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Primary and secondary voltage share istrTabela_Tipo_Tensao and are told apart only by their
    ''' keys.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Tensao_Primaria_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Tensao_Primaria.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Tensao)
    End Sub

    Private Sub btn_DePara_Tipo_Tensao_Secundaria_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Tensao_Secundaria.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Tensao)
    End Sub

    Private Sub btn_DePara_Tipo_Unidade_Transformador_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Unidade_Transformador.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Posto_Transformacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Posto_Transformacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Switch current shares istrTabela_Tipo_Corrente with the regulator-unit and meter current
    ''' buttons.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Corrente_Chave_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Corrente_Chave.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Corrente)
    End Sub

    Private Sub btn_DePara_Tipo_Potencia_Aparente_Trafo_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Potencia_Aparente_Trafo.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Potencia_Aparente)
    End Sub

    Private Sub btn_DePara_Tipo_Lampada_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Lampada.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Braco_Luminaria_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Braco_Luminaria.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Controle_Iluminacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Controle_Iluminacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Eq_Partida_Iluminacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Eq_Partida_Iluminacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Potencia_Iluminacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Potencia_Iluminacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Consumer voltage reuses istrTabela_Tipo_Tensao like the transformer and meter voltage
    ''' buttons.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Tensao_Consumidor_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Tensao_Consumidor.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Tensao)
    End Sub

    Private Sub btn_DePara_Tipo_Classe_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Classe.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Classe_Sub_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Classe_Sub.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Grupo_Tarifario_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Grupo_Tarifario.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    ''' <summary>
    ''' Meter current reuses istrTabela_Tipo_Corrente.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Corrente_Medidor_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Corrente_Medidor.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Corrente)
    End Sub

    ''' <summary>
    ''' Meter voltage reuses istrTabela_Tipo_Tensao.
    ''' </summary>
    Private Sub btn_DePara_Tipo_Tensao_Medidor_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Tensao_Medidor.Click
        Load_Converte_Tabelas(sender, istrTabela_Tipo_Tensao)
    End Sub

    ''' <summary>
    ''' Street-name mapping does not go through Load_Converte_Tabelas. It builds no key or query and
    ''' opens frm_Converte_Tabelas's counterpart frm_Converte_Logradouros with its parameterless
    ''' constructor.
    ''' </summary>
    Private Sub btn_DePara_Logradouros_Click(sender As Object, e As EventArgs) Handles btn_DePara_Logradouros.Click

        Dim lfrm_Converte_Logradouros As New frm_Converte_Logradouros
        ' Opens modeless and owned by this form, the same way the generic conversion windows are
        ' shown.
        lfrm_Converte_Logradouros.Show(Me)

    End Sub


    Private Sub btn_DePara_Proprietario_Click(sender As Object, e As EventArgs) Handles btn_DePara_Proprietario.Click
        Load_Converte_Tabelas(sender, "")
    End Sub

    Private Sub btn_DePara_Tipo_Subestacao_Click(sender As Object, e As EventArgs) Handles btn_DePara_Tipo_Subestacao.Click
        Load_Converte_Tabelas(sender, "")
    End Sub
    

    ''' <summary>
    ''' Runs the whole import sequence from one button, reporting into this form's error box and two
    ''' sets of progress bar, percent label and info label.
    ''' </summary>
    Private Sub btn_Inicia_Importacao_Na_Sequencia_Click(sender As Object, e As EventArgs) Handles btn_Inicia_Importacao_Na_Sequencia.Click
        ' Clears the error box before starting, so messages from an earlier run are not mixed with
        ' the new one.
        txt_Erro_Importacao.Clear()
        ' Repaints at once so the emptied box is visible before the import begins its work.
        txt_Erro_Importacao.Refresh()

        ' Passes the error box together with the main progress bar, percent label and info label
        ' (pgb, tsslblPerc, tsslblInfo) and the matching _Update set as a second group.
        Importa_Na_Sequencia(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo, pgb_Update, tsslblPerc_Update, tsslblInfo_Update)
    End Sub
End Class
