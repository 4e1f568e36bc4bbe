' Drives the event wiring and text building for a conductor-segment registration form. It covers
' the lookup, register and first/previous/next/last buttons for each related sub-table field, the
' id boxes that search when focus leaves them, and input filters for counts and measured values.
' The form flag ibln_control_search gates most handlers and is cleared while Localizar loads a
' record, so text written by the load does not start new searches. GotFocus stores the current id
' in idbl_Ctrl_Ids, and LostFocus searches only when the typed id differs from it. Whenever
' sub-table values change, Self_Description rebuilds Txt_Descricao and, depending on form flags,
' Txt_Sigla in one of two abbreviation formats.
Imports System.Windows.Forms
Imports Falcon_Sys.Clas_Main
Imports Falcon_Sup.Mod_Dates
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Mod_Crud
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_IBases
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Clas_Patrimony
Imports Falcon_Rel.Clas_Crystal_Reports
Imports Falcon_Rel.Mod_Load_Reports
Imports Falcon_Rel.Clas_Crystal_Reports.Clas_Reports
Imports System.Data.OleDb
Imports ADODB
Imports Falcon_Sup.Clas_PesquisarItens
Imports Falcon_Rel
Imports Falcon_Sup.Mod_Diretorios
Imports Falcon_Sys
Imports Falcon_App
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel.Clas_Crystal_Reports.Reports.Simple

Partial Public Class Frm_Cadastro_Segmento_Condutor
    Inherits System.Windows.Forms.Form

#Region "Declarações"

#End Region

#Region "Rotinas"

    ''' <summary>
    ''' Every sub-table lookup button shares this handler. The clicked button is passed on as the
    ''' sender, so both the shared search routine and the criterion builder can tell from its name
    ''' which sub-table field is meant.
    ''' </summary>
    Sub Btn_Localiza_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Localiza_Condutor_Geometria.Click, Btn_Localiza_Condutor_Formacao.Click, Btn_Localiza_Condutor_Isolacao_Fase_1.Click, Btn_Localiza_Condutor_Isolacao_Fase_2.Click, Btn_Localiza_Condutor_Isolacao_Fase_3.Click, Btn_Localiza_Condutor_Isolacao_Neutro.Click, Btn_Localiza_Condutor_Material_Fase_1.Click, Btn_Localiza_Condutor_Material_Fase_2.Click, Btn_Localiza_Condutor_Material_Fase_3.Click, Btn_Localiza_Condutor_Material_Neutro.Click, Btn_Localiza_Condutor_Bitola_Fase_1.Click, Btn_Localiza_Condutor_Bitola_Fase_2.Click, Btn_Localiza_Condutor_Bitola_Fase_3.Click, Btn_Localiza_Condutor_Bitola_Neutro.Click, Btn_Localiza_Material_Almox_Fase.Click, Btn_Localiza_Material_Almox_Neutro.Click, Btn_Localiza_Tipo_Classe_Tensao.Click, Btn_Localiza_Tipo_Resistencia_Regulatoria.Click, Btn_Localiza_Tipo_Fases_Polos.Click
        Search_Sub_Table_Click(Me, sender, Get_Criterion_Segmento_Condutor_Search_Sub_Table(Me, sender), "", "", False)
    End Sub

    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Cadastro_Condutor_Geometria.Click, Btn_Cadastro_Condutor_Formacao.Click, Btn_Cadastro_Condutor_Isolacao_Fase_1.Click, Btn_Cadastro_Condutor_Isolacao_Fase_2.Click, Btn_Cadastro_Condutor_Isolacao_Fase_3.Click, Btn_Cadastro_Condutor_Isolacao_Neutro.Click, Btn_Cadastro_Condutor_Material_Fase_1.Click, Btn_Cadastro_Condutor_Material_Fase_2.Click, Btn_Cadastro_Condutor_Material_Fase_3.Click, Btn_Cadastro_Condutor_Material_Neutro.Click, Btn_Cadastro_Condutor_Bitola_Fase_1.Click, Btn_Cadastro_Condutor_Bitola_Fase_2.Click, Btn_Cadastro_Condutor_Bitola_Fase_3.Click, Btn_Cadastro_Condutor_Bitola_Neutro.Click, Btn_Cadastro_Tipo_Classe_Tensao.Click, Btn_Cadastro_Tipo_Resistencia_Regulatoria.Click, Btn_Cadastro_Tipo_Fases_Polos.Click
        Dim fc As New Call_Forms
        Dim tb_ret As TextBox = Nothing
        Dim tb As TextBox
        Dim ctrl As Control()

        ' Finds the id text box paired with the clicked button by replacing the button-name
        ' constant with the text-box constant inside the button's name. The second argument, 1,
        ' converts to True, so controls nested in panels or tabs are also searched.
        ctrl = Controls.Find(sender.Name.ToString.Replace(CO_Button_Registration, CO_TextBox_Id), 1)

        ' If several controls match, the last one found is kept. The code expects each register
        ' button name to map onto an existing id text box.
        For i As Integer = 0 To ctrl.Length - 1
            tb = CType(ctrl(i), TextBox)
            If TypeOf tb Is TextBox Then
                tb_ret = tb
            End If
        Next
        'Força a chamada do formulário para preencher o campo.
        fc.Id = IIf(IsNumeric(tb_ret.Text), tb_ret.Text, 0)
        ' The called form gets the current id, which the previous line sets to 0 when the text
        ' isn't numeric. It also gets the same owner criterion that the lookup button uses for
        ' this field.
        fc.Criterion_Owner = Get_Criterion_Segmento_Condutor_Search_Sub_Table(Me, sender)
        Call_Form(Me, sender, fc)
    End Sub

    'Ok
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) Handles Btn_Reg_Ult_Condutor_Geometria.Click, Btn_Reg_Pri_Condutor_Geometria.Click, Btn_Reg_Prox_Condutor_Geometria.Click, Btn_Reg_Ant_Condutor_Geometria.Click, Btn_Reg_Ult_Condutor_Formacao.Click, Btn_Reg_Pri_Condutor_Formacao.Click, Btn_Reg_Prox_Condutor_Formacao.Click, Btn_Reg_Ant_Condutor_Formacao.Click, Btn_Reg_Ult_Condutor_Isolacao_Fase_1.Click, Btn_Reg_Pri_Condutor_Isolacao_Fase_1.Click, Btn_Reg_Prox_Condutor_Isolacao_Fase_1.Click, Btn_Reg_Ant_Condutor_Isolacao_Fase_1.Click, Btn_Reg_Ult_Condutor_Isolacao_Fase_2.Click, Btn_Reg_Pri_Condutor_Isolacao_Fase_2.Click, Btn_Reg_Prox_Condutor_Isolacao_Fase_2.Click, Btn_Reg_Ant_Condutor_Isolacao_Fase_2.Click, Btn_Reg_Ult_Condutor_Isolacao_Fase_3.Click, Btn_Reg_Pri_Condutor_Isolacao_Fase_3.Click, Btn_Reg_Prox_Condutor_Isolacao_Fase_3.Click, Btn_Reg_Ant_Condutor_Isolacao_Fase_3.Click, Btn_Reg_Ult_Condutor_Isolacao_Neutro.Click, Btn_Reg_Pri_Condutor_Isolacao_Neutro.Click, Btn_Reg_Prox_Condutor_Isolacao_Neutro.Click, Btn_Reg_Ant_Condutor_Isolacao_Neutro.Click, Btn_Reg_Ult_Condutor_Material_Fase_1.Click, Btn_Reg_Pri_Condutor_Material_Fase_1.Click, Btn_Reg_Prox_Condutor_Material_Fase_1.Click, Btn_Reg_Ant_Condutor_Material_Fase_1.Click, Btn_Reg_Ult_Condutor_Material_Fase_2.Click, Btn_Reg_Pri_Condutor_Material_Fase_2.Click, Btn_Reg_Prox_Condutor_Material_Fase_2.Click, Btn_Reg_Ant_Condutor_Material_Fase_2.Click, Btn_Reg_Ult_Condutor_Material_Fase_3.Click, Btn_Reg_Pri_Condutor_Material_Fase_3.Click, Btn_Reg_Prox_Condutor_Material_Fase_3.Click, Btn_Reg_Ant_Condutor_Material_Fase_3.Click, Btn_Reg_Ult_Condutor_Material_Neutro.Click, Btn_Reg_Pri_Condutor_Material_Neutro.Click, Btn_Reg_Prox_Condutor_Material_Neutro.Click, Btn_Reg_Ant_Condutor_Material_Neutro.Click, Btn_Reg_Ult_Condutor_Bitola_Fase_1.Click, Btn_Reg_Pri_Condutor_Bitola_Fase_1.Click, Btn_Reg_Prox_Condutor_Bitola_Fase_1.Click, Btn_Reg_Ant_Condutor_Bitola_Fase_1.Click, Btn_Reg_Ult_Condutor_Bitola_Fase_2.Click, Btn_Reg_Pri_Condutor_Bitola_Fase_2.Click, Btn_Reg_Prox_Condutor_Bitola_Fase_2.Click, Btn_Reg_Ant_Condutor_Bitola_Fase_2.Click, Btn_Reg_Ult_Condutor_Bitola_Fase_3.Click, Btn_Reg_Pri_Condutor_Bitola_Fase_3.Click, Btn_Reg_Prox_Condutor_Bitola_Fase_3.Click, Btn_Reg_Ant_Condutor_Bitola_Fase_3.Click, Btn_Reg_Ult_Condutor_Bitola_Neutro.Click, Btn_Reg_Pri_Condutor_Bitola_Neutro.Click, Btn_Reg_Prox_Condutor_Bitola_Neutro.Click, Btn_Reg_Ant_Condutor_Bitola_Neutro.Click, Btn_Reg_Ult_Material_Almox_Fase.Click, Btn_Reg_Pri_Material_Almox_Fase.Click, Btn_Reg_Prox_Material_Almox_Fase.Click, Btn_Reg_Ant_Material_Almox_Fase.Click, Btn_Reg_Ult_Material_Almox_Neutro.Click, Btn_Reg_Pri_Material_Almox_Neutro.Click, Btn_Reg_Prox_Material_Almox_Neutro.Click, Btn_Reg_Ant_Material_Almox_Neutro.Click, Btn_Reg_Ult_Tipo_Classe_Tensao.Click, Btn_Reg_Pri_Tipo_Classe_Tensao.Click, Btn_Reg_Prox_Tipo_Classe_Tensao.Click, Btn_Reg_Ant_Tipo_Classe_Tensao.Click, Btn_Reg_Ult_Tipo_Resistencia_Regulatoria.Click, Btn_Reg_Pri_Tipo_Resistencia_Regulatoria.Click, Btn_Reg_Prox_Tipo_Resistencia_Regulatoria.Click, Btn_Reg_Ant_Tipo_Resistencia_Regulatoria.Click, Btn_Reg_Ult_Tipo_Fases_Polos.Click, Btn_Reg_Pri_Tipo_Fases_Polos.Click, Btn_Reg_Prox_Tipo_Fases_Polos.Click, Btn_Reg_Ant_Tipo_Fases_Polos.Click
        'Navega nos registros das subtabelas da abra de registro.    
        Navigate_Sub_Tables(sender, Get_Control_Fields_Sub_Tables(Me, sender.name, False, "", True, True, False, False, ""), Get_Criterion_Segmento_Condutor_Search_Sub_Table(Me, sender), "", Me)
        ' The navigation call fills the sub-table fields with the neighbouring record, so the
        ' description and abbreviation, which are built from those fields, must be rebuilt
        ' afterwards.
        Self_Description()
    End Sub

    'Ok
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id_Condutor_Geometria.LostFocus, Txt_Id_Condutor_Formacao.LostFocus, Txt_Id_Condutor_Isolacao_Fase_1.LostFocus, Txt_Id_Condutor_Isolacao_Fase_2.LostFocus, Txt_Id_Condutor_Isolacao_Fase_3.LostFocus, Txt_Id_Condutor_Isolacao_Neutro.LostFocus, Txt_Id_Condutor_Material_Fase_1.LostFocus, Txt_Id_Condutor_Material_Fase_2.LostFocus, Txt_Id_Condutor_Material_Fase_3.LostFocus, Txt_Id_Condutor_Material_Neutro.LostFocus, Txt_Id_Condutor_Bitola_Fase_1.LostFocus, Txt_Id_Condutor_Bitola_Fase_2.LostFocus, Txt_Id_Condutor_Bitola_Fase_3.LostFocus, Txt_Id_Condutor_Bitola_Neutro.LostFocus, Txt_Id_Material_Almox_Fase.LostFocus, Txt_Id_Material_Almox_Neutro.LostFocus, Txt_Id_Tipo_Classe_Tensao.LostFocus, Txt_Id_Tipo_Resistencia_Regulatoria.LostFocus, Txt_Id_Tipo_Fases_Polos.LostFocus
        ' The flag is False while Localizar loads a record, so text written into these boxes
        ' during a load does not start searches of its own.
        If ibln_control_search Then
            ' Empty or non-numeric text counts as 0 and is skipped, so clearing a box does not
            ' search. Example: "abc" becomes 0 and nothing happens.
            If Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0)) > 0 Then                                       'Possui conteúdo válido?
                ' idbl_Ctrl_Ids is the id captured when the box got focus. Example: the box held
                ' 12 on entry; leaving it with 12 does nothing, while leaving it with 15 searches
                ' for 15.
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.Text) Then                                                      'Houve troca de Id?
                    ' Looks up the typed id in the sub-table linked to this box, using that box's
                    ' field set and owner criterion.
                    Search_Sub_Table_LostFocus(Me, sender, Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Condutor_Search_Sub_Table(Me, sender), "")                  'Tenta localizar o Id digitado.
                End If
            End If

            ' Runs on every gated focus loss, even when no search took place, so the description
            ' always reflects the current box contents.
            Self_Description()
        End If
    End Sub

    'Ok
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        ' Same change-detection scheme as the sub-table boxes, but for the form's own record,
        ' which is loaded through Localizar.
        If ibln_control_search Then
            If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then   'Possui conteúdo válido?
                If idbl_Ctrl_Ids <> Convert.ToDouble(sender.text) Then          'Houve troca de Id?
                    ' The empty string is the default navigation type, so the exact id is
                    ' requested.
                    Localizar(Convert.ToDouble(sender.Text), "")                    'Tenta localizar o Id digitado.
                End If
            Else
                ' Only a blank box is reset to "0". Text that is zero, or numeric but not
                ' positive, is left as typed.
                If sender.Text.ToString.Trim.Length = 0 Then
                    sender.Text = "0"
                End If
            End If
        End If
    End Sub

    'Ok
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus, Txt_Id_Condutor_Geometria.GotFocus, Txt_Id_Condutor_Formacao.GotFocus, Txt_Id_Condutor_Isolacao_Fase_1.GotFocus, Txt_Id_Condutor_Isolacao_Fase_2.GotFocus, Txt_Id_Condutor_Isolacao_Fase_3.GotFocus, Txt_Id_Condutor_Isolacao_Neutro.GotFocus, Txt_Id_Condutor_Material_Fase_1.GotFocus, Txt_Id_Condutor_Material_Fase_2.GotFocus, Txt_Id_Condutor_Material_Fase_3.GotFocus, Txt_Id_Condutor_Material_Neutro.GotFocus, Txt_Id_Condutor_Bitola_Fase_1.GotFocus, Txt_Id_Condutor_Bitola_Fase_2.GotFocus, Txt_Id_Condutor_Bitola_Fase_3.GotFocus, Txt_Id_Condutor_Bitola_Neutro.GotFocus, Txt_Id_Material_Almox_Fase.GotFocus, Txt_Id_Material_Almox_Neutro.GotFocus, Txt_Id_Tipo_Classe_Tensao.GotFocus, Txt_Id_Tipo_Resistencia_Regulatoria.GotFocus, Txt_Id_Tipo_Fases_Polos.GotFocus
        ' Shared by the main id box and every sub-table id box. The captured value is the baseline
        ' that both LostFocus handlers compare against.
        If ibln_control_search Then
            sender.SelectAll()
            ' Non-numeric text is stored as 0. Because Localizar clears the gate before calling
            ' Txt_Id.Focus, the focus it sets does not reach this line, and the baseline stays the
            ' value Localizar recorded.
            idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
        End If
    End Sub

    'Ok
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress, Txt_Id_Condutor_Geometria.KeyPress, Txt_Id_Condutor_Formacao.KeyPress, Txt_Id_Condutor_Isolacao_Fase_1.KeyPress, Txt_Id_Condutor_Isolacao_Fase_2.KeyPress, Txt_Id_Condutor_Isolacao_Fase_3.KeyPress, Txt_Id_Condutor_Isolacao_Neutro.KeyPress, Txt_Id_Condutor_Material_Fase_1.KeyPress, Txt_Id_Condutor_Material_Fase_2.KeyPress, Txt_Id_Condutor_Material_Fase_3.KeyPress, Txt_Id_Condutor_Material_Neutro.KeyPress, Txt_Id_Condutor_Bitola_Fase_1.KeyPress, Txt_Id_Condutor_Bitola_Fase_2.KeyPress, Txt_Id_Condutor_Bitola_Fase_3.KeyPress, Txt_Id_Condutor_Bitola_Neutro.KeyPress, Txt_Qt_Fases.KeyPress, Txt_Id_Material_Almox_Fase.KeyPress, Txt_Id_Material_Almox_Neutro.KeyPress, Txt_Id_Tipo_Classe_Tensao.KeyPress, Txt_Qt_Fios.KeyPress, Txt_Id_Tipo_Resistencia_Regulatoria.KeyPress, Txt_Id_Tipo_Fases_Polos.KeyPress
        ' Also wired to Txt_Qt_Fases and Txt_Qt_Fios, which hold counts rather than ids.
        ' Txt_Qt_Fases is read directly into the first abbreviation format.
        Integer_Only(e.KeyChar, ControlChars.NullChar)
    End Sub

    'Ok
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id_Condutor_Geometria.KeyDown, Txt_Id_Condutor_Formacao.KeyDown, Txt_Id_Condutor_Isolacao_Fase_1.KeyDown, Txt_Id_Condutor_Isolacao_Fase_2.KeyDown, Txt_Id_Condutor_Isolacao_Fase_3.KeyDown, Txt_Id_Condutor_Isolacao_Neutro.KeyDown, Txt_Id_Condutor_Material_Fase_1.KeyDown, Txt_Id_Condutor_Material_Fase_2.KeyDown, Txt_Id_Condutor_Material_Fase_3.KeyDown, Txt_Id_Condutor_Material_Neutro.KeyDown, Txt_Id_Condutor_Bitola_Fase_1.KeyDown, Txt_Id_Condutor_Bitola_Fase_2.KeyDown, Txt_Id_Condutor_Bitola_Fase_3.KeyDown, Txt_Id_Condutor_Bitola_Neutro.KeyDown, Txt_Id_Material_Almox_Fase.KeyDown, Txt_Id_Material_Almox_Neutro.KeyDown, Txt_Id_Tipo_Classe_Tensao.KeyDown, Txt_Id_Tipo_Resistencia_Regulatoria.KeyDown, Txt_Id_Tipo_Fases_Polos.KeyDown
        ' F3 in a sub-table id box acts like clicking the lookup button paired with that box.
        Dim btn_src As Button = Nothing
        Dim btns As Control()
        Dim bt As Button

        'Executa a procura
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key stops F3 from also reaching the text box.
            e.SuppressKeyPress = True
            'Pressionando - F3.
            btns = Me.Controls.Find(sender.Name.ToString.Replace(CO_TextBox_Id, CO_Button_Search), True)

            ' The last Button whose name matches is kept as the sender for the lookup.
            For i As Integer = 0 To btns.Length - 1
                bt = CType(btns(i), Button)
                If TypeOf bt Is Button Then
                    btn_src = bt
                End If
            Next
            ' Calls, late-bound on this form, the method named by the constant. The found button
            ' is passed as the sender, so that method sees a button name rather than the text box
            ' name.
            CallByName(Me, CO_Method_Button_Search_Sub_Tables, CallType.Method, btn_src, e)                                 'Procedure que atende os botões de procura.
        End If
    End Sub

    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        ' In the main id box, F3 is forwarded to the toolbar's search button, so it follows the
        ' same path as clicking that button.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            'Pressionando - F3.
            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        End If
    End Sub

    'Ok
    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Sigla.GotFocus, Txt_Descricao.GotFocus
        ' Selects all the text on entry, so typing replaces the whole value.
        If ibln_control_search Then
            sender.SelectAll()
        End If
    End Sub

    'Ok
    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Re-cases the description when focus leaves the box, using the shared Get_First_ToUpper
        ' routine with False as its second argument.
        If ibln_control_search Then
            sender.Text = (Get_First_ToUpper(sender.Text.ToString, False))                   'Primeira Letra do campo para Maiúsculo.
        End If
    End Sub

    'Ok
    Private Sub Txt_Id_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Condutor_Geometria.TextChanged, Txt_Id_Condutor_Formacao.TextChanged, Txt_Id_Condutor_Isolacao_Fase_1.TextChanged, Txt_Id_Condutor_Isolacao_Fase_2.TextChanged, Txt_Id_Condutor_Isolacao_Fase_3.TextChanged, Txt_Id_Condutor_Isolacao_Neutro.TextChanged, Txt_Id_Condutor_Material_Fase_1.TextChanged, Txt_Id_Condutor_Material_Fase_2.TextChanged, Txt_Id_Condutor_Material_Fase_3.TextChanged, Txt_Id_Condutor_Material_Neutro.TextChanged, Txt_Id_Condutor_Bitola_Fase_1.TextChanged, Txt_Id_Condutor_Bitola_Fase_2.TextChanged, Txt_Id_Condutor_Bitola_Fase_3.TextChanged, Txt_Id_Condutor_Bitola_Neutro.TextChanged
        ' Only the fourteen conductor id boxes are wired here. The warehouse material and type
        ' boxes do not rebuild the description when their text changes.
        If ibln_control_search Then
            Self_Description()
        End If
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vl_Corrente_Maxima.KeyPress, Txt_Vl_Corrente_Nominal.KeyPress, Txt_Vl_X1.KeyPress, Txt_Vl_R1.KeyPress, Txt_Vl_Fator_Conversao_Fase.KeyPress, Txt_Vl_XN.KeyPress, Txt_Vl_RN.KeyPress, Txt_Vl_X0.KeyPress, Txt_Vl_R0.KeyPress, Txt_Vl_Tracao_Projeto_Neutro.KeyPress, Txt_Vl_Tracao_Projeto_Fase.KeyPress, Txt_Vl_Fator_Conversao_Neutro.KeyPress
        ' Every measured-value field is given the same limits, so changing this pair changes all
        ' of them together.
        Decimal_Only(sender, e, 19, 2)
    End Sub

    'Ok
    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) Handles Txt_Vl_Corrente_Maxima.LostFocus, Txt_Vl_Corrente_Nominal.LostFocus, Txt_Vl_X1.LostFocus, Txt_Vl_R1.LostFocus, Txt_Vl_Fator_Conversao_Fase.LostFocus, Txt_Vl_XN.LostFocus, Txt_Vl_RN.LostFocus, Txt_Vl_X0.LostFocus, Txt_Vl_R0.LostFocus, Txt_Vl_Fator_Conversao_Neutro.LostFocus, Txt_Vl_Tracao_Projeto_Neutro.LostFocus, Txt_Vl_Tracao_Projeto_Fase.LostFocus
        If ibln_control_search Then
            ' Formats the value when the box is left. The matching GotFocus handler undoes this so
            ' the user edits a plain number.
            Format_Number_Tag(sender)
        End If
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) Handles Txt_Vl_Corrente_Maxima.GotFocus, Txt_Vl_Corrente_Nominal.GotFocus, Txt_Vl_X1.GotFocus, Txt_Vl_R1.GotFocus, Txt_Vl_Fator_Conversao_Fase.GotFocus, Txt_Vl_XN.GotFocus, Txt_Vl_RN.GotFocus, Txt_Vl_X0.GotFocus, Txt_Vl_R0.GotFocus, Txt_Vl_Tracao_Projeto_Neutro.GotFocus, Txt_Vl_Tracao_Projeto_Fase.GotFocus, Txt_Vl_Fator_Conversao_Neutro.GotFocus
        If ibln_control_search Then
            ' Replaces the formatted text with its plain Double value, so a non-numeric entry
            ' becomes "0" before editing starts.
            sender.Text = Convert.ToDouble(IIf(IsNumeric(sender.Text), sender.Text, 0))
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' This second TextChanged handler on the geometry box is not gated by ibln_control_search, so
    ''' it also fires when text is written while a record loads.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Condutor_Geometria.TextChanged
        ' Compares the normalized name of the sender with the geometry table constant. Only that
        ' case is handled.
        Select Case Normalize_Table_Name(sender.Name.ToString)
            Case CO_Table_Condutor_Geometria
                ' Changing geometry resets the formation id to "0". The formation box has its own
                ' TextChanged handler, so this can in turn rebuild the description.
                Txt_Id_Condutor_Formacao.Text = "0"
        End Select
    End Sub

    ''' <summary>
    ''' First abbreviation format: formation abbreviation, phase count, "#", then a cable layout
    ''' string. Example: formation "T", Txt_Qt_Fases "2", phase 1 gauge "35", phase 1 material "CA"
    ''' and neutral gauge "NI" give "T2#3x(1x35)CA".
    ''' </summary>
    Private Sub Self_Surname_Mod_1()
        Dim vstr_linha As String = String.Empty

        ' The match is on the untrimmed formation abbreviation, so any other value, including a
        ' padded one, falls through to Case Else.
        Select Case Txt_Sg_Condutor_Formacao.Text
            ' A formation of "NI" leaves the layout empty, so the result is just "NI", the count
            ' and "#".
            Case "NI"
                vstr_linha = ""
            Case "D"
                ' In cases D and T, a neutral gauge that contains "NI" anywhere drops the neutral.
                ' Case Else instead requires the trimmed text to equal "NI".
                If Txt_Sg_Condutor_Bitola_Neutro.Text.Contains("NI") Then
                    vstr_linha = "2x(" & "1x" & Txt_Sg_Condutor_Bitola_Fase_1.Text & ")" & Txt_Sg_Condutor_Material_Fase_1.Text
                Else
                    ' Example: phase gauge "35", neutral gauge "25", neutral material "CU" and
                    ' phase material "CA" give "1x(1x35+25CU)CA".
                    vstr_linha = "1x(" & "1x" & Txt_Sg_Condutor_Bitola_Fase_1.Text & "+" & Txt_Sg_Condutor_Bitola_Neutro.Text & Txt_Sg_Condutor_Material_Neutro.Text & ")" & Txt_Sg_Condutor_Material_Fase_1.Text
                End If
            Case "T"
                If Txt_Sg_Condutor_Bitola_Neutro.Text.Contains("NI") Then
                    vstr_linha = "3x(" & "1x" & Txt_Sg_Condutor_Bitola_Fase_1.Text & ")" & Txt_Sg_Condutor_Material_Fase_1.Text
                Else
                    vstr_linha = "2x(" & "1x" & Txt_Sg_Condutor_Bitola_Fase_1.Text & "+" & Txt_Sg_Condutor_Bitola_Neutro.Text & Txt_Sg_Condutor_Material_Neutro.Text & ")" & Txt_Sg_Condutor_Material_Fase_1.Text
                End If
            Case "Q"
                ' Case Q always includes the neutral, without checking for "NI".
                vstr_linha = "3x(" & "1x" & Txt_Sg_Condutor_Bitola_Fase_1.Text & "+" & Txt_Sg_Condutor_Bitola_Neutro.Text & Txt_Sg_Condutor_Material_Neutro.Text & ")" & Txt_Sg_Condutor_Material_Fase_1.Text
            Case Else
                If Txt_Sg_Condutor_Bitola_Neutro.Text.Trim = "NI" Then
                    vstr_linha = Txt_Sg_Condutor_Bitola_Fase_1.Text & Txt_Sg_Condutor_Material_Fase_1.Text
                Else
                    ' Example: gauge "4", neutral gauge "6", neutral material "CU" and phase
                    ' material "AL" give "4(6CU)AL". With a blank neutral material the
                    ' parenthesised part is omitted, giving "4AL".
                    vstr_linha = Txt_Sg_Condutor_Bitola_Fase_1.Text & IIf(Txt_Sg_Condutor_Material_Neutro.Text.Trim.Length > 0, "(" & Txt_Sg_Condutor_Bitola_Neutro.Text & Txt_Sg_Condutor_Material_Neutro.Text & ")", "") & Txt_Sg_Condutor_Material_Fase_1.Text
                End If
        End Select
        ' Unlike the second format, this result is not truncated.
        Txt_Sigla.Text = Txt_Sg_Condutor_Formacao.Text & Txt_Qt_Fases.Text & "#" & vstr_linha
    End Sub

    ''' <summary>
    ''' Second abbreviation format: geometry-formation, then each phase as material-isolation-gauge,
    ''' with identical phases merged under a count and the neutral in parentheses.
    ''' </summary>
    Private Sub Self_Surname_Mod_2()
        Dim vstr_linha As String = String.Empty
        Dim vstr_fase_1 As String = String.Empty
        Dim vstr_fase_2 As String = String.Empty
        Dim vstr_fase_3 As String = String.Empty
        Dim vstr_neutro As String = String.Empty

        ' Geometry and formation are joined with "-". Each phase string is built the same way so
        ' that equal phases compare as equal strings.
        vstr_linha = Txt_Sg_Condutor_Geometria.Text.Trim & "-" & Txt_Sg_Condutor_Formacao.Text.Trim

        'Fase 1
        vstr_fase_1 = Txt_Sg_Condutor_Material_Fase_1.Text.Trim & "-" & Txt_Sg_Condutor_Isolacao_Fase_1.Text.Trim & "-" & Txt_Sg_Condutor_Bitola_Fase_1.Text.Trim

        'Fase 2
        vstr_fase_2 = Txt_Sg_Condutor_Material_Fase_2.Text.Trim & "-" & Txt_Sg_Condutor_Isolacao_Fase_2.Text.Trim & "-" & Txt_Sg_Condutor_Bitola_Fase_2.Text.Trim

        'Fase 3
        vstr_fase_3 = Txt_Sg_Condutor_Material_Fase_3.Text.Trim & "-" & Txt_Sg_Condutor_Isolacao_Fase_3.Text.Trim & "-" & Txt_Sg_Condutor_Bitola_Fase_3.Text.Trim

        'Neutro
        vstr_neutro = Txt_Sg_Condutor_Material_Neutro.Text.Trim & "-" & Txt_Sg_Condutor_Isolacao_Neutro.Text.Trim & "-" & Txt_Sg_Condutor_Bitola_Neutro.Text.Trim

        'Monta Fase 1
        If Txt_Sg_Condutor_Material_Fase_1.Text.Trim <> "NI" Then
            ' Example: if all three phases are "CA-XLPE-35", this appends "[3#CA-XLPE-35]", and
            ' the phase 2 and phase 3 blocks then add nothing because each equals phase 1.
            If vstr_fase_1 = vstr_fase_2 And vstr_fase_1 = vstr_fase_3 Then
                'Monts Fase1,Fase2 e Fase3.            
                vstr_linha = vstr_linha & "[3#" & vstr_fase_1 & "]"
            Else
                ' Phase 1 matches one other phase. Example: phase 1 equals phase 3 but not phase 2
                ' gives "[2#f1]", and phase 2 later adds "[1#f2]".
                If vstr_fase_1 = vstr_fase_2 Or vstr_fase_1 = vstr_fase_3 Then
                    'Monta Fase1 e Fase2 ou Fase1 e Fase3.
                    vstr_linha = vstr_linha & "[2#" & vstr_fase_1 & "]"
                Else
                    'Monta apenas a Fase 1.
                    vstr_linha = vstr_linha & "[1#" & vstr_fase_1 & "]"
                End If
            End If
        End If

        'Monta Fase 2
        If Txt_Sg_Condutor_Material_Fase_2.Text.Trim <> "NI" Then
            ' Phase 2 is written only when it differs from phase 1, so a match already counted
            ' under phase 1 is not repeated. If it equals phase 3, both are counted here as
            ' "[2#...]".
            If (vstr_fase_2 <> vstr_fase_1) And (vstr_fase_2 = vstr_fase_3) Then
                'Monta Fase 2.
                vstr_linha = vstr_linha & "[2#" & vstr_fase_2 & "]"
            Else
                If (vstr_fase_2 <> vstr_fase_1) And (vstr_fase_2 <> vstr_fase_3) Then
                    'Monta Fase 2.
                    vstr_linha = vstr_linha & "[1#" & vstr_fase_2 & "]"
                End If
            End If
        End If

        'Monta Fase 3
        If Txt_Sg_Condutor_Material_Fase_3.Text.Trim <> "NI" Then
            ' Phase 3 is written only when it matches neither of the other phases. Every match
            ' involving it has already been counted above.
            If (vstr_fase_3 <> vstr_fase_1) And (vstr_fase_3 <> vstr_fase_2) Then
                'Monta Fase 3.
                vstr_linha = vstr_linha & "[1#" & vstr_fase_3 & "]"
            End If
        End If

        'Monta Neutro
        If Txt_Sg_Condutor_Material_Neutro.Text.Trim <> "NI" Then
            ' The neutral is included unless its material abbreviation is "NI". Its isolation and
            ' gauge are not checked.
            vstr_linha = vstr_linha & "(" & vstr_neutro & ")"
        End If

        ' Caps the abbreviation at 100 characters. Shorter strings are kept whole.
        Txt_Sigla.Text = Strings.Left(vstr_linha, 100)
    End Sub

    ''' <summary>
    ''' Rebuilds the description with the same phase-grouping rules as the second abbreviation
    ''' format, but from the description boxes. It then rebuilds the abbreviation when that option
    ''' is on.
    ''' </summary>
    Private Sub Self_Description()
        Dim vstr_linha As String = String.Empty
        Dim vstr_fase_1 As String = String.Empty
        Dim vstr_fase_2 As String = String.Empty
        Dim vstr_fase_3 As String = String.Empty
        Dim vstr_neutro As String = String.Empty

        ' The description and abbreviation are controlled by separate flags. With both off, this
        ' routine changes nothing.
        If ibln_Self_Description Then
            ' Geometry and formation are joined with ", " here, whereas the abbreviation joins
            ' them with "-".
            vstr_linha = Txt_Ds_Condutor_Geometria.Text.Trim & ", " & Txt_Ds_Condutor_Formacao.Text.Trim

            'Fase 1
            vstr_fase_1 = Txt_Ds_Condutor_Material_Fase_1.Text.Trim & "-" & Txt_Ds_Condutor_Isolacao_Fase_1.Text.Trim & "-" & Txt_Ds_Condutor_Bitola_Fase_1.Text.Trim

            'Fase 2
            vstr_fase_2 = Txt_Ds_Condutor_Material_Fase_2.Text.Trim & "-" & Txt_Ds_Condutor_Isolacao_Fase_2.Text.Trim & "-" & Txt_Ds_Condutor_Bitola_Fase_2.Text.Trim

            'Fase 3
            vstr_fase_3 = Txt_Ds_Condutor_Material_Fase_3.Text.Trim & "-" & Txt_Ds_Condutor_Isolacao_Fase_3.Text.Trim & "-" & Txt_Ds_Condutor_Bitola_Fase_3.Text.Trim

            'Neutro
            vstr_neutro = Txt_Ds_Condutor_Material_Neutro.Text.Trim & "-" & Txt_Ds_Condutor_Isolacao_Neutro.Text.Trim & "-" & Txt_Ds_Condutor_Bitola_Neutro.Text.Trim

            'Monta Fase 1
            If Txt_Sg_Condutor_Material_Fase_1.Text.Trim <> "NI" Then
                ' Grouping compares the description strings. However, whether each phase and the
                ' neutral appear at all is decided by the abbreviation material boxes, which must
                ' therefore already be filled.
                If vstr_fase_1 = vstr_fase_2 And vstr_fase_1 = vstr_fase_3 Then
                    'Monts Fase1,Fase2 e Fase3.
                    vstr_linha = vstr_linha & "[3#" & vstr_fase_1 & "]"
                Else
                    If vstr_fase_1 = vstr_fase_2 Or vstr_fase_1 = vstr_fase_3 Then
                        'Monta Fase1 e Fase2 ou Fase1 e Fase3.
                        vstr_linha = vstr_linha & "[2#" & vstr_fase_1 & "]"
                    Else
                        'Monta apenas a Fase 1.
                        vstr_linha = vstr_linha & "[1#" & vstr_fase_1 & "]"
                    End If
                End If
            End If

            'Monta Fase 2
            If Txt_Sg_Condutor_Material_Fase_2.Text.Trim <> "NI" Then
                ' Same rule as the abbreviation: phase 2 appears only when it differs from phase
                ' 1, counted as 2 when it also equals phase 3.
                If (vstr_fase_2 <> vstr_fase_1) And (vstr_fase_2 = vstr_fase_3) Then
                    'Monta Fase 2.
                    vstr_linha = vstr_linha & "[2#" & vstr_fase_2 & "]"
                Else
                    If (vstr_fase_2 <> vstr_fase_1) And (vstr_fase_2 <> vstr_fase_3) Then
                        'Monta Fase 2.
                        vstr_linha = vstr_linha & "[1#" & vstr_fase_2 & "]"
                    End If
                End If
            End If

            'Monta Fase 3
            If Txt_Sg_Condutor_Material_Fase_3.Text.Trim <> "NI" Then
                ' Phase 3 is added only when it is distinct from both other phases.
                If (vstr_fase_3 <> vstr_fase_1) And (vstr_fase_3 <> vstr_fase_2) Then
                    'Monta Fase 3.
                    vstr_linha = vstr_linha & "[1#" & vstr_fase_3 & "]"
                End If
            End If

            'Monta Neutro
            If Txt_Sg_Condutor_Material_Neutro.Text.Trim <> "NI" Then
                ' The neutral description is appended unless the neutral material abbreviation is
                ' "NI".
                vstr_linha = vstr_linha & "(" & vstr_neutro & ")"
            End If

            ' Caps the description at 255 characters.
            Txt_Descricao.Text = Strings.Left(vstr_linha, 255)
        End If
        If ibln_Self_Surname Then
            ' A mode of 1 selects the first format. Any other value, including 0, selects the
            ' second.
            If iint_Self_Surname_Mod = 1 Then
                Self_Surname_Mod_1()
            Else
                Self_Surname_Mod_2()
            End If
        End If
    End Sub

    Private Sub Btn_Refresh_Mcpse_Click(sender As Object, e As EventArgs) Handles Btn_Refresh_Mcpse.Click
        ' Uses the view name when it is not blank, and otherwise the table name. Localizar makes
        ' the same choice.
        Set_Field_Mcpse(Me, CStr(IIf(istr_View_Name.Trim.Length > 0, istr_View_Name, istr_Table_Name)))
    End Sub

    ''' <summary>
    ''' Loads the form's own record by id. The search gate stays off throughout, so text written by
    ''' the load does not start sub-table searches or rebuild the description.
    ''' </summary>
    Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
        Dim le_Ctl_Return As Integer = -1
        ibln_control_search = False                                                                         'Desilita todos os controles de pesquisa de setor.            
        ' The return code drives what follows: 1 when a record was loaded, 0 when none was, and -1
        ' skips the rest of the block.
        le_Ctl_Return = Search(Me, ICtrl_Fields_Control_Search, CStr(IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name)), Id, istr_Criterion_Owner, Navigate_Type, "", False)
        If le_Ctl_Return > -1 Then
            If le_Ctl_Return = 1 Then
                ' On a load, the loaded id becomes the baseline, so leaving the id box unchanged
                ' does not search again.
                idbl_Ctrl_Ids = Convert.ToDouble(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
            ElseIf le_Ctl_Return = 0 Then
                ' When no record matched, the id is reset to "0" and focus returned, but only if
                ' the box can take input.
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            ' Resets the toolbar buttons for the search action whenever the search returned 0 or
            ' 1.
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' When an owner criterion is set, the id box is disabled after every search, whatever the
        ' result.
        If istr_Criterion_Owner.Trim.Length > 0 Then
            Txt_Id.Enabled = False                                                                          'Desabilita a caixa de texto Id.
        End If
        ' Search handlers are re-enabled only after all the loaded text is in place.
        ibln_control_search = True
    End Sub

    'Localiza o Id informado.
    Sub Localizar_Sub_Tabelas(Id As Double, Table_Name As String)
        ' Tables outside the warehouse schema use field sets built for the table name, with
        ' backticks removed. Only this branch rebuilds the description.
        If Not Clas_Objetos.Valid_Schema_Warehouse(Table_Name) Then
            Search_Sub_Table_Default(Id, Table_Name, Get_Control_Fields_Sub_Tables(Me, Table_Name.Replace("`", ""), False, "", True, True, False, True, ""), "", CO_Navigate_Broad, "", "", Nothing)
            Self_Description()
        Else
            ' Warehouse tables have the warehouse database prefix removed. They then use the phase
            ' field set when the lowercased name contains "_fase", and the neutral field set
            ' otherwise.
            If Table_Name.ToLower.Contains("_fase") Then
                Table_Name = Table_Name.Replace(Falcon_Sup.Clas_Main.Integracao.BD_Almox & ".", "")
                Search_Sub_Table_Default(Id, Table_Name, ICtrl_Warehouse_Phase_Fields_Control_Search, "", CO_Navigate_Broad, Falcon_Sup.Clas_Main.Integracao.BD_Almox, "", Nothing)
            Else
                Table_Name = Table_Name.Replace(Falcon_Sup.Clas_Main.Integracao.BD_Almox & ".", "")
                Search_Sub_Table_Default(Id, Table_Name, ICtrl_Warehouse_Neutral_Fields_Control_Search, "", CO_Navigate_Broad, Falcon_Sup.Clas_Main.Integracao.BD_Almox, "", Nothing)
            End If
        End If
    End Sub
#End Region

End Class
