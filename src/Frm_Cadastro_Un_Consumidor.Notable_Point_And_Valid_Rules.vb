' Fills a consumer unit's network fields from the chosen notable point and checks the form's
' business rules, with all shared state held in the form's text boxes.
' Fill_Fields_In_Notable_Point works down a chain: notable point, region, substation, feeder,
' transformer unit and seccionador. Each id is looked up only when its box is empty and the ids
' above it are positive, and each positive id is refreshed through Search_Sub_Table_LostFocus. The
' method then derives a position. Valid_Rules tests its rules in a fixed order, shows only the
' first failing rule's message and returns False.
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Imports System.Math
Imports System.Runtime.InteropServices

Partial Public Class Frm_Cadastro_Un_Consumidor
    Inherits System.Windows.Forms.Form

#Region "Seccionador"

    ''' <summary>
    ''' Fills the hierarchy top-down, so each step reads ids written by the steps before it; calling
    ''' it again keeps any substation, feeder, transformer or seccionador already filled and only
    ''' fills gaps.
    ''' </summary>
    Private Sub Fill_Fields_In_Notable_Point()

        ' The IIf(IsNumeric(...), text, 0) pattern used throughout turns empty or non-numeric text
        ' into 0, so later comparisons treat a blank box as "no id".
        Dim _Position As Integer = IIf(IsNumeric(Txt_Posicao.Text) = True, Txt_Posicao.Text, 0)

        ' Refreshes the notable point's dependent fields the same way leaving the box would,
        ' before its id is used for the lookups below.
        Clas_Objetos.Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel), "")

        ' Unlike the fields below, the region is always overwritten from the notable point, even
        ' if the user had typed one.
        Txt_Id_Regiao.Text = Get_Id_Region_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0))

        ' A region search runs only for a positive id, so a lookup returning 0 leaves the related
        ' fields untouched.
        If IIf(IsNumeric(Txt_Id_Regiao.Text) = True, Txt_Id_Regiao.Text, 0) > 0 Then

            Clas_Objetos.Search_Sub_Table_LostFocus(Me, Txt_Id_Regiao, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Regiao), "")

        End If

        ' The substation is looked up only when its box reads 0, using the notable point and the
        ' current position text, so a substation entered by hand is kept.
        If IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0) = 0 Then

            Txt_Id_Subestacao.Text = Get_Id_Substation_In_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0), IIf(IsNumeric(Txt_Posicao.Text) = True, Txt_Posicao.Text, 0))

            If IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0) > 0 Then

                Clas_Objetos.Search_Sub_Table_LostFocus(Me, Txt_Id_Subestacao, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Subestacao), "")

            End If

        End If

        ' The feeder needs a positive substation. For example, if the substation lookup returned
        ' 0, this block and every later block are skipped.
        If IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0) > 0 Then

            Txt_Id_Alimentador.Text = Get_Id_Feeder_In_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0), IIf(IsNumeric(Txt_Posicao.Text) = True, Txt_Posicao.Text, 0), IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0))

            If IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0) > 0 Then

                Clas_Objetos.Search_Sub_Table_LostFocus(Me, Txt_Id_Alimentador, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Alimentador), "")

            End If

        End If

        ' The transformer unit is looked up only when both the substation and the feeder are
        ' positive and the box is still 0.
        If IIf(IsNumeric(Txt_Id_Un_Transformador.Text) = True, Txt_Id_Un_Transformador.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0) > 0 Then

            Txt_Id_Un_Transformador.Text = Get_Id_Un_Transformer_In_Notable_Point(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0), IIf(IsNumeric(Txt_Posicao.Text) = True, Txt_Posicao.Text, 0), IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0), IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0))

            If IIf(IsNumeric(Txt_Id_Un_Transformador.Text) = True, Txt_Id_Un_Transformador.Text, 0) > 0 Then

                Clas_Objetos.Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Transformador, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Transformador.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Un_Transformador), "")

            End If

        End If

        ' The seccionador is found from the transformer unit, substation and feeder, not from the
        ' notable point, so it depends on the earlier steps having filled them.
        If IIf(IsNumeric(Txt_Id_Un_Seccionador.Text) = True, Txt_Id_Un_Seccionador.Text, 0) = 0 AndAlso IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0) > 0 AndAlso IIf(IsNumeric(Txt_Id_Un_Transformador.Text) = True, Txt_Id_Un_Transformador.Text, 0) > 0 Then

            Txt_Id_Un_Seccionador.Text = Get_Id_Un_Seccionador_In_Un_Transformer(IIf(IsNumeric(Txt_Id_Un_Transformador.Text) = True, Txt_Id_Un_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Subestacao.Text) = True, Txt_Id_Subestacao.Text, 0), IIf(IsNumeric(Txt_Id_Alimentador.Text) = True, Txt_Id_Alimentador.Text, 0))

            If IIf(IsNumeric(Txt_Id_Un_Seccionador.Text) = True, Txt_Id_Un_Seccionador.Text, 0) > 0 Then

                Clas_Objetos.Search_Sub_Table_LostFocus(Me, Txt_Id_Un_Seccionador, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Seccionador.Name, True, "", True, True, False, False, ""), Get_Criterion_Un_Consumidor_Search_Sub_Tables(Me, Txt_Id_Un_Seccionador), "")

            End If

        End If

        ' The position is tried in priority order: first the low-voltage segment of the
        ' transformer at the notable point, then the transformer unit itself, then the
        ' medium-voltage segment of the seccionador. Each later source is used only when the
        ' earlier one returns 0.
        _Position = Get_Position_Low_Voltage_Segment(IIf(IsNumeric(Txt_Id_Un_Transformador.Text) = True, Txt_Id_Un_Transformador.Text, 0), IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0))

        If _Position = 0 Then

            _Position = Get_Position_Transformer_Unit(IIf(IsNumeric(Txt_Id_Un_Transformador.Text) = True, Txt_Id_Un_Transformador.Text, 0))

        End If

        If _Position = 0 Then

            _Position = Get_Position_Medium_Voltage_Segment(IIf(IsNumeric(Txt_Id_Un_Seccionador.Text) = True, Txt_Id_Un_Seccionador.Text, 0), IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0))

        End If

        ' Falls back to 1 when no source gave a positive position. For example, 0, 0 and 0 give 1,
        ' while a low-voltage result of 3 gives 3.
        Txt_Posicao.Text = IIf(_Position > 0, _Position, 1)

    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Runs as one ElseIf chain, so at most one error message is shown and True is returned only
    ''' when no branch matches. Passing False for Rule_Eq_Medidor skips both meter checks, and
    ''' passing False for Rule_Call_Extension skips the connection-extension check.
    ''' </summary>
    Private Function Valid_Rules(Optional Rule_Eq_Medidor As Boolean = True, Optional Rule_Call_Extension As Boolean = True) As Boolean

        Dim _value As Boolean = True

        ' The phase count for the selected connection phase type is read before any rule runs (a
        ' non-numeric id is queried as 0). It is used only by the last meter check.
        Dim _Quantity_Phases As Integer = Get_Value_Field_Table("qt_fases", Clas_Objetos.CO_Table_Tipo_Fase_Conexao, "id = " & CLng(IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text) = True, Txt_Id_Tipo_Fase_Conexao.Text, 0)), 0, Clas_Main.Integracao.BD_Falcon, False, False)

        If IsValid_Rule_Gru_Clas_Tar(Txt_Id_Tipo_Grupo_Tensao, Txt_Id_Tipo_Classe_Sub, Txt_Id_Tipo_Grupo_Tarifario) = False Then

            ' Group, class and tariff group come first, so a failure here hides every later rule's
            ' message.
            MessageBox.Show(Message_Rule_Gru_Clas_Tar, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Region_Notable_Point(Txt_Id_Regiao, Txt_Id_Ponto_Notavel) = False Then

            MessageBox.Show(Message_Region_Notable_Point, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Information_Notable_Point(Txt_Id_Ponto_Notavel) = False Then

            MessageBox.Show(Message_Not_Information_Notable_Point, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IIf(IsNumeric(Txt_Id_Tipo_Grupo_Tensao.Text) = True, Txt_Id_Tipo_Grupo_Tensao.Text, 0) = Id_Type_Group_Voltage_Medium AndAlso IsValid_Notable_Point_Not_Segment_Medium_Voltage(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0), "") = True Then

            ' Reached only when the voltage group id equals Id_Type_Group_Voltage_Medium and the
            ' medium-voltage segment helper reports True for the notable point; other voltage
            ' groups skip this rule.
            MessageBox.Show(Message_Rule_Not_Exists_Structure_High_Voltage, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IIf(IsNumeric(Txt_Id_Tipo_Grupo_Tensao.Text) = True, Txt_Id_Tipo_Grupo_Tensao.Text, 0) = Id_Type_Group_Voltage_Lower AndAlso (IsValid_Notable_Point_Not_Segment_Low_Voltage(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0), "") = True AndAlso IsValid_Notable_Point_Tranformer_Unit(IIf(IsNumeric(Txt_Id_Ponto_Notavel.Text) = True, Txt_Id_Ponto_Notavel.Text, 0), "") = False) Then

            ' For the lower voltage group, this fails only when the low-voltage segment helper
            ' reports True and the transformer unit helper reports False. A notable point accepted
            ' by the transformer unit check therefore passes.
            MessageBox.Show(Message_Rule_Not_Exists_Structure_Low_Voltage, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Information_Transformer_Installation(Txt_Id_Un_Transformador, Txt_Id_Tipo_Grupo_Tensao) = False Then

            MessageBox.Show(Message_Not_Information_Transformer_Installation, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Information_Disconnector_Installation(Txt_In_Un_Seccionador) = False Then

            ' Checks the disconnector installation using Txt_In_Un_Seccionador, not the
            ' Txt_Id_Un_Seccionador box filled by Fill_Fields_In_Notable_Point.
            MessageBox.Show(Message_Not_Information_Disconnector_Installation, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Type_Secondary_Voltage_Transformer(Txt_Id_Tipo_Tensao, Txt_Id_Un_Transformador, IIf(IsNumeric(Txt_Vl_Tipo_Tensao.Text) = True, Txt_Vl_Tipo_Tensao.Text, 0), Txt_Id_Tipo_Grupo_Tensao) = False Then

            ' The voltage value is passed as a number, so non-numeric text is checked as 0.
            MessageBox.Show(Message_Type_Secondary_Votage, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Type_Connection_Phase_Secondary_Transformer(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Un_Transformador) = False Then

            MessageBox.Show(Message_Type_Connection_Phase_Secondary, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Transformer_Feeder(Txt_Id_Un_Transformador, Txt_Id_Alimentador) = False Then

            ' Transformer-to-feeder is checked before feeder-to-substation, so a mismatch at both
            ' levels reports only the transformer one.
            MessageBox.Show(Message_Transformer_Feeder, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Feeder_Substation(Txt_Id_Alimentador, Txt_Id_Subestacao) = False Then

            MessageBox.Show(Message_Feeder_Substation, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Type_Connection_Phase_Secondary_Line_Secondary(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ponto_Notavel, Txt_Id_Tipo_Grupo_Tensao, Txt_Id_Un_Transformador) = False Then

            MessageBox.Show(Message_Type_Connection_Phase_Secondary_Line_Secondary, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Type_Connection_Phase_Primary_Line_Primary(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ponto_Notavel, Txt_Id_Tipo_Grupo_Tensao) = False Then

            MessageBox.Show(Message_Type_Connection_Phase_Primary_Line_Primary, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf Rule_Call_Extension = True AndAlso IsValid_Type_Connection_Phase_Connection_Extension(Txt_Sg_Tipo_Fase_Conexao, Txt_Id_Ramal_Ligacao) = False Then

            ' Applied only when Rule_Call_Extension is True; otherwise the chain moves on to the
            ' XY check.
            MessageBox.Show(Message_Type_Connection_Phase_Connection_Extension, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf IsValid_Notable_Point_XY(Txt_F_Nox.Text, Txt_F_Noy.Text) = False Then

            ' The notable point coordinates are passed as raw text, without the numeric fallback
            ' used elsewhere.
            MessageBox.Show(Message_Notable_Point_XY, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf Rule_Eq_Medidor = True AndAlso IsValid_Meterage_In_Use(IIf(icls_Parameters_Forms.Id_Eq_Meterage_New > 0, icls_Parameters_Forms.Id_Eq_Meterage_New, Txt_Id_Eq_Medidor.Text), Txt_Id.Text) = True Then

            ' This branch fails when the helper returns True, the opposite polarity of most rules
            ' here. The meter id is Id_Eq_Meterage_New when it is positive, otherwise the
            ' Txt_Id_Eq_Medidor text, and Txt_Id is also passed to the helper.
            MessageBox.Show(Message_Eq_Meterage_In_Use, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        ElseIf Rule_Eq_Medidor = True AndAlso IsValid_Meterage_Quantity_Phase_In_Type_Phase_Poles(IIf(icls_Parameters_Forms.Id_Eq_Meterage_New > 0, icls_Parameters_Forms.Id_Eq_Meterage_New, Txt_Id_Eq_Medidor.Text), _Quantity_Phases) = False Then

            ' Uses the same meter id choice as the check above and compares it with the phase
            ' count read at the start of the method.
            MessageBox.Show(Message_Eq_Meterega_Quantity_Phase_Connecction_In_Type_Phase_Poles, Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)

            _value = False

        End If

        ' Stays True unless exactly one branch above set it to False.
        Return _value

    End Function

#End Region

End Class
