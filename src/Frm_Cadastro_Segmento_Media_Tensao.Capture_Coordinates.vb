' Fills the source-node and load-node coordinates of a medium-voltage segment form, either
' directly from a notable-point id already typed in or through a capture round-trip with the owner
' form. Execute_Capture, run by the two node buttons, either fills a node from its notable point
' or records shared capture state (Captura_Button_Owner, Captura_Camada, Call_Method,
' Captura_NoX/NoY) and asks the owner to plot. Capture_NoX_NoY later reads Captura_Button_Owner
' and Captura_Id_Notable_Point to fill the matching node, so it has an effect only after that
' state is set. TurnOff locks the four parent-id lookups once they hold an id.
Imports Falcon_Dic
Imports Falcon_Sys
Imports Falcon_Sup
Imports Falcon_Rel

Partial Public Class Frm_Cadastro_Segmento_Media_Tensao
    Inherits System.Windows.Forms.Form

#Region "Implementação"
    ''' <summary>
    ''' Locks the electric set, substation, feeder and region pickers once each holds an id, so a
    ''' segment keeps its parent references.
    ''' </summary>
    Private Sub TurnOff()
        With Txt_Id_Conjunto_Eletrico
            ' Non-numeric or empty text counts as 0 through the IsNumeric guard. For example, "12"
            ' makes the box read-only, drops it from the tab order and disables its six buttons,
            ' while "" leaves all of them usable.
            .ReadOnly = CLng(IIf(IsNumeric(.Text), .Text, 0)) > 0
            .TabStop = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Localiza_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Cadastro_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Prox_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Pri_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ant_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
            Btn_Reg_Ult_Conjunto_Eletrico.Enabled = CLng(IIf(IsNumeric(.Text), .Text, 0)) = 0
        End With

        ' The substation, feeder and region blocks repeat the same rule, each driven only by its
        ' own text box, so one filled id never locks another picker.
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
    ''' Tries the source node first, then the load node, and starts an interactive capture only when
    ''' neither node can be filled from its notable-point id.
    ''' </summary>
    Private Sub Execute_Capture(ByVal Btn_Action As Button)
        Dim NoX_NoY(1) As Double
        Dim Mask_Number As TextBox

        ' The first two branches do not check which button was pressed, so either button fills the
        ' source node when its coordinates are blank. For example, Txt_F_Nox "", Txt_F_Noy "0" and
        ' Txt_Id_Ponto_Notavel_1 "15" take this branch and look up point 15. A Txt_F_Nox of "3.2"
        ' skips it.
        If (CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) = 0) _
            AndAlso (CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) = 0) _
            AndAlso (CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0) Then

            ' The id passes through CDbl before CLng, so a decimal entry such as "15.0" is
            ' accepted as point 15.
            NoX_NoY = Get_NoX_NoY_Notable_Point(CLng(CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0))))

            Txt_F_Nox.Text = NoX_NoY(0)
            Txt_F_Noy.Text = NoX_NoY(1)
            ' The coordinates are formatted through the Mask_Number variable and assigned back to
            ' the text box, so they show in the form's number format.
            Mask_Number = Txt_F_Nox
            Format_Number_Tag(Mask_Number)
            Txt_F_Nox = Mask_Number
            Mask_Number = Txt_F_Noy
            Format_Number_Tag(Mask_Number)
            Txt_F_Noy = Mask_Number

            ' Alterando o codigo do ponto notável inicial, este da fronteira.
            Txt_Id_Ponto_Notavel_1.ReadOnly = True
            ' Once its coordinates come from this id, the id box is locked and grayed to match, so
            ' the id cannot be edited away from its coordinates.
            Txt_Id_Ponto_Notavel_1.BackColor = SystemColors.ButtonFace
            ' The sub-table lookup runs on the box that now holds the id, and
            ' Fill_Fields_In_Notable_Point then receives that id with Txt_Posicao_1 to set the
            ' search direction.
            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, _
                                                                     True, "", True, True, False, False, ""), _
                                        Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1, False), "")

            ' Iformando o sentido da busca
            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_1.Text, Txt_Posicao_1.Text)

        ElseIf (CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) = 0) _
            AndAlso (CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) = 0) _
            AndAlso (CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0) Then

            ' This branch mirrors the source-node branch for the load node, using point 2, the S
            ' coordinates and Txt_Posicao_2.
            NoX_NoY = Get_NoX_NoY_Notable_Point(CLng(CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0))))

            Txt_S_Nox.Text = NoX_NoY(0)
            Txt_S_Noy.Text = NoX_NoY(1)
            Mask_Number = Txt_S_Nox
            Format_Number_Tag(Mask_Number)
            Txt_S_Nox = Mask_Number
            Mask_Number = Txt_S_Noy
            Format_Number_Tag(Mask_Number)
            Txt_S_Noy = Mask_Number

            ' Alterando o codigo do ponto notável inicial, este da fronteira.
            Txt_Id_Ponto_Notavel_2.ReadOnly = True
            Txt_Id_Ponto_Notavel_2.BackColor = SystemColors.ButtonFace
            Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2, _
                                       Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, _
                                                                     True, "", True, True, False, False, ""), _
                                        Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2, False), "")

            ' Iformando o sentido da busca
            Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_2.Text, Txt_Posicao_2.Text)

        Else
            ' The button is stored so Capture_NoX_NoY can later tell which node the capture
            ' belongs to.
            Captura_Button_Owner = Btn_Action

            ' Essa apenas para esta seção.
            Captura_Camada = Layer_Index.Layer_Segmento_Media_Tensao

            ' Indica que deve ser feita uma chamada de captura de ponto cartesiano
            Call_Method = CO_Method_Call_Search_Ponto_Cartesiano

            ' Both node buttons switch the call to a notable-point search and seed Captura_NoX/NoY
            ' with the node's current coordinates. Any other button keeps the cartesian-point
            ' search and leaves those values untouched.
            If Captura_Button_Owner.Name = Btn_No_Fonte.Name Then
                Call_Method = CO_Method_Call_Search_Notable_Point
                Captura_NoX = CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0))
                Captura_NoY = CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0))

            ElseIf Captura_Button_Owner.Name = Btn_No_Carga.Name Then
                Call_Method = CO_Method_Call_Search_Notable_Point
                Captura_NoX = CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0))
                Captura_NoY = CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0))
            End If

            ' The owner's plotting method is called by name at run time with this form as its
            ' argument. Without an owner, the capture state is recorded but nothing else happens.
            If (Not Me.Owner Is Nothing) Then
                CallByName(Me.Owner, CO_Method_Call_Plotting, CallType.Method, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both node buttons share one handler. The sender identifies the node that Execute_Capture
    ''' later records in Captura_Button_Owner.
    ''' </summary>
    Private Sub Btn_No_Capture_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Btn_No_Fonte.Click, Btn_No_Carga.Click

        Execute_Capture(CType(sender, Button))
    End Sub

    ''' <summary>
    ''' Applies a captured notable point to the node whose button started the capture. It returns
    ''' without changes when no capture owner is recorded, when the owner is neither node button, or
    ''' when Captura_Id_Notable_Point is not positive.
    ''' </summary>
    Public Sub Capture_NoX_NoY()
        Dim NoX_NoY(1) As Double
        Dim Mask_Number As TextBox

        If (Captura_Button_Owner IsNot Nothing) Then
            ' Captura do Nó fonte
            If (Captura_Button_Owner.Name = Btn_No_Fonte.Name) Then

                ' Nó fonte
                If (Captura_Id_Notable_Point > 0) Then

                    ' The id is written to the box before the lookups, so the sub-table search and
                    ' the position fill see the captured point. Unlike Execute_Capture, this
                    ' method leaves the box editable.
                    Txt_Id_Ponto_Notavel_1.Text = Captura_Id_Notable_Point
                    NoX_NoY = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)

                    Txt_F_Nox.Text = NoX_NoY(0)
                    Txt_F_Noy.Text = NoX_NoY(1)

                    Mask_Number = Txt_F_Nox
                    Format_Number_Tag(Mask_Number)
                    Txt_F_Nox = Mask_Number
                    Mask_Number = Txt_F_Noy
                    Format_Number_Tag(Mask_Number)
                    Txt_F_Noy = Mask_Number

                    ' Alterando o codigo do ponto notável inicial, este da fronteira.
                    Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, _
                                               Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, _
                                                                             True, "", True, True, False, False, ""), _
                                                Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1, False), "")

                    ' Iformando o sentido da busca
                    Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_1.Text, Txt_Posicao_1.Text)

                End If

                ' Captura do No Carga
            ElseIf (Captura_Button_Owner.Name = Btn_No_Carga.Name) Then

                ' The load node changes only for a positive Captura_Id_Notable_Point,
                ' and its coordinates come from that lookup.
                If (Captura_Id_Notable_Point > 0) Then
                    ' For example, a captured point 42 sets Txt_Id_Ponto_Notavel_2 to "42" and
                    ' fills Txt_S_Nox and Txt_S_Noy from point 42's coordinates.
                    Txt_Id_Ponto_Notavel_2.Text = Captura_Id_Notable_Point
                    NoX_NoY = Get_NoX_NoY_Notable_Point(Captura_Id_Notable_Point)

                    Txt_S_Nox.Text = NoX_NoY(0)
                    Txt_S_Noy.Text = NoX_NoY(1)

                    Mask_Number = Txt_S_Nox
                    Format_Number_Tag(Mask_Number)
                    Txt_S_Nox = Mask_Number
                    Mask_Number = Txt_S_Noy
                    Format_Number_Tag(Mask_Number)
                    Txt_S_Noy = Mask_Number

                    ' Alterando o codigo do ponto notável inicial, este da fronteira.
                    Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_2, _
                                               Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2.Name, _
                                                                             True, "", True, True, False, False, ""), _
                                                Get_Criterion_Segmento_Media_Tensao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_2, False), "")

                    ' Iformando o sentido da busca
                    Fill_Fields_In_Notable_Point(Txt_Id_Ponto_Notavel_2.Text, Txt_Posicao_2.Text)
                End If
            End If
        End If
    End Sub

#End Region


End Class
