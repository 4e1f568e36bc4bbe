Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Business_Rules

Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

#Region " ATRIBUTOS "

    ''Transações com a base de dados

    ''Transações com a base de dados

#End Region

#Region " CONTROLES "

#End Region

#Region " FUNCTION UTIL "

    ''' <summary>
    ''' ROTINA QUE PREENCHE AS INFORMACOES DO PONTO NOTAVEL DE ORIGEM
    ''' </summary>
    ''' <param name="Id_Notabel_Point">IDENTIFICADOR DO PONTO NOTAVEL</param>
    ''' <param name="Position">POSICAO QUE SE ENCONTRA O PONTO</param>
    Private Sub Fill_Fields_In_Notable_Point(ByVal Id_Notabel_Point As Double, ByVal Position As Integer)

        'VERIFICA SE A REGIAO ESTA PREENCHIDA
        If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) = 0 Then

            'PESQUISA A REGIAO DA SUBESTACAO DO PONTO NOTAVEL
            Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(CLng(Id_Notabel_Point))

            'EXISTE REGIAO ASSOCIADA
            If CDbl(IIf(IsNumeric(Txt_Id_Regiao.Text), Txt_Id_Regiao.Text, 0)) > 0 Then Search_Sub_Table_LostFocus(Me, Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Regiao, False), "")

        End If

        'VERIFICA SE A SUBESTACAO ESTA PREENCHIDA
        If CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) = 0 Then

            'PESQUISA A SUBESTACAO DO PONTO NOTAVEL
            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(CLng(Id_Notabel_Point), Position)

            'EXISTE SUBESTACAO ASSOCIADA
            If CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 Then Search_Sub_Table_LostFocus(Me, Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Subestacao, False), "")

        End If

        'VERIFICA SE O ALIMENTADOR ESTA PREENCHIDO
        If CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 Then

            'PESQUISA O ALIMENTADOR DO PONTO NOTAVEL
            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(CLng(Id_Notabel_Point), Position, CLng(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)))

            'EXISTE ALIMENTADOR ASSOCIADO
            If CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) > 0 Then Search_Sub_Table_LostFocus(Me, Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Alimentador, False), "")

        End If

        'VERIFICA SE A UNIDADE SECCIONADORA ESTA PREENCHIDA
        If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)) > 0 Then

            'PESQUISA A UNIDADE SECCIONADORA DO PONTO NOTAVEL
            Txt_Id_Un_Seccionador.Text = Get_Id_Un_Seccionador_In_Segment_Medium_Voltage_In_Notable_Point(CLng(Id_Notabel_Point), Position, CLng(IIf(IsNumeric(Txt_Id_Subestacao.Text), Txt_Id_Subestacao.Text, 0)), CLng(IIf(IsNumeric(Txt_Id_Alimentador.Text), Txt_Id_Alimentador.Text, 0)))

            'EXISTE UNIDADE SECCIONADORA ASSOCIADA
            If CDbl(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text), Txt_Id_Un_Seccionador.Text, 0)) > 0 Then Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Seccionador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Seccionador.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Un_Seccionador, False), "")

        End If

    End Sub

#End Region

#Region " BOTOES "

    ''' <summary>
    ''' ACAO PARA  CHAMAR O FORMULÁRIO DE DESLOCAMENTO
    ''' </summary>
    Private Sub Btn_Deslocamento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Deslocamento.Click

        'VERIFICA SE AS COORDENADAS ESTAO PREENCHIDAS
        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) > 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) > 0 Then

            'CHAMA O FORMULARIO
            Dim lfrm_Displacement_apr_Element As New Falcon_Sys.Frm_Displacement_Segment
            ' The dialog is modeless and owned by this form, so this screen stays usable while it
            ' is open. It opens only when all four coordinates are positive; a zero, negative or
            ' non-numeric value in any of them makes the click do nothing.
            lfrm_Displacement_apr_Element.Show(Me)

        End If

    End Sub

    ''' <summary>
    ''' EVENTO QUE ATUALIZA AS INFORMACOES DO PONTO DE ORIGEM A PARTIR DOS PONTOS NOTAVEIS
    ''' </summary>
    Private Sub Btn_Refresh_Mcpse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Refresh_Mcpse.Click

        'PREENCHE OS CAMPOS DO PATRIMONIO
        Falcon_Dic.Clas_Patrimony.Set_Field_Mcpse(Me, IIf(istr_view_name.Trim.Length > 0, istr_view_name, istr_table_name))

        'VERIFICA A DATA DE IMOBILIZACAO
        If Dtp_Dt_Imobilizacao.Value.Year = 1900 AndAlso Dtp_Dt_Instalacao.Value.Year <> 1900 Then Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value

    End Sub

    ''' <summary>
    ''' Opens the medium-voltage segment swap dialog modally for the loaded record. Txt_Id must hold
    ''' a number greater than zero.
    ''' </summary>
    Private Sub Btn_Segmento_Media_Tensao_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Segmento_Media_Tensao_Dmv.Click

        'DECLARACAO DE VARIAVEIS
        Dim lstc_Parameters_Form As Call_Forms = Nothing

        lstc_Parameters_Form.Rule_Mov = CO_Rule_Mov_Pnt_Replace
        lstc_Parameters_Form.Id_Old = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'VERIFICA SE O CODIGO ESTA PREENCHIDO
        If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Then

            ' The dialog gets the movement rule and the segment id from this call.
            Dim lfrm_Movimento_Segmento_Media_Tensao_apr_Element As New Frm_Movimento_Segmento_Media_Tensao_Dmv(lstc_Parameters_Form)
            lfrm_Movimento_Segmento_Media_Tensao_apr_Element.ShowDialog(Me)

            ' Runs only after the modal dialog closes, reloading the segment by its id so the
            ' screen shows what the swap left. Txt_Id was checked as numeric just above.
            Me.Localizar(Convert.ToDouble(Txt_Id.Text), "")

        Else

            ' Shown when Txt_Id is empty, non-numeric or not greater than zero.
            MessageBox.Show("Para realizar a troca do segmento de média tensão é necessário selecionar ao menos um registro!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Opens the removal dialog modally for the loaded record. Txt_Id must hold a number greater
    ''' than zero.
    ''' </summary>
    Private Sub Btn_Retirar_Segmento_Media_Tensao_Dmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Retirar_Segmento_Media_Tensao_Dmv.Click

        'DECLARACAO DE VARIAVEIS
        Dim lstc_Parameters_Form As Call_Forms = Nothing

        lstc_Parameters_Form.Rule_Mov = CO_Rule_Mov_Pnt_Remove
        lstc_Parameters_Form.Id_Old = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))

        'VERIFICA SE O CODIGO ESTA PREENCHIDO
        If IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) > 0 Then

            Dim lfrm_Movimento_Segmento_Media_Tensao_apr_Element As New Frm_Movimento_Segmento_Media_Tensao_Dmv(lstc_Parameters_Form)
            lfrm_Movimento_Segmento_Media_Tensao_apr_Element.ShowDialog(Me)

            ' Reloads the segment by its id once the modal dialog closes, so the screen reflects
            ' the removal.
            Me.Localizar(Convert.ToDouble(Txt_Id.Text), "")

        Else

            ' Shown when Txt_Id is empty, non-numeric or not greater than zero.
            MessageBox.Show("Para realizar a desativação do segmento de média tensão é necessário selecionar ao menos um registro!", Falcon_Sup.Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

#End Region

End Class
