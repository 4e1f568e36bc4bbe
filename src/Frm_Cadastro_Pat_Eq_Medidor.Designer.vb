<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Cadastro_Pat_Eq_Medidor
    Inherits System.Windows.Forms.Form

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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tsp_Barra_Opcoes = New System.Windows.Forms.ToolStrip()
        Me.Tsp_Barra_Opcoes_Tsb_Salvar = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Excluir = New System.Windows.Forms.ToolStripButton()
        Me.Tsp_Barra_Opcoes_Tsb_Fechar = New System.Windows.Forms.ToolStripButton()
        Me.Gbx_Dados = New System.Windows.Forms.GroupBox()
        Me.Lbl_Dt_Desativacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Desativacao = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Dt_Imobilizacao = New System.Windows.Forms.Label()
        Me.Dtp_Dt_Imobilizacao = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Sg_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Sg_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Ds_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Ds_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Txt_Id_Eq_Medidor = New System.Windows.Forms.TextBox()
        Me.Lbl_Id_Eq_Medidor = New System.Windows.Forms.Label()
        Me.Tsp_Barra_Opcoes.SuspendLayout()
        Me.Gbx_Dados.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tsp_Barra_Opcoes
        '
        Me.Tsp_Barra_Opcoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tsp_Barra_Opcoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Tsp_Barra_Opcoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsp_Barra_Opcoes_Tsb_Salvar, Me.Tsp_Barra_Opcoes_Tsb_Excluir, Me.Tsp_Barra_Opcoes_Tsb_Fechar})
        Me.Tsp_Barra_Opcoes.Location = New System.Drawing.Point(0, 0)
        Me.Tsp_Barra_Opcoes.Name = "Tsp_Barra_Opcoes"
        Me.Tsp_Barra_Opcoes.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Tsp_Barra_Opcoes.Size = New System.Drawing.Size(973, 54)
        Me.Tsp_Barra_Opcoes.TabIndex = 2
        Me.Tsp_Barra_Opcoes.Text = "ToolStrip1"
        '
        'Tsp_Barra_Opcoes_Tsb_Salvar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Image = My.Resources.Resources.accept
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Name = "Tsp_Barra_Opcoes_Tsb_Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Size = New System.Drawing.Size(42, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.Text = "&Salvar"
        Me.Tsp_Barra_Opcoes_Tsb_Salvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Excluir
        '
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Image = My.Resources.Resources.remove
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Name = "Tsp_Barra_Opcoes_Tsb_Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.Text = "&Excluir"
        Me.Tsp_Barra_Opcoes_Tsb_Excluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tsp_Barra_Opcoes_Tsb_Fechar
        '
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Image = My.Resources.Resources.home
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Name = "Tsp_Barra_Opcoes_Tsb_Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Size = New System.Drawing.Size(46, 51)
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.Text = "&Fechar"
        Me.Tsp_Barra_Opcoes_Tsb_Fechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Gbx_Dados
        '
        Me.Gbx_Dados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Desativacao)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Desativacao)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Dt_Imobilizacao)
        Me.Gbx_Dados.Controls.Add(Me.Dtp_Dt_Imobilizacao)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Sg_Eq_Medidor)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Sg_Eq_Medidor)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Ds_Eq_Medidor)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Ds_Eq_Medidor)
        Me.Gbx_Dados.Controls.Add(Me.Txt_Id_Eq_Medidor)
        Me.Gbx_Dados.Controls.Add(Me.Lbl_Id_Eq_Medidor)
        Me.Gbx_Dados.Location = New System.Drawing.Point(10, 57)
        Me.Gbx_Dados.Name = "Gbx_Dados"
        Me.Gbx_Dados.Size = New System.Drawing.Size(952, 81)
        Me.Gbx_Dados.TabIndex = 3
        Me.Gbx_Dados.TabStop = False
        Me.Gbx_Dados.Text = "Dados do Equipamento Medidor"
        '
        'Lbl_Dt_Desativacao
        '
        Me.Lbl_Dt_Desativacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Desativacao.AutoSize = True
        Me.Lbl_Dt_Desativacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Desativacao.Location = New System.Drawing.Point(753, 23)
        Me.Lbl_Dt_Desativacao.Name = "Lbl_Dt_Desativacao"
        Me.Lbl_Dt_Desativacao.Size = New System.Drawing.Size(73, 15)
        Me.Lbl_Dt_Desativacao.TabIndex = 10
        Me.Lbl_Dt_Desativacao.Text = "Desativação:"
        Me.Lbl_Dt_Desativacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Desativacao
        '
        Me.Dtp_Dt_Desativacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Desativacao.Location = New System.Drawing.Point(836, 19)
        Me.Dtp_Dt_Desativacao.Name = "Dtp_Dt_Desativacao"
        Me.Dtp_Dt_Desativacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Desativacao.TabIndex = 9
        '
        'Lbl_Dt_Imobilizacao
        '
        Me.Lbl_Dt_Imobilizacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Dt_Imobilizacao.AutoSize = True
        Me.Lbl_Dt_Imobilizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dt_Imobilizacao.Location = New System.Drawing.Point(568, 23)
        Me.Lbl_Dt_Imobilizacao.Name = "Lbl_Dt_Imobilizacao"
        Me.Lbl_Dt_Imobilizacao.Size = New System.Drawing.Size(77, 15)
        Me.Lbl_Dt_Imobilizacao.TabIndex = 8
        Me.Lbl_Dt_Imobilizacao.Text = "Imobilização:"
        Me.Lbl_Dt_Imobilizacao.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dtp_Dt_Imobilizacao
        '
        Me.Dtp_Dt_Imobilizacao.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Dt_Imobilizacao.Location = New System.Drawing.Point(651, 19)
        Me.Dtp_Dt_Imobilizacao.Name = "Dtp_Dt_Imobilizacao"
        Me.Dtp_Dt_Imobilizacao.Size = New System.Drawing.Size(95, 23)
        Me.Dtp_Dt_Imobilizacao.TabIndex = 7
        '
        'Txt_Sg_Eq_Medidor
        '
        Me.Txt_Sg_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Sg_Eq_Medidor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sg_Eq_Medidor.Location = New System.Drawing.Point(269, 19)
        Me.Txt_Sg_Eq_Medidor.MaxLength = 50
        Me.Txt_Sg_Eq_Medidor.Name = "Txt_Sg_Eq_Medidor"
        Me.Txt_Sg_Eq_Medidor.ReadOnly = True
        Me.Txt_Sg_Eq_Medidor.Size = New System.Drawing.Size(279, 23)
        Me.Txt_Sg_Eq_Medidor.TabIndex = 3
        '
        'Lbl_Sg_Eq_Medidor
        '
        Me.Lbl_Sg_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Sg_Eq_Medidor.AutoSize = True
        Me.Lbl_Sg_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Sg_Eq_Medidor.Location = New System.Drawing.Point(209, 23)
        Me.Lbl_Sg_Eq_Medidor.Name = "Lbl_Sg_Eq_Medidor"
        Me.Lbl_Sg_Eq_Medidor.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Sg_Eq_Medidor.TabIndex = 2
        Me.Lbl_Sg_Eq_Medidor.Text = "Número:"
        Me.Lbl_Sg_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Ds_Eq_Medidor
        '
        Me.Txt_Ds_Eq_Medidor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ds_Eq_Medidor.Location = New System.Drawing.Point(73, 49)
        Me.Txt_Ds_Eq_Medidor.MaxLength = 255
        Me.Txt_Ds_Eq_Medidor.Name = "Txt_Ds_Eq_Medidor"
        Me.Txt_Ds_Eq_Medidor.ReadOnly = True
        Me.Txt_Ds_Eq_Medidor.Size = New System.Drawing.Size(869, 23)
        Me.Txt_Ds_Eq_Medidor.TabIndex = 6
        '
        'Lbl_Ds_Eq_Medidor
        '
        Me.Lbl_Ds_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Ds_Eq_Medidor.AutoSize = True
        Me.Lbl_Ds_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ds_Eq_Medidor.Location = New System.Drawing.Point(6, 52)
        Me.Lbl_Ds_Eq_Medidor.Name = "Lbl_Ds_Eq_Medidor"
        Me.Lbl_Ds_Eq_Medidor.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_Ds_Eq_Medidor.TabIndex = 5
        Me.Lbl_Ds_Eq_Medidor.Text = "Descrição:"
        Me.Lbl_Ds_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Txt_Id_Eq_Medidor
        '
        Me.Txt_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Eq_Medidor.Location = New System.Drawing.Point(73, 20)
        Me.Txt_Id_Eq_Medidor.MaxLength = 20
        Me.Txt_Id_Eq_Medidor.Name = "Txt_Id_Eq_Medidor"
        Me.Txt_Id_Eq_Medidor.ReadOnly = True
        Me.Txt_Id_Eq_Medidor.Size = New System.Drawing.Size(130, 23)
        Me.Txt_Id_Eq_Medidor.TabIndex = 1
        Me.Txt_Id_Eq_Medidor.Text = "0"
        Me.Txt_Id_Eq_Medidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Id_Eq_Medidor
        '
        Me.Lbl_Id_Eq_Medidor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Id_Eq_Medidor.AutoSize = True
        Me.Lbl_Id_Eq_Medidor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Id_Eq_Medidor.Location = New System.Drawing.Point(6, 23)
        Me.Lbl_Id_Eq_Medidor.Name = "Lbl_Id_Eq_Medidor"
        Me.Lbl_Id_Eq_Medidor.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Id_Eq_Medidor.TabIndex = 0
        Me.Lbl_Id_Eq_Medidor.Text = "Código:"
        Me.Lbl_Id_Eq_Medidor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frm_Cadastro_Pat_Eq_Medidor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 149)
        Me.Controls.Add(Me.Gbx_Dados)
        Me.Controls.Add(Me.Tsp_Barra_Opcoes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Cadastro_Pat_Eq_Medidor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Patrimônio - Eq.Medidor"
        Me.Tsp_Barra_Opcoes.ResumeLayout(False)
        Me.Tsp_Barra_Opcoes.PerformLayout()
        Me.Gbx_Dados.ResumeLayout(False)
        Me.Gbx_Dados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tsp_Barra_Opcoes As System.Windows.Forms.ToolStrip
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Salvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Fechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tsp_Barra_Opcoes_Tsb_Excluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents Gbx_Dados As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Sg_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Sg_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Ds_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ds_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Txt_Id_Eq_Medidor As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Id_Eq_Medidor As System.Windows.Forms.Label
    Friend WithEvents Lbl_Dt_Desativacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Desativacao As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lbl_Dt_Imobilizacao As System.Windows.Forms.Label
    Friend WithEvents Dtp_Dt_Imobilizacao As System.Windows.Forms.DateTimePicker
End Class
