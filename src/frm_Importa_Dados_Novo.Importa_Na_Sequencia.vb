' Runs the whole conversion of a source database into the program's tables as one long, gated
' sequence driven by the form's check boxes. First, unless Chk_Secreto is ticked, it checks each
' fixed lookup table for unmapped source values. On the first table with gaps it posts a warning,
' opens that table's mapping screen and stops. Next it runs the Inicia_ step of each ticked
' entity, then per entity the Importa_, Atualiza_, Vincula_ and Valida_ steps, parents before
' children. Two local Booleans are the only shared state: Resultado holds the last step's outcome,
' and once Controla_Import_Tabelas is False no later gated step runs.
Imports System.Data.OleDb
Imports Falcon_Dic
Imports Falcon_Sup.ModMensagens

Imports Falcon_Rel
Imports ADODB

Partial Public Class frm_Importa_Dados_Novo
    Inherits Form

#Region "Funções Específicas"

    ''' <summary>
    ''' Returns False when every gated step succeeded and True when any failed, which is the
    ''' opposite of Resultado at the end, so a caller tests for True to detect errors. The
    ''' Barra_Progresso, Percentural and Informativo controls are handed to the Importa_ steps. The
    ''' three Update_ controls go to the Valida_ and Atualiza_ steps. This method itself undoes
    ''' nothing on failure: steps already run keep their effect, and it only stops running the later
    ''' ones.
    ''' </summary>
    Private Function Importa_Na_Sequencia(ByRef txt_avisos As TextBox, _
                                          ByRef Barra_Progresso As ToolStripProgressBar, _
                                          ByRef Percentural As ToolStripStatusLabel, _
                                          ByRef Informativo As ToolStripStatusLabel, _
                                          ByRef Update_Barra_Progresso As ToolStripProgressBar, _
                                          ByRef Update_Percentural As ToolStripStatusLabel, _
                                          ByRef Update_Informativo As ToolStripStatusLabel) As Boolean
        ' Overwritten by every step whose result is assigned. A False here makes each later "If
        ' Resultado And ..." line skip. On its own, though, it does not stop the "If Not Resultado
        ' And Controla_Import_Tabelas" lines, which still fire until the gate is closed.
        Dim Resultado As Boolean = True                 'controla o andamento da rotina
        ' The gate. It is copied from Resultado only after a failure has been reported, so once it
        ' is False both the step lines and the warning lines below are skipped. Only the first
        ' failure therefore produces a message from this method. Because the gate only turns False
        ' by copying a False Resultado, and no later step can reset Resultado, the final test sees
        ' both flags False.
        Dim Controla_Import_Tabelas As Boolean = True   'controla o andamento da rotina

        'colocada esta linha com a valirável para atualizar status da barra
        Application.DoEvents()

        '---------------------------------------------------------------------
        'converte valores fixos no banco de dados de sua fonte
        '---------------------------------------------------------------------
        If Not Chk_Secreto.Checked Then
            'Distribuidora
            If Resultado And Controla_Import_Tabelas Then
                ' The distributor check runs first and has no mapping screen or warning here. Its
                ' result goes straight into the gate, so a failure skips every later check and
                ' import without a message from this method.
                Resultado = Valida_Distrituibora_Padrao(txt_avisos)
                ' Copying into the gate is harmless on success, because the gate is still True at
                ' this point.
                Controla_Import_Tabelas = Resultado
            End If

            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()

            'tipo ruas
            If Resultado And Controla_Import_Tabelas Then
                ' Street types are the only lookup checked with the Update_ progress controls.
                ' Every table check below passes just the text box and a table name to
                ' Valida_Converte_Tabela.
                Resultado = Valida_Cv_TpLogra_U(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            End If
            ' Fires only while the gate is still open, so this warning appears only when street
            ' types are the first failure. It must stay above the next block, which closes the
            ' gate; swapping them would silence the warning.
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de ruas que não foram mapeadas!")
            End If
            ' Opens the street-type mapping by simulating a click on btn_DePara_Logradouros, then
            ' closes the gate so that the remaining checks and every import are skipped.
            ' PerformClick raises Click only when the button can be selected, so a disabled or
            ' hidden button leaves the user with the warning alone.
            If Not Resultado And Controla_Import_Tabelas Then
                btn_DePara_Logradouros.PerformClick()
                Controla_Import_Tabelas = Resultado
            End If

            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()

            '-------------------------------------------------------------------------------------------------------------
            'tabelas auxiliar previamente
            If Resultado And Controla_Import_Tabelas Then
                ' From here on, every lookup table follows the same three steps: validate by name,
                ' warn if unmapped, then load its mapping screen through its btn_DePara_ button
                ' and close the gate. Worked case: the owner check fails, so the owner warning is
                ' posted, btn_DePara_Proprietario's mapping loads and the gate closes. The
                ' unit-type block and everything after it are then skipped, and the method ends
                ' with "Verifique os erros!".
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Proprietario)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Worded per table, so the user can tell from the text box which table stopped the
                ' run.
                Seta_Avisos(txt_avisos, "Existe proprietário que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' The empty second argument goes with a table validated under its own field name.
                ' Every block that validates a composed or literal name passes a base table name
                ' here instead.
                Load_Converte_Tabelas(btn_DePara_Proprietario, "")
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'tipo unidades
            If Resultado And Controla_Import_Tabelas Then
                ' The order of these blocks decides which unmapped table the user is sent to first
                ' when several have gaps. Owners come before unit types, so owners must be fully
                ' mapped before unit types are even checked.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Unidade)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de unidades que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Loads the unit-type mapping screen. The gate is then closed with the False from
                ' the check, so no other mapping screen opens in the same run.
                Load_Converte_Tabelas(btn_DePara_Tipo_Unidade, "")
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'tipo classe tensão
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the plain voltage-class table. The regulator variants further down
                ' validate suffixed names built from the same istrTabela_Tipo_Classe_Tensao and
                ' have their own mapping buttons.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Classe_Tensao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de classe de tensão que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens only the plain voltage-class mapping. The equipment and unit regulator
                ' voltage classes are mapped separately through their own buttons.
                Load_Converte_Tabelas(btn_DePara_Tipo_Classe_Tensao, "")
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'tipo corrente
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the plain current-type table. The same field is reused later with _Chave,
                ' _medidor and _un_regulador suffixes for three separate mappings.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Corrente)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de corrente que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' The current-type mapping opened here covers only the plain table, not the
                ' suffixed variants.
                Load_Converte_Tabelas(btn_DePara_Tipo_Corrente, "")
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'tipo fase de conexao
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the connection-phase table through its field. The medium-voltage segment
                ' phase later is validated under a literal name and mapped against the base name
                ' tipo_fase_conexao instead.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Fase_Conexao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de fase de conexão que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the connection-phase mapping and ends the run at this table.
                Load_Converte_Tabelas(btn_DePara_Tipo_Fase_Conexao, "")
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'tipo de classe subestação
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the substation type mapping. Substation data itself is imported only much
                ' later, in the third phase, when chk_Importa_Subestacao is ticked.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Subestacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo subestação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Substation-type gaps stop the run before any substation, busbar or feeder
                ' import.
                Load_Converte_Tabelas(btn_DePara_Tipo_Subestacao, "")
                Controla_Import_Tabelas = Resultado
            End If


            'CONSTRUÇÂO CARACTERÍSTICA POSTE
            Application.DoEvents()
            'Estrutura tipo
            If Resultado And Controla_Import_Tabelas Then
                ' The four checks from here cover pole structure type, material, height and
                ' effort, each with its own mapping button. A gap in any one stops the run at that
                ' block.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Estrutura_Tipo)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de estrutura que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the structure-type mapping; the material, height and effort checks are not
                ' reached in this run.
                Load_Converte_Tabelas(btn_DePara_Estrutura_Tipo, "")
                Controla_Import_Tabelas = Resultado
            End If
            ' Each DoEvents between checks lets the form process pending window messages, so the
            ' text box and status bar repaint during the long run. It also lets clicks on the form
            ' be handled while the method is still running.
            Application.DoEvents()
            'Estrutura material
            If Resultado And Controla_Import_Tabelas Then
                ' Structure material is checked only after structure type has passed.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Estrutura_Material)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe estrutura material que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the structure-material mapping; height and effort wait for a later run.
                Load_Converte_Tabelas(btn_DePara_Estrutura_Material, "")
                Controla_Import_Tabelas = Resultado
            End If
            Application.DoEvents()
            'Estrutura altura
            If Resultado And Controla_Import_Tabelas Then
                ' Structure height is checked third of the four structure lookups.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Estrutura_Altura)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe estrutura altura que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the structure-height mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Estrutura_Altura, "")
                Controla_Import_Tabelas = Resultado
            End If
            Application.DoEvents()
            'Estrutura esforço
            If Resultado And Controla_Import_Tabelas Then
                ' Structure effort is the last of the pole structure checks.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Estrutura_Esforco)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe estrutura esforço que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the structure-effort mapping; the notable-point type check below is
                ' skipped.
                Load_Converte_Tabelas(btn_DePara_Estrutura_Esforco, "")
                Controla_Import_Tabelas = Resultado
            End If

            'PONTO NOTÁVEL (APENAS A TABELA TIPO)
            'tipo ponto notável
            Application.DoEvents()
            ' Only the notable-point type table is checked at this stage. The notable points
            ' themselves are handled in the Inicia_ and Importa_ sections under
            ' chk_Importa_Ponto_Notavel.
            If Resultado And Controla_Import_Tabelas Then
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Ponto_Notavel)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de ponto notável que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the notable-point type mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Ponto_Notavel, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo capacidade elo fusível
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the fuse-link capacity lookup under its own field name.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Capacidade_Elo_Fusivel)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de capacidade do elo fusível que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the fuse-link capacity mapping; later checks are skipped.
                Load_Converte_Tabelas(btn_DePara_Tipo_Capacidade_Elo_Fusivel, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo do meio isolante
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the insulating-medium type lookup.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Meio_Isolante)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo do meio isolante que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the insulating-medium mapping and stops the sequence.
                Load_Converte_Tabelas(btn_DePara_Tipo_Meio_Isolante, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo do local do equipamento seccionador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The next three checks cover the location of the sectioning equipment, the
                ' equipment type and the sectioner type, in that order.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Local_Eq_Seccionador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo do local do equipamento seccionador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the sectioner-location mapping; the two sectioner type checks that follow
                ' are not reached.
                Load_Converte_Tabelas(btn_DePara_Tipo_Local_Eq_Seccionador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de equipamento seccionador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Sectioning equipment type is checked only after its location lookup passed.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Eq_Seccionador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de equipamento seccionador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the sectioning-equipment type mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Eq_Seccionador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de seccionador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the sectioner type lookup, the last of the three sectioner checks.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Seccionador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de seccionador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the sectioner-type mapping; the operating-position checks below wait.
                Load_Converte_Tabelas(btn_DePara_Tipo_Seccionador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo posição normal de operação
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The normal operating position and the operating-state position are two separate
                ' lookups, checked in that order.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Posicao_Normal_Operacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe posição normal de operação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the normal-position mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Posicao_Normal_Operacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo posição estado de operação
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the operating-state position, which is reached only when the normal
                ' position passed.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Posicao_Estado_Operacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe posição estado de operação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the operating-state mapping and stops the run.
                Load_Converte_Tabelas(btn_DePara_Tipo_Posicao_Estado_Operacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de controle
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the control-type lookup. The public-lighting control type further down is
                ' a different table with its own button.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Controle)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de controle que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the control-type mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Controle, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de bypass
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the bypass type lookup.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Bypass)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de By-Pass que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the bypass mapping; the conductor checks below are skipped.
                Load_Converte_Tabelas(btn_DePara_Tipo_Bypass, "")
                Controla_Import_Tabelas = Resultado
            End If

            'segmento condutor
            'tipo geometria
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The conductor lookups come next, in this order: geometry, formation, insulation
                ' and material, then phase and neutral gauge.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Condutor_Geometria)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe condutor - geometria que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the conductor-geometry mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Condutor_Geometria, "")
                Controla_Import_Tabelas = Resultado
            End If

            'condutor formação
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Conductor formation is checked after geometry.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Condutor_Formacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe condutor - formação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the conductor-formation mapping and ends the checks for this run.
                Load_Converte_Tabelas(btn_DePara_Condutor_Formacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'condutor isolação
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Conductor insulation is checked third.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Condutor_Isolacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe condutor - isolação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the conductor-insulation mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Condutor_Isolacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'condutor material
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Conductor material is the last plain conductor table before the gauge variants.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Condutor_Material)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe condutor - material que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the conductor-material mapping; the gauge checks are not reached.
                Load_Converte_Tabelas(btn_DePara_Condutor_Material, "")
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'condutor bitola fase
            If Resultado And Controla_Import_Tabelas Then
                ' Phase and neutral gauges are validated as two names built from one gauge table.
                ' Backticks are stripped first so the suffix joins the bare name instead of
                ' following a closing quote, and then _fase is appended. No ToLower is applied
                ' here, so the base name keeps its case.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Condutor_Bitola.Replace("`", "") & "_fase")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe condutor - bitola fase que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' The mapping screen gets the unstripped istrTabela_Condutor_Bitola as its base
                ' table, while validation used the stripped, suffixed name.
                Load_Converte_Tabelas(btn_DePara_Condutor_Bitola_Fase, Clas_Pad_Pesq.istrTabela_Condutor_Bitola)
                Controla_Import_Tabelas = Resultado
            End If
            'colocada esta linha com a valirável para atualizar status da barra
            Application.DoEvents()
            'condutor bitola neutro
            If Resultado And Controla_Import_Tabelas Then
                ' Same construction as the phase gauge, with _neutro as the suffix, so phase and
                ' neutral gaps are reported and mapped separately.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Condutor_Bitola.Replace("`", "") & "_neutro")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe condutor - bitola neutro que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' The neutral gauge also maps against the unstripped gauge table, through its own
                ' button.
                Load_Converte_Tabelas(btn_DePara_Condutor_Bitola_Neutro, Clas_Pad_Pesq.istrTabela_Condutor_Bitola)
                Controla_Import_Tabelas = Resultado
            End If

            'segmento media tensao
            'tipo jumper
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Medium-voltage segment lookups follow: jumper type, nature and stretch type.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Jumper_Segmento)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de jumper que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the jumper-type mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Jumper_Segmento, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo natureza do segmento
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the segment nature type after the jumper type.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Natureza_Segmento)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de natureza que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the segment-nature mapping; the stretch type check is skipped.
                Load_Converte_Tabelas(btn_DePara_Tipo_Natureza_Segmento, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo trecho do segmento
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the segment stretch type, the last of the segment lookups.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Trecho_Segmento)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de trecho que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the stretch-type mapping and stops the run.
                Load_Converte_Tabelas(btn_DePara_Tipo_Trecho_Segmento, "")
                Controla_Import_Tabelas = Resultado
            End If

            'posição equipamento compensador reativo
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The reactive compensator lookups are position, situation and type, checked in
                ' that order.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Posicao_Eq_Compensador_Reativo)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe posição do equipamento compensador de reativo que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the compensator-position mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Posicao_Eq_Compensador_Reativo, "")
                Controla_Import_Tabelas = Resultado
            End If

            'situação equipamento compensador reativo
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the compensator situation, reached only when the position passed.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Situacao_Eq_Compensador_Reativo)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe situação do equipamento compensador de reativo que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the compensator-situation mapping.
                Load_Converte_Tabelas(btn_DePara_Situacao_Eq_Compensador_Reativo, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo compensador reativo
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the compensator type, the last compensator lookup.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Compensador_Reativo)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de compensador de reativo que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the compensator-type mapping and ends the checks.
                Load_Converte_Tabelas(btn_DePara_Tipo_Compensador_Reativo, "")
                Controla_Import_Tabelas = Resultado
            End If

            'potencia de perdas do trafo
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Validates under the literal name potencia_perdas_trafo instead of a field. Its
                ' mapping screen receives istrTabela_Tipo_Potencia_Aparente as the base table.
                Resultado = Valida_Converte_Tabela(txt_avisos, "potencia_perdas_trafo")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe potência das perdas do trafo que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Here the base argument is a field rather than a literal.
                Load_Converte_Tabelas(btn_DePara_Potencia_Perdas_Trafo, Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Aparente)
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de ligação do transformador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The transformer lookups run from here: connection type, internal connection,
                ' situation, position, primary and secondary voltage, unit type, station type and
                ' apparent power.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Transformador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de ligação do transformador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the transformer-connection mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Ligacao_Transformador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de ligação interna do transformador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the internal connection type after the external one.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Interna_Transformador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de ligação interna do transformador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the internal-connection mapping.
                Load_Converte_Tabelas(btn_DePara_Tipo_Ligacao_Interna_Transformador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'situação equipamento transformador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the transformer equipment situation.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Situacao_Eq_Transformador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe situação do equipamento transformador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the transformer-situation mapping and stops the run.
                Load_Converte_Tabelas(btn_DePara_Situacao_Eq_Transformador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'posição equipamento transformador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the transformer equipment position.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Posicao_Eq_Transformador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe posição do equipamento transformador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the transformer-position mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Posicao_Eq_Transformador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo tensao unidade transformador primaria
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' ToLower applies only to the literal, turning "_Primaria" into "_primaria"; the
                ' base name from istrTabela_Tipo_Tensao keeps its own case once its backticks are
                ' removed. The same voltage table is suffixed again for secondary, consumer, meter
                ' and regulator-unit voltages. Each of these has its own button, but all share the
                ' base tipo_tensao.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Tensao.Replace("`", "") & "_Primaria".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de tensão primária que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' The base is given as the literal tipo_tensao, not as the field that built the
                ' validated name.
                Load_Converte_Tabelas(btn_DePara_Tipo_Tensao_Primaria, "tipo_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo tensao unidade transformador secundaria
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Same construction as the primary voltage, producing the _secundaria suffix.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Tensao.Replace("`", "") & "_Secundaria".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de tensão secundária que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the secondary-voltage mapping against tipo_tensao.
                Load_Converte_Tabelas(btn_DePara_Tipo_Tensao_Secundaria, "tipo_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo unidade transformador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the transformer unit type.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Unidade_Transformador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de unidade transformador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the transformer unit-type mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Unidade_Transformador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo posto transformação
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the transformation station type.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Posto_Transformacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de posto transformação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the station-type mapping.
                Load_Converte_Tabelas(btn_DePara_Tipo_Posto_Transformacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de corrente de chave
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Unlike most suffixed names, "_Chave" is not passed through ToLower, so the
                ' validated name ends with a capital C after the stripped base.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Corrente.Replace("`", "") & "_Chave")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de corrente da chave que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' The switch current maps against the literal base tipo_corrente.
                Load_Converte_Tabelas(btn_DePara_Tipo_Corrente_Chave, "tipo_corrente")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de potencia aparente do trafo
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' "_Trafo" is also appended without ToLower, keeping its capital T, and the base
                ' is backtick-stripped as in the other composed names.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Aparente.Replace("`", "") & "_Trafo")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de potência aparente do trafo que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps against the literal base tipo_potencia_aparente, which the regulator
                ' apparent-power block below shares.
                Load_Converte_Tabelas(btn_DePara_Tipo_Potencia_Aparente_Trafo, "tipo_potencia_aparente")
                Controla_Import_Tabelas = Resultado
            End If

            '-------------------------------------------------------------------------------------------------------------
            'Unidade Consumidora
            '-------------------------------------------------------------------------------------------------------------
            'tipo de lampada do ponto de iluminação
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The public-lighting lookups follow: lamp type, luminaire arm, lighting control,
                ' starter equipment and lamp power.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Lampada)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de lâmpada que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the lamp-type mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Lampada, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de braco da luminaria
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the luminaire arm type.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Braco_Luminaria)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de braço da luminária que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the luminaire-arm mapping.
                Load_Converte_Tabelas(btn_DePara_Tipo_Braco_Luminaria, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de controle de iluminação publica
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the lighting control type, a table separate from the general control type
                ' checked earlier.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Controle_Iluminacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de controle de iluminação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the lighting-control mapping and stops the run.
                Load_Converte_Tabelas(btn_DePara_Tipo_Controle_Iluminacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo do equipamento de partida de iluminação pública
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the lighting starter equipment type.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Eq_Partida_Iluminacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de equipamento de partida de iluminação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the starter-equipment mapping.
                Load_Converte_Tabelas(btn_DePara_Tipo_Eq_Partida_Iluminacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de potência da lâmpada
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the lamp power type, the last lighting lookup.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Iluminacao)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de potência de iluminação que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the lighting-power mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Potencia_Iluminacao, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo tensão da unidade consumidora
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Consumer voltage is another name built from the voltage table, with the suffix
                ' lowered to _consumidor.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Tensao.Replace("`", "") & "_Consumidor".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de tensão do consumidor que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the consumer-voltage mapping against tipo_tensao.
                Load_Converte_Tabelas(btn_DePara_Tipo_Tensao_Consumidor, "tipo_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            '-------------------------------------------------------------------------------------------------------------
            'Unidade Consumidora
            '-------------------------------------------------------------------------------------------------------------
            'tipo de classe do consumidor
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The consumer class is checked before its sub-class.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Classe)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo da classe do consumidor que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the consumer-class mapping; the sub-class check is skipped.
                Load_Converte_Tabelas(btn_DePara_Tipo_Classe, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de sub-classe do consumidor
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the consumer sub-class, reached only after the class passed.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Classe_Sub)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo da sub-classe do consumidor que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the sub-class mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Classe_Sub, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de medidor grupo tarifario
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the tariff group lookup.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Grupo_Tarifario)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo do grupo tarifário que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the tariff-group mapping.
                Load_Converte_Tabelas(btn_DePara_Tipo_Grupo_Tarifario, "")
                Controla_Import_Tabelas = Resultado
            End If

            'tensão da unidade medidora do medidor
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Meter voltage uses the voltage table with the lowered suffix _medidor.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Tensao.Replace("`", "") & "_Medidor".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de tensão do medidor que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps meter voltage against tipo_tensao.
                Load_Converte_Tabelas(btn_DePara_Tipo_Tensao_Medidor, "tipo_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            'corrente da unidade medidora do medidor
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Meter current uses the current table with the lowered suffix _medidor, a
                ' separate mapping from the plain and switch current tables.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Corrente.Replace("`", "") & "_Medidor".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de corrente do medidor que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps meter current against tipo_corrente.
                Load_Converte_Tabelas(btn_DePara_Tipo_Corrente_Medidor, "tipo_corrente")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de fase de conexão do segmento de média tensão
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' A literal name again. The medium-voltage segment phase is validated as
                ' tipo_fase_smediatensao and mapped against tipo_fase_conexao.
                Resultado = Valida_Converte_Tabela(txt_avisos, "tipo_fase_smediatensao")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de fase de conexão do segmento de média tensão que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the medium-voltage phase mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Fase_SMediaTensao, "tipo_fase_conexao")
                Controla_Import_Tabelas = Resultado
            End If

            '-------------------------------------------------------------------------------------------------------------
            'Equipamento Regulador
            '-------------------------------------------------------------------------------------------------------------
            'tipo classe tensão do eq regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The regulator-equipment lookups build four names with the lowered suffix
                ' _eq_regulador: voltage class, current ratio, apparent power and power ratio.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Classe_Tensao.Replace("`", "") & "_Eq_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo classe de tensão do equipamento regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps against the literal base tipo_classe_tensao.
                Load_Converte_Tabelas(btn_DePara_Tipo_Classe_Tensao_Eq_Regulador, "tipo_classe_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            'relação corrente do eq regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The current-ratio table is suffixed _eq_regulador here and reused later with
                ' _primario_regulador and _secundario_regulador.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Relacao_Corrente.Replace("`", "") & "_Eq_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe relação de corrente do equipamento regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps against relacao_corrente, the base shared by all three current-ratio
                ' variants.
                Load_Converte_Tabelas(btn_DePara_Relacao_Corrente_Eq_Regulador, "relacao_corrente")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de potência aparente do tranforador do eq regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Regulator apparent power shares the tipo_potencia_aparente base with the
                ' transformer apparent power above.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Potencia_Aparente.Replace("`", "") & "_Eq_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe potência aparente do equipamento regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the regulator apparent-power mapping.
                Load_Converte_Tabelas(btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador, "tipo_potencia_aparente")
                Controla_Import_Tabelas = Resultado
            End If

            'relação potência do eq regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The power-ratio table is suffixed _eq_regulador, and later _primario_regulador
                ' and _secundario_regulador.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Relacao_Potencia.Replace("`", "") & "_Eq_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe relação de potência do equipamento regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps against relacao_potencia.
                Load_Converte_Tabelas(btn_DePara_Relacao_Potencia_Eq_Regulador, "relacao_potencia")
                Controla_Import_Tabelas = Resultado
            End If

            '-------------------------------------------------------------------------------------------------------------
            'Unidade Regulador
            '-------------------------------------------------------------------------------------------------------------
            'tipo classe tensão da unidade regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The regulator-unit lookups use the lowered suffix _un_regulador for voltage
                ' class, voltage and current. After them come the connection type, the primary and
                ' secondary ratios and the timer.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Classe_Tensao.Replace("`", "") & "_Un_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo classe de tensão da unidade regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the unit voltage-class mapping against tipo_classe_tensao.
                Load_Converte_Tabelas(btn_DePara_Tipo_Classe_Tensao_Un_Regulador, "tipo_classe_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo de tensão da unidade regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Unit voltage is the fifth suffixed variant of the voltage table.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Tensao.Replace("`", "") & "_Un_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de tensão da unidade regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps the unit voltage against tipo_tensao.
                Load_Converte_Tabelas(btn_DePara_Tipo_Tensao_Un_Regulador, "tipo_tensao")
                Controla_Import_Tabelas = Resultado
            End If

            'corrente da unidade regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Unit current is the third suffixed variant of the current table.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Corrente.Replace("`", "") & "_Un_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de corrente da unidade regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps the unit current against tipo_corrente.
                Load_Converte_Tabelas(btn_DePara_Tipo_Corrente_Un_Regulador, "tipo_corrente")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo do ligação da unidade regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' Checks the regulator connection type under its own field.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Ligacao_Regulador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de ligação do regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the regulator-connection mapping and closes the gate.
                Load_Converte_Tabelas(btn_DePara_Tipo_Ligacao_Regulador, "")
                Controla_Import_Tabelas = Resultado
            End If

            'relacao de corrente dos trafos de corrente do primário
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The primary current ratio is built with the lowered suffix _primario_regulador.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Relacao_Corrente.Replace("`", "") & "_Primario_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe relação de corrente primário do regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps against relacao_corrente.
                Load_Converte_Tabelas(btn_DePara_Relacao_Corrente_Primario_Regulador, "relacao_corrente")
                Controla_Import_Tabelas = Resultado
            End If

            'relacao de corrente dos trafos de corrente do secundário
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The secondary current ratio uses _secundario_regulador.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Relacao_Corrente.Replace("`", "") & "_Secundario_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe relação de corrente secundário do regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the secondary current-ratio mapping.
                Load_Converte_Tabelas(btn_DePara_Relacao_Corrente_Secundario_Regulador, "relacao_corrente")
                Controla_Import_Tabelas = Resultado
            End If

            'relacao de potencia dos trafos de corrente do primário
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The primary power ratio uses _primario_regulador on the power-ratio table.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Relacao_Potencia.Replace("`", "") & "_Primario_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe relação de potência primário do regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Maps against relacao_potencia.
                Load_Converte_Tabelas(btn_DePara_Relacao_Potencia_Primario_Regulador, "relacao_potencia")
                Controla_Import_Tabelas = Resultado
            End If

            'relacao de potencia dos trafos de corrente do secundário
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The secondary power ratio uses _secundario_regulador.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Relacao_Potencia.Replace("`", "") & "_Secundario_Regulador".ToLower)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe relação de potência secundário do regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the secondary power-ratio mapping.
                Load_Converte_Tabelas(btn_DePara_Relacao_Potencia_Secundario_Regulador, "relacao_potencia")
                Controla_Import_Tabelas = Resultado
            End If

            'tipo temporizador do regulador
            Application.DoEvents()
            If Resultado And Controla_Import_Tabelas Then
                ' The regulator timer type is the last lookup checked before the dynamic phase.
                Resultado = Valida_Converte_Tabela(txt_avisos, Clas_Pad_Pesq.istrTabela_Tipo_Temporizador_Regulador)
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                Seta_Avisos(txt_avisos, "Existe tipo de temporizador do regulador que não foram mapeadas!")
            End If
            If Not Resultado And Controla_Import_Tabelas Then
                ' Opens the timer mapping; the closed gate then also blocks every Inicia_ and
                ' Importa_ step below.
                Load_Converte_Tabelas(btn_DePara_Tipo_Temporizador_Regulador, "")
                Controla_Import_Tabelas = Resultado
            End If
        End If
        '---------------------------------------------------------------------

        'colocada esta linha com a valirável para atualizar status da barra
        Application.DoEvents()

        '---------------------------------------------------------------------
        'converte valores dinânicos do banco de dados de sua fonte
        '---------------------------------------------------------------------
        If chk_Importa_Ponto_Iluminacao.Checked Then
            ' Second phase. Each ticked entity's Inicia_ step runs once, in this fixed order, and
            ' its result goes into the gate on the same line. A failed Inicia_ therefore stops
            ' everything after it, with no warning from this method. These steps run whether or
            ' not Chk_Secreto is ticked.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Ponto_Iluminacao(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The consumer unit is started right after public lighting. Its import comes much later,
        ' after the meters.
        If chk_Importa_Un_Consumidor.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Un_Consumidor(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The meter is started before the service drop.
        If chk_Importa_Eq_Medidor.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Eq_Medidor(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The service drop is started before the low-voltage segment.
        If chk_Importa_Ramal_Ligacao.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Ramal_Ligacao(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The low-voltage segment is started ahead of the equipment that shares its check boxes.
        If chk_Importa_Segmento_Baixa_Tensao.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Segmento_Baixa_Tensao(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The sectioner check box drives two Inicia_ calls at different points: equipment here,
        ' and the unit only after the conductor segment. The regulator and compensator boxes are
        ' split the same way.
        If chk_Importa_Seccionador_Eq_Un.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Eq_Seccionador(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Starts the regulator equipment only; its unit comes after the conductor segment.
        If chk_Importa_Regulador_Eq_Un.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Eq_Regulador(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Starts the compensator equipment only; its unit comes after the conductor segment.
        If chk_Importa_Compensador_Reativo_Eq_Un.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Eq_Compensador_Reativo(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        If chk_Importa_Transformador_Eq_Un.Checked Then
            ' Ticking the transformer box starts five things in a row: equipment, unit, tap type,
            ' transformer losses and voltage bands. A failure in any one skips the rest, since
            ' each line tests both flags.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Eq_Transformador(txt_avisos) : Controla_Import_Tabelas = Resultado
            ' Reached only when the transformer equipment started successfully.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Un_Transformador(txt_avisos) : Controla_Import_Tabelas = Resultado
            ' Tap types are started after the unit.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Tipo_Tap(txt_avisos) : Controla_Import_Tabelas = Resultado
            ' Transformer losses are started after the tap types.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Perdas_Trafo(txt_avisos) : Controla_Import_Tabelas = Resultado
            ' Voltage bands are started last in the transformer group.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Faixa_Tensao(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The medium-voltage segment is started before the conductor segment.
        If chk_Importa_Segmento_Media_Tensao.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Segmento_Media_Tensao(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The conductor segment is started before the sectioner, regulator and compensator units.
        If chk_Importa_Segmento_Condutor.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Segmento_Condutor(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The second use of the sectioner check box starts the sectioner units.
        If chk_Importa_Seccionador_Eq_Un.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Un_Seccionador(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Starts the regulator units.
        If chk_Importa_Regulador_Eq_Un.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Un_Regulador(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Starts the compensator units.
        If chk_Importa_Compensador_Reativo_Eq_Un.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Un_Compensador_Reativo(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' The feeder is started before the busbar and the substation, the reverse of their import
        ' order further down.
        If chk_Importa_Alimentador.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Alimentador(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Starts the busbar.
        If chk_Importa_Barramento.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Barramento(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Starts the substation.
        If chk_Importa_Subestacao.Checked Then
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Subestacao(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        'PONTO NOTAVEL
        If chk_Importa_Ponto_Notavel.Checked Then
            ' Reference points are started before the notable points themselves under the same
            ' check box.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Os_Ponto_Referencia(txt_avisos) : Controla_Import_Tabelas = Resultado
            ' Reached only when the reference points started successfully.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Ponto_Notavel(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        If chk_Importa_Pn_Estruturas.Checked Then
            ' The structures step is given txt_Erro_Importacao instead of txt_avisos, so its
            ' messages land in a different text box from the rest of this phase.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Pn_Estruturas(txt_Erro_Importacao) : Controla_Import_Tabelas = Resultado
        End If

        If chk_Importa_Uso_Mutuo.Checked Then
            ' Mutual use also writes to txt_Erro_Importacao.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Usuo_Mutuo(txt_Erro_Importacao) : Controla_Import_Tabelas = Resultado
        End If

        ' CONSTRUÇÂO CARACTERÍSTICA POSTE
        If chk_Importa_Caracteristicas_Poste.Checked Then
            ' Starts the pole characteristics, which the duplicate-sigla branch further down calls
            ' again.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Caracteristica(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        If chk_Importa_Conjunto_Eletrico.Checked Then
            ' Starts the electrical set.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Conjunto_Eletrico(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' INTERRUPÇÃO ASSIMETRICA
        If chk_Importa_Interrupcao_Assimetrica.Checked Then
            ' Starts the asymmetric interruption.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Interrupcao_Assimetrica(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' Fabricante
        If chk_Importa_Fabricante.Checked Then
            ' The manufacturer box also drives Importa_Fabricante further down.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Fabricante(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        'POLIGONAL
        If chk_Importa_Poligonal.Checked Then
            ' Starts the polygon.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Poligonal(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        ' ESTAIS
        If chk_Importa_Estais.Checked Then
            ' Starts the stays.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Estais(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If

        'RELES
        If chk_Importa_Reles.Checked Then
            ' Starts the relays, the last Inicia_ step.
            If Resultado And Controla_Import_Tabelas Then Resultado = Inicia_Reles(txt_avisos) : Controla_Import_Tabelas = Resultado
        End If
        '---------------------------------------------------------------------

        'colocada esta linha com a valirável para atualizar status da barra
        Application.DoEvents()

        '---------------------------------------------------------------------
        'separação das partes, 3 variavéis recebem as tabelas separadamente
        '---------------------------------------------------------------------
        'IMPORTAÇÂO DO CEP DO ENDEREÇO
        If chk_Importa_Cep_Logradouros.Checked Then
            ' Third phase. Each Importa_ step copies data and sets Resultado, but the gate is left
            ' unchanged; Atualiza_ and Vincula_ results are discarded. Addresses are imported city
            ' first, then neighbourhood, then street.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Logradouro_Cidade(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Runs only if the city import succeeded.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Logradouro_Bairro(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Runs only if the neighbourhood import succeeded.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Logradouro_Rua(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the imported addresses using the Update_ controls; its result is ignored.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Logradouro(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If

        'IMPORTAÇÂO DO FABRICATE
        If chk_Importa_Fabricante.Checked Then
            ' Imports manufacturers with the import progress controls.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Fabricante(txt_avisos, Barra_Progresso, Percentural, Informativo)
        End If

        'VALIDAR FABRICATE
        If Not Chk_Secreto.Checked Then
            ' Each Valida_ block runs only when Chk_Secreto is clear, and it checks the entity
            ' whether or not its box was ticked for import. A False result posts that entity's
            ' warning and closes the gate.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Fabricante(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' This line tests Resultado, not the validation alone. If an earlier Importa_ step
            ' failed and left the gate open, it posts the manufacturer warning and closes the gate
            ' even though Valida_Fabricante did not run.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe fabricante que não foram importados!") : Controla_Import_Tabelas = Resultado
        End If

        'INTERRUPCAO ASSIMETRICA
        If chk_Importa_Interrupcao_Assimetrica.Checked Then
            ' Imports asymmetric interruptions after the manufacturers.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Interrupcao_Assimetrica(txt_avisos, Barra_Progresso, Percentural, Informativo)
        End If

        'VALIDAR INTERRUPCAO ASSIMETRICA
        If Not Chk_Secreto.Checked Then
            ' Validates asymmetric interruptions with the Update_ controls.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Interrupcao_Assimetrica(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Same rule as the manufacturer warning: an earlier failure with the gate open also
            ' lands here.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe interrupção assimétrica que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'IMPORTAÇÂO DO CONJUNTO ETRICO
        If chk_Importa_Conjunto_Eletrico.Checked Then
            ' Imports the electrical sets.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Conjunto_Eletrico(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the electrical sets; the result is ignored.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Conjunto_Eletrico(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR CONJUNTO ELETRICO
        If Not Chk_Secreto.Checked Then
            ' Validates the electrical sets.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Conjunto_Eletrico(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the electrical-set warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe conjunto elétrico que não foram importados!") : Controla_Import_Tabelas = Resultado
        End If

        'IMPORTANDO CONTRUÇÂO DE POSTES E SEUS OUTROS COMPLEMENTOS
        If chk_Importa_Caracteristicas_Poste.Checked Then
            ' Imports the pole characteristics.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Caracteristicas_Poste(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates them with the Update_ controls before the duplicate check below reads them.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Caracteristicas_Poste(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)

            'implementando para não duplicar sigla
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Sigla_Caracteristica_Duplicada(txt_avisos)
            ' When duplicated siglas are found, Inicia_Caracteristica is called again before the
            ' warning. Its result is ignored, and the next block closes the gate anyway.
            If Not Resultado And Controla_Import_Tabelas Then Inicia_Caracteristica(txt_avisos)
            If Not Resultado And Controla_Import_Tabelas Then
                ' The message asks the user to analyse and adjust; the run stops here.
                Seta_Avisos(txt_avisos, "Existe caracteristica de poste duplicadas favor analisar e ajustar rotina!")
                Controla_Import_Tabelas = Resultado
            End If


            ' Siglas and descriptions are updated only after the duplicate check passed. This call
            ' uses the import progress controls, not the Update_ ones.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Caracteristica_Sigla_Descricao(txt_avisos, Barra_Progresso, Percentural, Informativo)
        End If

        'VALIDANDO CONSTRUÇÂO DE POSTES E SEUS OUTROS COMPLEMENTOS
        If Not Chk_Secreto.Checked Then
            ' Validates the characteristics.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Caracteristica(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the characteristics warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe características que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'PONTO NOTAVEL
        If chk_Importa_Ponto_Notavel.Checked Then
            ' Imports notable points, then runs two updates whose results are ignored.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ponto_Notavel(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the notable points themselves.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Ponto_Notavel(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Updates the notable-point siglas and descriptions after the general update.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Ponto_Notavel_Sigla_Descricao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        ' Validation of notable points, skipped when Chk_Secreto is ticked.
        If Not Chk_Secreto.Checked Then
            'VALIDAR PONTO NOTAVEL
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Ponto_Notavel(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the notable-point warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe ponto notável que não foram importados!") : Controla_Import_Tabelas = Resultado
        End If

        'IMPORTAÇÂO DADOS EM SUBESTAÇÃO
        If chk_Importa_Subestacao.Checked Then
            ' Substation, busbar and feeder are imported in that order, each followed by its own
            ' validation.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Subestacao(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the substations; the result is ignored.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Subestacao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR SUBESTAÇÂO
        If Not Chk_Secreto.Checked Then
            ' Validates the substations.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Subestacao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the substation warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe subestação que não foram importados!") : Controla_Import_Tabelas = Resultado
        End If

        'IMPORTACAO BARRAMENTO
        If chk_Importa_Barramento.Checked Then
            ' Imports the busbars after the substation block.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Barramento(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the busbars.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Barramento(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        ' VALIDAR BARRAMENTO
        If Not Chk_Secreto.Checked Then
            ' Validates the busbars.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Barramento(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the busbar warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe barramento de subestação que não foram importados!") : Controla_Import_Tabelas = Resultado
        End If

        'ALIMENTADOR
        If chk_Importa_Alimentador.Checked Then
            ' Imports the feeders after the busbars.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Alimentador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the feeders.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Alimentador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        ' VALIDAR ALIMENTADOR
        If Not Chk_Secreto.Checked Then
            ' Validates the feeders.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Alimentador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the feeder warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe alimentador de subestação que não foram importados!") : Controla_Import_Tabelas = Resultado
        End If

        'ADICIONANDO AS INFORMAÇÂO DO TRECHO DOS SEMGNETOS
        If chk_Importa_Segmento_Condutor.Checked Then
            ' The conductor segment has an import and an update but no Valida_ block. Its update
            ' runs again later inside the service-drop block.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Segmento_Condutor(txt_avisos, Barra_Progresso, Percentural, Informativo)
            If Resultado And Controla_Import_Tabelas Then Atualiza_Segmento_Condutor(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If

        'ADICIONANDO SITUACAO DO SEGMENTO DE MEDIA TENSAO
        If chk_Importa_Segmento_Media_Tensao.Checked Then
            ' Imports the medium-voltage segments.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Segmento_Media_Tensao(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the medium-voltage segments.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Segmento_Media_Tensao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR SEGMENTO DE MEDIA TENSAO
        If Not Chk_Secreto.Checked Then
            ' Validates the medium-voltage segments.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Segmento_Media_Tensao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the medium-voltage warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe segmento de média tensão que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'INSERIR EQUIPAMENTO SECCIONADOR
        If chk_Importa_Seccionador_Eq_Un.Checked Then
            'IMPORTA EQUIPAMENTO SECCIONADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Eq_Seccionador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' The sectioner, regulator, compensator and transformer blocks share one order: import
            ' the equipment, update it, import the units, link the units with Vincula_, then
            ' update the units. Sectioner comes first, and the three later blocks each call a
            ' Vincula_Eq_Seccionador_Un_ step.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Eq_Seccionador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            'IMPORTA UNIDADE SECCIONADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Un_Seccionador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Links the sectioner units to their equipment between the unit import and the unit
            ' update; its result is ignored.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Seccionador_Un_Seccionador(txt_avisos)
            ' Updates the sectioner units after the link.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Un_Seccionador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR EQUIPAMENTO E UNIDADE SECCIONADOR
        If Not Chk_Secreto.Checked Then
            'VALIDAR EQUIPAMENTO SECCIONADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Eq_Seccionador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the sectioner-equipment warning, closes the gate and skips the unit
            ' validation.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe equipamento seccionador que não foram importadas!") : Controla_Import_Tabelas = Resultado
            'VALIDAR UNIDADE SECCIONADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Un_Seccionador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the sectioning-installation warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe instalação seccionadora que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'INSERIR EQUIPAMENTO REGULADOR
        If chk_Importa_Regulador_Eq_Un.Checked Then
            'IMPORTA EQUIPAMENTO REGULADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Eq_Regulador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the regulator equipment before the regulator units are imported.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Eq_Regulador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            'IMPORTA UNIDADE REGULADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Un_Regulador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Links the regulator units to the regulator equipment.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Regulador_Un_Regulador(txt_avisos)
            ' Links the regulator units to the sectioner equipment imported by the block above
            ' when its box was ticked.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Seccionador_Un_Regulador(txt_avisos)
            ' Updates the regulator units after both links.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Un_Regulador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR EQUIPAMENTO E UNIDADE REGULADOR
        If Not Chk_Secreto.Checked Then
            'VALIDAR EQUIPAMENTO REGULADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Eq_Regulador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the regulator-equipment warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe equipamento regulador que não foram importadas!") : Controla_Import_Tabelas = Resultado
            'VALIDAR UNIDADE REGULADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Un_Regulador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the regulator-installation warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe instalação regulador que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'INSERIR EQUIPAMENTO COMPENSADOR_REATIVO
        If chk_Importa_Compensador_Reativo_Eq_Un.Checked Then
            'IMPORTA EQUIPAMENTO COMPENSADOR_REATIVO
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Eq_Compensador_Reativo(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the compensator equipment before the unit import.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Eq_Compensador_Reativo(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            'IMPORTA UNIDADE COMPENSADOR_REATIVO
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Un_Compensador_Reativo(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Links the compensator units to the compensator equipment.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Compensador_Reativo_Un_Compensador_Reativo(txt_avisos)
            ' Also links the compensator units to the sectioner equipment, as for the regulator.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Seccionador_Un_Compensador_Reativo(txt_avisos)
            ' Updates the compensator units.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Un_Compensador_Reativo(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR EQUIPAMENTO E UNIDADE COMPENSADOR_REATIVO
        If Not Chk_Secreto.Checked Then
            'VALIDAR EQUIPAMENTO COMPENSADOR_REATIVO
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Eq_Compensador_Reativo(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the compensator-equipment warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe equipamento compensador reativo que não foram importadas!") : Controla_Import_Tabelas = Resultado
            'VALIDAR UNIDADE COMPENSADOR_REATIVO
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Un_Compensador_Reativo(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the compensator-installation warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe instalação compensador reativo que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'INSERIR EQUIPAMENTO TRANSFORMADOR
        If chk_Importa_Transformador_Eq_Un.Checked Then
            'IMPORTA EQUIPAMENTO TRANSFORMADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Faixa_Tensao(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' The transformer support tables go first (voltage bands, then losses, tap types and
            ' tap levels), each assigning Resultado. The transformer equipment follows them.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Perdas_Trafo(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Tap types are imported after the losses.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Tipo_Tap(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Tap levels are imported after the tap types.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Tipo_Tap_Nivel(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' The transformer equipment is imported after its four support tables.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Eq_Transformador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the transformer equipment; the result is ignored.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Eq_Transformador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            'IMPORTA UNIDADE TRANSFORMADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Un_Transformador(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Links the transformer units to the transformer equipment.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Transformador_Un_Transformador(txt_avisos)
            ' Links the transformer units to the sectioner equipment.
            If Resultado And Controla_Import_Tabelas Then Vincula_Eq_Seccionador_Un_Transformador(txt_avisos)
            ' Updates the transformer units after both links.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Un_Transformador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDAR EQUIPAMENTO E UNIDADE TRANSFORMDOR
        If Not Chk_Secreto.Checked Then
            'VALIDAR EQUIPAMENTO TRANSFORMADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Faixa_Tensao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' The six transformer validations run in the same order as the imports, and the first
            ' failure closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe faixa de tensão que não foram importadas!") : Controla_Import_Tabelas = Resultado
            ' Validates the transformer losses.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Perdas_Trafo(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the losses warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe perdas trafo que não foram importadas!") : Controla_Import_Tabelas = Resultado
            ' Validates the tap types.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Tipo_Tap(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the tap-type warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe tipo taps que não foram importadas!") : Controla_Import_Tabelas = Resultado
            ' Validates the tap levels.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Tipo_Tap_Nivel(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the tap-level warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe tipo tap nível que não foram importadas!") : Controla_Import_Tabelas = Resultado
            ' Validates the transformer equipment.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Eq_Transformador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the transformer-equipment warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe equipamento transformador que não foram importadas!") : Controla_Import_Tabelas = Resultado
            'VALIDAR UNIDADE TRANSFORMADOR
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Un_Transformador(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the transforming-installation warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe instalação transformadora que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If

        'IMPORTAÇÂO SEGMENTO BAIXA TENSÂO
        If chk_Importa_Segmento_Baixa_Tensao.Checked Then
            ' Low-voltage segments are imported after the transformers.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Segmento_Baixa_Tensao(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the low-voltage segments.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Segmento_Baixa_Tensao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'VALIDANDO SEGMENTO BAIXA TENSÂO
        If Not Chk_Secreto.Checked Then
            ' Validates the low-voltage segments.
            If Resultado And Controla_Import_Tabelas Then Resultado = Valida_Segmento_Baixa_Tensao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Posts the low-voltage warning and closes the gate.
            If Not Resultado And Controla_Import_Tabelas Then Seta_Avisos(txt_avisos, "Existe segmento de baixa tensão que não foram importadas!") : Controla_Import_Tabelas = Resultado
        End If
        ' Runs only when the segment box is ticked, and needs the transformer box too.
        If chk_Importa_Segmento_Baixa_Tensao.Checked Then
            ' Neither flag guards this update, so it runs even after an earlier failure whenever
            ' both boxes are ticked. Its result is ignored.
            If chk_Importa_Transformador_Eq_Un.Checked Then Atualiza_Tabelas_Tipo_Transformador_Tipo_Fase_Conexao_Secundaria_Un_Transformador_Eq_Transformador_Segmento_Baixa_Tensao(txt_avisos)
        End If

        'IMPORTAÇÂO DADOS EM PONTOS DE ILUMINAÇÂO PUBLICAS
        If chk_Importa_Ponto_Iluminacao.Checked Then
            ' Imports the public lighting points.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ponto_Iluminacao(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the lighting points.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Ponto_Iluminacao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If

        '--------------------------------------------------------------------------------------------------------------
        'UNIDADE CONSUMIDORA
        'IMPORTAÇÂO DADOS EM PONTOS DE EQUIPAMENTOS MEDIDOR
        If chk_Importa_Eq_Medidor.Checked Then
            'importando fabricante de medidor
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Fabricante_Medidor(txt_avisos, Barra_Progresso, Percentural, Informativo)

            ' Meter manufacturers are imported just before the meters, in the same block.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Eq_Medidor(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the meters.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Eq_Medidor(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'importação de unidade consumidor
        If chk_Importa_Un_Consumidor.Checked Then
            ' Consumer units are imported after the meters.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Un_Consumidor(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Runs Atualiza_Medidor_UC before Atualiza_Un_Consumidor; both results are ignored.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Medidor_UC(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Updates the consumer units.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Un_Consumidor(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If
        'IMPORTAÇÂO DADOS EM PONTOS DE RAMAL LIGAÇÂO
        If chk_Importa_Ramal_Ligacao.Checked Then
            ' Imports the service drops.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ramal_Ligacao(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Runs the conductor-segment update a second time, after the service drops are
            ' imported.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Segmento_Condutor(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
            ' Updates the service drops after the segment update.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Ramal_Ligacao(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If

        If chk_Importa_Transformador_Medida.Checked Then

        End If

        'IMPORTAÇÂO DADOS EM POLIGONAL e PONTOS
        If chk_Importa_Poligonal.Checked Then
            ' The polygon is imported and updated before its coordinates.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Poligonal(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the polygons.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Poligonal(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)

            ' Imports the coordinates after the polygons.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Poligonal_Coo(txt_avisos, Barra_Progresso, Percentural, Informativo)
            ' Updates the coordinates.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Poligonal_Coo(txt_avisos, Update_Barra_Progresso, Update_Percentural, Update_Informativo)
        End If


        '----------------------------
        'IMPORTANDO CONTRUÇÂO DE POSTES E SEUS OUTROS COMPLEMENTOS
        If chk_Importa_Pn_Estruturas.Checked Then
            ' aqui segregando as caracteristicas de mat do poste indenpendentemente das caracteristicas de estruturas

            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Caracteristicas_Poste_Outros(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)

            'Inteligência descobrimos o que estava faltando para o funcionamento.
            'o problema era que o estagio inicial da importação não tinha inicializado este ponto.
            If Resultado And Controla_Import_Tabelas Then Atualiza_Caracteristicas_Poste(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            'implementado para não repetir as siglas
            If Resultado And Controla_Import_Tabelas Then Atualiza_Caracteristica_Sigla_Descricao(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)


            'regra teste
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Pn_Estrutura_Material(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            ' The structure steps in this block report to the form's own pgb, tsslblPerc and
            ' tsslblInfo and to txt_Erro_Importacao, not to the method's parameters. Each step
            ' assigns Resultado, so a failure skips the rest of the block.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Pn_Estruturas(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            ' Imports the structure materials after the structures.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Pn_Estruturas_Mat(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            ' Imports the structure costs after the materials.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Pn_Estruturas_Cus(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            ' apartir desta ponto, deve ser a rotina que realiza o ajuste gera novo ponto estrutura a partir do existente do proprio banco
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ponto_Notavel_Estruturas(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            'importando os pontos notaveis das estruturas de referencia para montar de fato as estruturas
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Pn_Estruturas_Mat_Car(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            'regra teste

            'implementando para inserir valores de caracteristicas no ponto tipo protecao
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ponto_Notavel_Protecoes(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
        End If

        'IMPORTANDO PONTOS NOTAVEL DO TIPO REDE AEREA DE USO MUTUO E METRAGEM
        If chk_Importa_Uso_Mutuo.Checked Then
            ' The mutual-use company is imported before its notable points, and both use the
            ' form's status controls.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Empresa_Uso_Mutuo(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            ' Imports the mutual-use notable points.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ponto_Notavel_Usuo_Mutuo(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
        End If

        'IMPORTANDO PONTOS NOTAVEL DO TIPO ESTAIS CASO EXISTA, TABELA FONTE DESTE IMPORT CONTINUA O POSTE PN_ESTRUTURAS
        If chk_Importa_Estais.Checked Then
            ' Imports the stays as notable points.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Ponto_Notavel_Estais(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
        End If

        'IMPORTANDO PONTOS NOTAVEL DO TIPO RELES
        If chk_Importa_Reles.Checked Then
            ' Imports the relays.
            If Resultado And Controla_Import_Tabelas Then Resultado = Importa_Reles(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
            ' Tests only Resultado, so it is skipped after any failure but does not check the
            ' gate. Its result is ignored.
            If Resultado Then Atualiza_Ponto_iluminacao_Reles(txt_Erro_Importacao, pgb, tsslblPerc, tsslblInfo)
        End If


        ' Success needs both flags True. Only on success is the sigla adjustment triggered, by
        ' clicking Btn_Ajusta_Siglas_Descricao when Chk_Ajusta_Siglas is ticked.
        If (Resultado And Controla_Import_Tabelas) Then
            If Chk_Ajusta_Siglas.Checked Then
                'disparo rotina que gera siglas e descriçòes iniciais
                Btn_Ajusta_Siglas_Descricao.PerformClick()
            End If
            ' Posts the completion message.
            Seta_Avisos(txt_avisos, "Conversão Finaliza!")
            ' The success path returns False.
            Return False
        Else
            ' Any failure, whether a gated check or a failed import, ends here.
            Seta_Avisos(txt_avisos, "Verifique os erros!")
            ' The failure path returns True.
            Return True
        End If
    End Function

#End Region

End Class
