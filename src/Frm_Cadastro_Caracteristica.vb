' Designer-generated half of a partial Windows Forms class that declares the form's controls and
' releases its designer components on disposal. The controls are sets of Pri/Ant/Prox/Ult buttons
' for Estrutura_Tipo, Estrutura_Esforco, Estrutura_Altura, Estrutura_Material and Material_Almox,
' toolbar buttons with separators, and a status label. Because the fields are WithEvents, handlers
' declared with Handles clauses in the other half attach automatically when the fields are
' assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Cadastro_Caracteristica

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until assigned, and any code reading it
    ''' must allow for that.
    ''' </summary>
    Private ICtrl_Fields_Control_Search As System.Windows.Forms.Control()
    ''' <summary>
    ''' Also starts as Nothing, like the array above.
    ''' </summary>
    Private ICtrl_Warehouse_Fields_Control_Search As System.Windows.Forms.Control()

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base class dispose even if disposing the component container
        ' throws.
        Try
            ' The check uses AndAlso, so components is never touched when disposing is False or
            ' when the container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Owned by the form and released only in Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Btn_Reg_Prox_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Estrutura_Esforco As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Estrutura_Altura As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Estrutura_Material As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ult_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Estrutura_Tipo As System.Windows.Forms.Button
    Friend WithEvents Sts_Barra_Situacao_Tssl_Data_Cadastro As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Primeiro As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Proximo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Ultimo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Padrao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tss_Separator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Txt_Id_Material_Almox, Txt_Ds_Material_Almox and Btn_Localiza_Material_Almox sit beside
    ''' these navigation buttons.
    ''' </summary>
    Friend WithEvents Btn_Reg_Ult_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Pri_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Prox_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Btn_Reg_Ant_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Lbl_Material_Almox As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Material_Almox As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Localiza_Material_Almox As System.Windows.Forms.Button
    Friend WithEvents Txt_Id_Material_Almox As System.Windows.Forms.TextBox
End Class
