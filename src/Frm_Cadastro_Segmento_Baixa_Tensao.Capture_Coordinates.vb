' This partial form code locks identifier fields once they hold a positive number, and it fills
' the two coordinate pairs of the segment: the F pair, tied to notable point 1, and the S pair,
' tied to notable point 2. Execute_Capture first tries to fill an empty pair from a notable point
' id already typed in. Failing that, it stores the pressed button, layer, call-method name and
' current coordinates in Captura_* values. It then calls the method named by
' CO_Method_Call_Plotting on Owner. Capture_NoX_NoY reads Captura_Button_Owner and
' Captura_Id_Notable_Point back, so it only acts after a button has been recorded.
Imports System.Windows.Forms
Imports Falcon_Sup.Mod_Head
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Dic.Mod_Query

Partial Public Class Frm_Cadastro_Segmento_Baixa_Tensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the five blocks parses its id box the same way: non-numeric or empty text counts as
    ''' 0. A positive id makes the box read-only and drops it from tab order. It also disables that
    ''' box's lookup button, register button and four navigation buttons. For example, "15" locks
    ''' everything, while "" or "abc" leaves everything editable.
    ''' </summary>
    Private Sub TurnOff()

        With Txt_Id_Conjunto_Eletrico

            .ReadOnly = CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0
            .TabStop = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Localiza_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Cadastro_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Prox_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Pri_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ant_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ult_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0

        End With

        With Txt_Id_Subestacao

            Txt_Id_Subestacao.ReadOnly = CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0
            Txt_Id_Subestacao.TabStop = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Localiza_Subestacao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Cadastro_Subestacao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Prox_Subestacao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Pri_Subestacao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ant_Subestacao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ult_Subestacao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0

        End With

        With Txt_Id_Alimentador
            Txt_Id_Alimentador.ReadOnly = CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0
            Txt_Id_Alimentador.TabStop = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Localiza_Alimentador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Cadastro_Alimentador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Prox_Alimentador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Pri_Alimentador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ant_Alimentador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ult_Alimentador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0

        End With

        With Txt_Id_Un_Transformador

            Txt_Id_Un_Transformador.ReadOnly = CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0
            Txt_Id_Un_Transformador.TabStop = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Localiza_Un_Transformador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Cadastro_Un_Transformador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Prox_Un_Transformador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Pri_Un_Transformador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ant_Un_Transformador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ult_Un_Transformador.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
        End With

        With Txt_Id_Regiao

            Txt_Id_Regiao.ReadOnly = CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0
            Txt_Id_Regiao.TabStop = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Localiza_Regiao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Cadastro_Regiao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Prox_Regiao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Pri_Regiao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ant_Regiao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ult_Regiao.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0

        End With

    End Sub

    ''' <summary>
    ''' Picks one of three paths per click: fill F from point 1, else fill S from point 2, else
    ''' start an interactive capture through the owner form.
    ''' </summary>
    Private Sub Execute_Capture(ByVal Btn_Action As System.Windows.Forms.Button)

        Dim NoX_NoY As Double() = Nothing

        ' Taken only when both F coordinates are 0 or non-numeric and point 1 has a positive id.
        ' For example, Nox "", Noy "0" and id "7" fetch the coordinates of point 7.
        If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0 Then

            ' The id passes through CDbl and then CLng, so a decimal entry is rounded; "7.6" looks
            ' up point 8.
            NoX_NoY = Get_NoX_NoY_Notable_Point(CLng(CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0))))

            ' The Double values are converted to text implicitly, then Format_Number_Tag is
            ' applied to each box.
            Txt_F_Nox.Text = NoX_NoY(0)
            Txt_F_Noy.Text = NoX_NoY(1)

            Format_Number_Tag(Txt_F_Nox)
            Format_Number_Tag(Txt_F_Noy)

            ' Locks the id once coordinates have been taken from it, and greys it with ButtonFace
            ' to show that.
            Txt_Id_Ponto_Notavel_1.ReadOnly = True
            Txt_Id_Ponto_Notavel_1.BackColor = SystemColors.ButtonFace

            ' Runs the same sub-table lookup and notable-point fill as Capture_NoX_NoY does for
            ' point 1.
            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")

            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_1.Text, Txt_Posicao_1.Text)

        ElseIf CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) = 0 AndAlso CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0 Then

            NoX_NoY = Get_NoX_NoY_Notable_Point(CLng(CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0))))

            Txt_S_Nox.Text = NoX_NoY(0)
            Txt_S_Noy.Text = NoX_NoY(1)

            Format_Number_Tag(Txt_S_Nox)
            Format_Number_Tag(Txt_S_Noy)

            Txt_Id_Ponto_Notavel_2.ReadOnly = True
            Txt_Id_Ponto_Notavel_2.BackColor = SystemColors.ButtonFace

            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2), "")

            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_2.Text, Txt_Posicao_2.Text)

        Else

            ' Recording the button and layer lets Capture_NoX_NoY later decide which pair to fill.
            Captura_Button_Owner = Btn_Action
            Captura_Camada = Layer_Index.Layer_Segmento_Baixa_Tensao

            ' The cartesian-point method name remains only for a button other than the two node
            ' buttons.
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                Call_Method = CO_Method_Call_Search_Notable_Point

                ' Hands the current F coordinates, or 0 for blank text, to the capture.
                Captura_NoX = CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0))
                Captura_NoY = CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0))

            ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then

                Call_Method = CO_Method_Call_Search_Notable_Point

                Captura_NoX = CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0))
                Captura_NoY = CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0))

            End If

            ' A late-bound call that passes this form as the argument; when the form has no Owner,
            ' nothing happens at all.
            If Owner IsNot Nothing Then CallByName(Owner, CO_Method_Call_Plotting, CallType.Method, Me)

        End If

    End Sub

    ''' <summary>
    ''' Both node buttons share this handler; sender is passed implicitly as the Button that raised
    ''' the click.
    ''' </summary>
    Private Sub Btn_No_Capture_Click(sender As Object, e As EventArgs) Handles Btn_No_Fonte.Click, Btn_No_Carga.Click

        Execute_Capture(sender)

    End Sub

    ''' <summary>
    ''' Does nothing when no button was recorded, or when Captura_Id_Notable_Point is 0 or less.
    ''' Unlike Execute_Capture, it overwrites the id and coordinates whatever they held, and it does
    ''' not lock the id box.
    ''' </summary>
    Public Sub Capture_NoX_NoY()

        ' The two-element array is replaced by the lookup result before it is read.
        Dim NoX_NoY(1) As Double

        If Not Captura_Button_Owner Is Nothing Then

            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then

                If Captura_Id_Notable_Point > 0 Then

                    ' The id is written first so that the sub-table search and the notable-point
                    ' fill below read the new value.
                    Txt_Id_Ponto_Notavel_1.Text = Captura_Id_Notable_Point
                    NoX_NoY = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_F_Nox.Text = NoX_NoY(0)
                    Txt_F_Noy.Text = NoX_NoY(1)

                    Format_Number_Tag(Txt_F_Nox)
                    Format_Number_Tag(Txt_F_Noy)

                    Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")
                    Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_1.Text, Txt_Posicao_1.Text)

                End If

            ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then
                ' Mirrors the F case for the load node, writing point 2 and the S coordinates.
                If Captura_Id_Notable_Point > 0 Then
                    Txt_Id_Ponto_Notavel_2.Text = Captura_Id_Notable_Point
                    NoX_NoY = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)
                    Txt_S_Nox.Text = NoX_NoY(0)
                    Txt_S_Noy.Text = NoX_NoY(1)

                    Format_Number_Tag(Txt_S_Nox)
                    Format_Number_Tag(Txt_S_Noy)

                    Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, True, "", True, True, False, False, ""), Get_Criterion_Segmento_Baixa_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2), "")
                    Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_2.Text, Txt_Posicao_2.Text)
                End If

            End If

        End If

    End Sub

End Class
