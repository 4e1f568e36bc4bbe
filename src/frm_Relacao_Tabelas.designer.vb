<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Relacao_Tabelas
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents stsBarraSituacao As System.Windows.Forms.StatusStrip
    Friend WithEvents pgb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btn_Ponto_Notavel As System.Windows.Forms.Button
    Friend WithEvents btn_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents btn_Eq_Transformador As System.Windows.Forms.Button
    Friend WithEvents pgb_Update As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsslblPerc_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblInfo_Update As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btn_Segmento_Media_Tensao As System.Windows.Forms.Button
    Friend WithEvents btn_Un_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_Eq_Seccionador As System.Windows.Forms.Button
    Friend WithEvents btn_Arruma_Regiao_Un_Seccionadora As System.Windows.Forms.Button
    Friend WithEvents btn_Segmento_Baixa_Tensao As System.Windows.Forms.Button
    Friend WithEvents chk_Novas As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Ramal_Ligacao As System.Windows.Forms.Button
    Friend WithEvents btn_Un_Consumidor As System.Windows.Forms.Button
    Friend WithEvents btn_Monta_Sistema_Medicao As System.Windows.Forms.Button
    Friend WithEvents btn_Un_Consumidor_Faturamento As System.Windows.Forms.Button
    Friend WithEvents btn_Ajusta_Fase_Un_Transformador As System.Windows.Forms.Button
    Friend WithEvents btn_Ajusta_Sigla_Descricao_Condutores As System.Windows.Forms.Button
    Friend WithEvents btn_Ponto_Notavel_Rel As Button
    Friend WithEvents btn_Reg_Ult_Tipo_Padrao_Medicao As Button
    Friend WithEvents btn_Reg_Pri_Tipo_Padrao_Medicao As Button
    Friend WithEvents btn_Reg_Prox_Tipo_Padrao_Medicao As Button
    Friend WithEvents btn_Reg_Ant_Tipo_Padrao_Medicao As Button
    Friend WithEvents btn_Cadastro_Tipo_Padrao_Medicao As Button
    Friend WithEvents txt_Sg_Tipo_Padrao_Medicao As TextBox
    Friend WithEvents lbl_Tipo_Padrao_Medicao As Label
    Friend WithEvents txt_Ds_Tipo_Padrao_Medicao As TextBox
    Friend WithEvents btn_Localiza_Tipo_Padrao_Medicao As Button
    Friend WithEvents txt_Id_Tipo_Padrao_Medicao As TextBox
End Class
