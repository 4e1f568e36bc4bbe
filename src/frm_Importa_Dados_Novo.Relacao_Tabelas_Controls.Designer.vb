Partial Class frm_Importa_Dados_Novo
    Inherits System.Windows.Forms.Form

    Friend WithEvents gbx_Relacao_Tabelas As System.Windows.Forms.GroupBox
    Friend WithEvents btn_DePara_Tipo_Fase_Conexao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Proprietario As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Corrente As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Unidade As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Classe_Tensao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Local_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Meio_Isolante As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Capacidade_Elo_Fusivel As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Geometria As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Bitola_Fase As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Formacao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Material As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Condutor_Isolacao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Ponto_Notavel As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Logradouros As System.Windows.Forms.Button
    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgb_Update As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btn_DePara_Tipo_Posicao_Normal_Operacao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Posicao_Estado_Operacao As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Controle As System.Windows.Forms.Button
    Friend WithEvents txt_Erro_Importacao As System.Windows.Forms.TextBox
    Friend WithEvents btn_DePara_Tipo_Bypass As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Jumper_Segmento As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Natureza_Segmento As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Trecho_Segmento As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Subestacao As System.Windows.Forms.Button
    Friend WithEvents btn_Inicia_Importacao_Na_Sequencia As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Posicao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Situacao_Eq_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Compensador_Reativo As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Potencia_Perdas_Trafo As System.Windows.Forms.Button
End Class
