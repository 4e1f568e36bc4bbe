' Declares the designer-held controls of a form whose class is split across partial files and
' derives from System.Windows.Forms.Form: tab pages, a group box, many buttons and check boxes,
' plus two private fields not tied to any control. Imports ADODB lets ADODB types be named without
' qualifier in this file.
Imports ADODB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Importa_Dados_Novo
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any Handles clause in the class bind to the control the field holds;
    ''' assigning a different control to the field moves those handlers to the new one, and Friend
    ''' exposes the field to the whole assembly.
    ''' </summary>
    Friend WithEvents Tcl_Principal_Tpg_Relacionamento As System.Windows.Forms.TabPage
    Friend WithEvents Tcl_Principal_Tpg_Conversao As System.Windows.Forms.TabPage
    Friend WithEvents Gbx_Avisos As System.Windows.Forms.GroupBox
    Friend WithEvents btn_DePara_Tipo_Classe_Tensao_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Relacao_Corrente_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Potencia_Aparente_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Relacao_Potencia_Eq_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Classe_Tensao_Un_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Tensao_Un_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Corrente_Un_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Ligacao_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Tipo_Temporizador_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Relacao_Potencia_Secundario_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Relacao_Potencia_Primario_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Relacao_Corrente_Secundario_Regulador As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Relacao_Corrente_Primario_Regulador As System.Windows.Forms.Button
    Friend WithEvents Chk_Secreto As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Ajusta_Siglas_Descricao As System.Windows.Forms.Button
    Friend WithEvents Btn_Importa_Medidores As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Pn_Unidade_Material As System.Windows.Forms.Button
    Friend WithEvents btn_DePara_Pn_Grupo_Material As System.Windows.Forms.Button
    Friend WithEvents Btn_Importa_Pn_Estruturas As System.Windows.Forms.Button
    Friend WithEvents Btn_Importa_Usuo_Mutuo As System.Windows.Forms.Button
    Friend WithEvents chk_Importa_Pn_Estruturas As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Importa_Uso_Mutuo As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Arruma_Caracteristica As System.Windows.Forms.Button
    Friend WithEvents chk_Importa_Estais As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Importa_Reles As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_Ajusta_Siglas As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Not set here, so it starts as False; being Private, only members of this class, in any of
    ''' its partial files, can read or change it.
    ''' </summary>
    Private ibln_Ctrl_CheckBox As Boolean

    ''' <summary>
    ''' Starts at 0 until some member of the class assigns it.
    ''' </summary>
    Private iint_Ctrl_CheckBox As Integer

End Class
