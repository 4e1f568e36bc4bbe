' Button handlers for a data-import form, plus a "check all" box for the import options. Each
' import button first switches the tab control to the conversion page, then calls an
' initialisation routine and a fixed series of import and update routines. All of those routines
' share the same error text box, and most share one progress bar and two status labels. One
' handler instead sends a series of SQL UPDATE statements straight through
' Clas_MySQL.Adodb_Connection to rebuild derived labels and to copy values between related tables.
Imports Falcon_Sup

Partial Public Class frm_Importa_Dados_Novo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies this box's state onto every CheckBox in the group box. The value is read from sender
    ''' through late binding, because sender is typed as Object.
    ''' </summary>
    Private Sub chk_Marca_Desmarca_Todos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Marca_Desmarca_Todos.CheckedChanged
        Dim ctl_Controle As Control

        ' Only direct children of gbx_Check_Importacao are visited, so check boxes inside a nested
        ' panel or group box are left unchanged.
        For Each ctl_Controle In gbx_Check_Importacao.Controls

            ' Other control types in the group, such as labels or buttons, are skipped.
            If TypeOf ctl_Controle Is CheckBox Then
                CType(ctl_Controle, CheckBox).Checked() = sender.Checked
            End If

        Next ctl_Controle
    End Sub

    ''' <summary>
    ''' Runs the statements one after another on the same connection, with no Try block. An
    ''' exception from any Execute leaves every later statement unrun. Later statements read columns
    ''' written by earlier ones, so keep their order.
    ''' </summary>
    Private Sub Btn_Ajusta_Siglas_Descricao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ajusta_Siglas_Descricao.Click

        ' Example of the sigla built by the first statement: braço "BR", lâmpada "VS", potência
        ' 70.5, 2 lamps and fase "AB" give "BR-VS/P(70,5)-QL(2)#F(AB)". REPLACE turns the decimal
        ' point into a comma. If the power subquery finds no row, MySQL's CONCAT returns NULL and
        ' the sigla becomes NULL.
        Dim str_Comando As String = String.Empty

        'PONTO DE ILUMINAÇÃO TRIFÁSICO
        str_Comando = "UPDATE `ponto_iluminacao`, `ponto_iluminacao_del` SET `sigla` = CONCAT(`ponto_iluminacao_del`.`sg_tipo_braco_luminaria`,'-', `ponto_iluminacao_del`.`sg_tipo_lampada`, '/P(',REPLACE((SELECT `potencia_lampada` FROM `tipo_potencia_iluminacao` WHERE `tipo_potencia_iluminacao`.`id` = `ponto_iluminacao_del`.`id_tipo_potencia_iluminacao`),'.',','),')-QL(',`qt_lampadas`,')#F(',`ponto_iluminacao_del`.`sg_tipo_fase_conexao`,')') WHERE `ponto_iluminacao_del`.`id` = `ponto_iluminacao`.`id`;"

        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)
        ' Builds the same pieces as the sigla but uses the descriptive texts, separated by " / ".
        ' The fase part still uses the abbreviation column sg_tipo_fase_conexao.
        str_Comando = "UPDATE `ponto_iluminacao`, `ponto_iluminacao_del` SET `descricao` = CONCAT(`ponto_iluminacao_del`.`ds_tipo_braco_luminaria`,' / ', `ponto_iluminacao_del`.`ds_tipo_lampada`, ' / ',REPLACE((SELECT `potencia_lampada` FROM `tipo_potencia_iluminacao` WHERE `tipo_potencia_iluminacao`.`id` = `ponto_iluminacao_del`.`id_tipo_potencia_iluminacao`),'.',','),' / ',`qt_lampadas`,' / ',`ponto_iluminacao_del`.`sg_tipo_fase_conexao`) WHERE `ponto_iluminacao_del`.`id` = `ponto_iluminacao`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        'Ajusta as Posições--------------------------------------------------------------------------------------------------------------
        str_Comando = "UPDATE `ponto_iluminacao` SET `d_nox` = `f_nox` WHERE `d_nox` = 0;"

        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)
        ' These two copies must run before the next statement overwrites f_nox/f_noy with the
        ' coordinates of the linked ponto_notavel. A d_ value still at zero therefore keeps the f_
        ' coordinate as it was before that overwrite.
        str_Comando = "UPDATE `ponto_iluminacao` SET `d_noy` = `f_noy` WHERE `d_noy` = 0;"

        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)
        'Ajusta as Posições--------------------------------------------------------------------------------------------------------------

        str_Comando = "UPDATE `ponto_iluminacao` `a`, `ponto_iluminacao_dlo` `b`, `ponto_notavel` `c` SET `a`.`f_nox` = `c`.`r_nox`, `a`.`f_noy` = `c`.`r_noy` WHERE `b`.`id` = `a`.`id` AND `b`.`id_ponto_notavel` = `c`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        ' Sets each lighting point's voltage to the secondary voltage of its transformer
        ' equipment. The link goes through ponto_iluminacao_dlo.id_un_transformador to the
        ' transformer unit, and from that unit to its equipment in the view. Points with no
        ' matching unit are not changed.
        str_Comando = "UPDATE `ponto_iluminacao_dlo` `lo`, `ponto_iluminacao_del` `el`, `vw_eq_transformador` `e`, `vw_un_transformador` `u` SET `el`.`id_tipo_tensao` = `e`.`id_tipo_tensao_secundaria`, `el`.`vl_tipo_tensao` = `e`.`vl_tipo_tensao_secundaria`, `el`.`ds_tipo_tensao` = `e`.`ds_tipo_tensao_secundaria` WHERE `lo`.`id` = `el`.`id` AND `e`.`id_un_transformador` = `u`.`id` AND `lo`.`id_un_transformador` = `u`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        'Ajusta o Tipo de Luminária
        str_Comando = "UPDATE `ponto_iluminacao_del` SET `id_tipo_luminaria` = 1, `sg_tipo_luminaria` = 'NI', `ds_tipo_luminaria` = 'Não Informado';"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        'Ajusta o Tipo de Fase Conexão
        str_Comando = "UPDATE `eq_transformador_del` `eql`, `eq_transformador` `eq`, `un_transformador_del` `unl`SET `eql`.`id_tipo_fase_conexao_primaria` = `unl`.`id_tipo_fase_conexao_primaria`,`eql`.`sg_tipo_fase_conexao_primaria` = `unl`.`sg_tipo_fase_conexao_primaria`,`eql`.`ds_tipo_fase_conexao_primaria` = `unl`.`ds_tipo_fase_conexao_primaria` WHERE `eql`.`id` = `eq`.id AND `eq`.`id_un_transformador` = `unl`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        ' Only rows holding exactly this dt_conexao value are rewritten to the fixed date. The
        ' next statement does the same for a second stored value.
        str_Comando = "UPDATE `ponto_iluminacao` SET `dt_conexao` = '2017-12-01' WHERE `dt_conexao` = '0017-12-01';"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        ' Rows whose date matches neither of these two values keep their stored dt_conexao.
        str_Comando = "UPDATE `ponto_iluminacao` SET `dt_conexao` = '2017-12-01' WHERE `dt_conexao` = '0170-12-01';"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        ' Copies the whole location set onto each lighting point from the ponto_notavel it
        ' references: UF, cidade, distrito, bairro and logradouro, both ids and texts.
        str_Comando = "UPDATE `ponto_iluminacao_dlo` `a`, `ponto_notavel` `b` SET `a`.`id_uf` = `b`.`id_uf`,`a`.`sg_uf` = `b`.`sg_uf`,`a`.`ds_uf` = `b`.`ds_uf`,`a`.`id_cidade` = `b`.`id_cidade`,`a`.`ds_cidade` = `b`.`ds_cidade`,`a`.`id_distrito` = `b`.`id_distrito`,`a`.`ds_distrito` = `b`.`ds_distrito`,`a`.`id_bairro` = `b`.`id_bairro`,`a`.`ds_bairro` = `b`.`ds_bairro`,`a`.`id_logradouro` = `b`.`id_logradouro`,`a`.`ds_logradouro` = `b`.`ds_logradouro` WHERE `a`.`id_ponto_notavel` = `b`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        ' Rebuilds sigla and descricao for every ramal_ligacao row from proprietário, fase and
        ' condutor, joined by "-". This statement has no WHERE clause.
        str_Comando = "UPDATE `ramal_ligacao` SET `sigla` = concat(`sg_proprietario`, '-', `sg_tipo_fase_conexao`, '-', `sg_segmento_condutor`),`descricao` = concat(`ds_proprietario`, '-', `ds_tipo_fase_conexao`, '-', `ds_segmento_condutor`);"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

        ' Fills the wire and phase counts from the row in tipo_fase_conexao that the ramal
        ' references.
        str_Comando = "UPDATE `ramal_ligacao` `r`, `tipo_fase_conexao` `t` SET `r`.`qt_fios` = `t`.`qt_fios`,`r`.`qt_fases` = `t`.`qt_fases` WHERE `r`.`id_tipo_fase_conexao` = `t`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)


        ' Must follow the rebuild of ramal_ligacao sigla/descricao above, so that consumer units
        ' receive the new labels rather than the old ones.
        str_Comando = "UPDATE `un_consumidor_dlo` `u`, `ramal_ligacao` `r` SET `u`.`sg_ramal_ligacao` = `r`.`sigla`,`u`.`ds_ramal_ligacao` = `r`.`descricao` WHERE `u`.`id_ramal_ligacao` = `r`.`id`;"
        'Executa a Instrução SQL
        Clas_MySQL.Adodb_Connection.Execute(str_Comando)

    End Sub

    ''' <summary>
    ''' Shows the conversion tab first so the progress controls are visible. It then initialises,
    ''' imports manufacturers, imports meters, and finally runs the update pass.
    ''' </summary>
    Private Sub Btn_Importa_Medidores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Importa_Medidores.Click

        Tcl_Principal.SelectedTab = Tcl_Principal_Tpg_Conversao

        Call Inicia_Eq_Medidor(txt_Erro_Importacao)

        Call Importa_Fabricante_Medidor(txt_Erro_Importacao, _
                                        pgb, _
                                        tsslblPerc, _
                                        tsslblInfo)

        Call Importa_Eq_Medidor(txt_Erro_Importacao, _
                                pgb, _
                                tsslblPerc, _
                                tsslblInfo)

        ' The update pass reports to a separate set of progress controls (pgb_Update and its
        ' labels), not the ones used by the import steps.
        Call Atualiza_Eq_Medidor(txt_Erro_Importacao, _
                                pgb_Update, _
                                tsslblPerc_Update, _
                                tsslblInfo_Update)

    End Sub

    ''' <summary>
    ''' Runs the initialisation and then each structure step in a fixed order, all on the same error
    ''' box and progress controls. Each call finishes before the next starts, because they are made
    ''' on the UI thread in sequence.
    ''' </summary>
    Private Sub Btn_Importa_Pn_Estruturas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Importa_Pn_Estruturas.Click

        Tcl_Principal.SelectedTab = Tcl_Principal_Tpg_Conversao

        Call Inicia_Pn_Estruturas(txt_Erro_Importacao)

        Call Importa_Caracteristicas_Poste_Outros(txt_Erro_Importacao, _
                                                  pgb, _
                                                  tsslblPerc, _
                                                  tsslblInfo)

        Call Atualiza_Caracteristicas_Poste(txt_Erro_Importacao, _
                                            pgb, _
                                            tsslblPerc, _
                                            tsslblInfo)

        'Acerta as Caracteristicas--------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        Call Atualiza_Caracteristica_Sigla_Descricao(txt_Erro_Importacao, _
                                   pgb, _
                                   tsslblPerc, _
                                   tsslblInfo)
        'Acerta as Caracteristicas--------------------------------------------------------------------------------------------------------------------------------------------------------------------------

        Call Importa_Pn_Estrutura_Material(txt_Erro_Importacao, _
                                          pgb, _
                                          tsslblPerc, _
                                          tsslblInfo)

        ' Runs after the material import and the characteristic fixes above. The later _Mat, _Cus
        ' and _Mat_Car steps follow it in this order.
        Call Importa_Pn_Estruturas(txt_Erro_Importacao, _
                                   pgb, _
                                   tsslblPerc, _
                                   tsslblInfo)

        Call Importa_Pn_Estruturas_Mat(txt_Erro_Importacao, _
                                       pgb, _
                                       tsslblPerc, _
                                       tsslblInfo)

        Call Importa_Pn_Estruturas_Cus(txt_Erro_Importacao, _
                                       pgb, _
                                       tsslblPerc, _
                                       tsslblInfo)

        Call Importa_Ponto_Notavel_Estruturas(txt_Erro_Importacao, _
                                              pgb, _
                                              tsslblPerc, _
                                              tsslblInfo)

        Call Importa_Pn_Estruturas_Mat_Car(txt_Erro_Importacao, _
                                           pgb, _
                                           tsslblPerc, _
                                           tsslblInfo)

    End Sub

    ''' <summary>
    ''' Initialises, then imports the mutual-use companies before the ponto notável mutual-use
    ''' records.
    ''' </summary>
    Private Sub Btn_Importa_Usuo_Mutuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Importa_Usuo_Mutuo.Click

        Tcl_Principal.SelectedTab = Tcl_Principal_Tpg_Conversao

        Call Inicia_Usuo_Mutuo(txt_Erro_Importacao)

        Call Importa_Empresa_Uso_Mutuo(txt_Erro_Importacao, _
                                       pgb, _
                                       tsslblPerc, _
                                       tsslblInfo)

        Call Importa_Ponto_Notavel_Usuo_Mutuo(txt_Erro_Importacao, _
                                              pgb, _
                                              tsslblPerc, _
                                              tsslblInfo)

    End Sub

    ''' <summary>
    ''' Starts the transformer and fase-conexão table update. This call passes only the error box,
    ''' with no progress controls, and does not switch tabs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Atualiza_Tabelas_Tipo_Transformador_Tipo_Fase_Conexao_Secundaria_Un_Transformador_Eq_Transformador_Segmento_Baixa_Tensao(txt_Erro_Importacao)
    End Sub

    ''' <summary>
    ''' Reruns the characteristic label fix, which is also part of the structures import, and then
    ''' the ponto notável label fix. It runs no initialisation and does not change the selected tab.
    ''' </summary>
    Private Sub Btn_Arruma_Caracteristica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Arruma_Caracteristica.Click

        Call Atualiza_Caracteristica_Sigla_Descricao(txt_Erro_Importacao, _
                                    pgb, _
                                    tsslblPerc, _
                                    tsslblInfo)

        Call Atualiza_Ponto_Notavel_Sigla_Descricao(txt_Erro_Importacao, _
                                    pgb, _
                                    tsslblPerc, _
                                    tsslblInfo)

    End Sub

End Class
