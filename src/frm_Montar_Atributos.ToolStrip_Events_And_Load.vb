' Handles toolbar interaction and first-time loading for the attribute form. Right-clicking
' ToolStrip3 opens ContextMenuStrip1, whose Teste1 item adds an image button back onto that same
' toolbar. On load, Inicializa_dwg_Formularios runs only while idts_Dados has no tables.
Imports System.Drawing.Color

Partial Public Class frm_Montar_Atributos
    Inherits System.Windows.Forms.Form

#Region " Declaracao de componentes Falcon "

    '-------------------------------------------------------------
    ' Bitola de Fase
    '-------------------------------------------------------------
    '-------------------------------------------------------------
    'Dados de Corrente
    '-------------------------------------------------------------
    '-------------------------------------------------------------
    'Dados de R1 e X1 Positiva
    '-------------------------------------------------------------
    '-------------------------------------------------------------
    '-------------------------------------------------------------
    '-------------------------------------------------------------
    '-------------------------------------------------------------

#End Region

    Private Sub ToolStrip3_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip3.ItemClicked

    End Sub

    Private Sub ToolStrip3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip3.MouseClick
        ' Only the right button opens the menu. e.Location is relative to the toolbar, so the menu
        ' appears where the click landed.
        If e.Button = Windows.Forms.MouseButtons.Right Then ContextMenuStrip1.Show(sender, e.Location)
    End Sub

    Private Sub Teste1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Teste1ToolStripMenuItem.Click
        ' Items.Add with an Image creates a new button with no text. Every click adds another, so
        ' repeated clicks pile up identical buttons.
        ToolStrip3.Items.Add(My.Resources.home)
    End Sub

#Region "Variáveis Formulário"


#End Region

#Region "Inicializa### Variáveis"

    Private Sub frm_Montar_Atributos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A dataset that already holds any table skips initialization, so its existing tables are
        ' left as they are.
        If idts_Dados.Tables.Count = 0 Then Inicializa_dwg_Formularios()

    End Sub

#End Region

#Region "Limpa### Variáveis"


#End Region

#Region "Chama### Variáveis"


#End Region

End Class
