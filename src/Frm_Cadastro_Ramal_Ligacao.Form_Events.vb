' Fills and drives a record-editing form whose starting values depend on which form owns it.
' Initialize_Value_Default copies ids, coordinates and dates from a consumer-unit owner, or from
' one of two movement owners it either loads a record or seeds a new one from a previous record.
' It then applies lookup defaults and number formatting. The Load handler positions the form,
' loads a preset id, and presses the New button for some owner chains. Both routines clear
' ibln_control_search while they write fields and set it back at the end. On close, the owner is
' notified through a late-bound method name, and Ctrl+arrow keys act as record-navigation
' shortcuts.
Imports System.Windows.Forms
Imports Falcon_Dic
Imports Falcon_Dic.Clas_Objetos

Partial Public Class Frm_Cadastro_Ramal_Ligacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks values by owner type, then applies defaults that run for every owner.
    ''' ibln_control_search stays False from the first line until the last, so an exception partway
    ''' through leaves it False.
    ''' </summary>
    Private Sub Initialize_Value_Default()
        ibln_control_search = False
        ' Declared Double despite its prefix. It holds a record id, and 0 means no previous record
        ' was found.
        Dim lng_old_id_ramal_ligacao As Double

        Fill_Fields_Value_Default(Txt_Id_Segmento_Condutor, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Segmento_Condutor.Name, True, "", True, True, False, False, ""), Nothing, "")
        If Not Owner Is Nothing Then
            ' Compares the owner's Name property with the class name, so this branch only runs
            ' when the owner form's Name equals its type name.
            If Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                Txt_Id_Distribuidora.Text = Get_Value_Field_Id(Owner, Txt_Id_Distribuidora.Name)
                Txt_Id_Conjunto_Eletrico.Text = Get_Value_Field_Id(Owner, Txt_Id_Conjunto_Eletrico.Name)
                Txt_Id_Subestacao.Text = Get_Value_Field_Id(Owner, Txt_Id_Subestacao.Name)
                Txt_Id_Alimentador.Text = Get_Value_Field_Id(Owner, Txt_Id_Alimentador.Name)
                Txt_Id_Un_Transformador.Text = Get_Value_Field_Id(Owner, Txt_Id_Un_Transformador.Name)
                Txt_Id_Tipo_Fase_Conexao.Text = Get_Value_Field_Id(Owner, Txt_Id_Tipo_Fase_Conexao.Name)
                Txt_Id_Regiao.Text = Get_Value_Field_Id(Owner, Txt_Id_Regiao.Name)
                ' Removing "_1" maps this form's numbered control to the owner's unnumbered one,
                ' e.g. "Txt_Id_Ponto_Notavel_1" becomes "Txt_Id_Ponto_Notavel". The second point
                ' below is zeroed because the owner has no counterpart for it.
                Txt_Id_Ponto_Notavel_1.Text = Get_Value_Field_Id(Owner, Txt_Id_Ponto_Notavel_1.Name.Replace("_1", ""))
                Txt_Posicao_1.Text = Get_Value_Field(Owner, Txt_Posicao_1.Name.Replace("_1", ""))
                Txt_Id_Ponto_Notavel_2.Text = "0"
                Txt_Posicao_2.Text = "0"
                Txt_F_Nox.Text = Get_Value_Field_XY(Owner, Txt_F_Nox.Name)
                Txt_F_Noy.Text = Get_Value_Field_XY(Owner, Txt_F_Noy.Name)
                ' Replacing "_S" with "_D" reads the second coordinate pair from the owner's D
                ' fields, e.g. "Txt_S_Nox" becomes "Txt_D_Nox".
                Txt_S_Nox.Text = Get_Value_Field_XY(Owner, Txt_S_Nox.Name.Replace("_S", "_D"))
                Txt_S_Noy.Text = Get_Value_Field_XY(Owner, Txt_S_Noy.Name.Replace("_S", "_D"))
                ' Non-numeric text counts as 0 here. The distance is recomputed only when all four
                ' coordinates are positive; otherwise Txt_Distancia keeps its previous text.
                ' Because every value was checked as numeric, the CDbl calls below cannot fail on
                ' format.
                If CDbl(IIf(IsNumeric(Txt_F_Nox.Text), Txt_F_Nox.Text, 0)) > 0 AndAlso _
                   CDbl(IIf(IsNumeric(Txt_F_Noy.Text), Txt_F_Noy.Text, 0)) > 0 AndAlso _
                   CDbl(IIf(IsNumeric(Txt_S_Nox.Text), Txt_S_Nox.Text, 0)) > 0 AndAlso _
                   CDbl(IIf(IsNumeric(Txt_S_Noy.Text), Txt_S_Noy.Text, 0)) > 0 Then
                    Txt_Distancia.Text = Falcon_Sup.Clas_Main.Calc_Meters_XY(CDbl(Txt_F_Nox.Text), CDbl(Txt_F_Noy.Text), CDbl(Txt_S_Nox.Text), CDbl(Txt_S_Noy.Text))
                End If
                Fill_Fields_Value_Default(Txt_Id_Un_Transformador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Un_Transformador.Name, True, "", True, True, False, False, ""), Nothing, "")
                ' Resolves the first point's id as if its field had lost focus, using the search
                ' criterion from the business-rule module.
                Search_Sub_Table_LostFocus(Me, Txt_Id_Ponto_Notavel_1, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1.Name, True, "", True, True, False, False, ""), Mod_Business_Rules.Get_Criterion_Ramal_Ligacao_Search_Sub_Tables(Me, Txt_Id_Ponto_Notavel_1), "")
                ' Reads qt_fases for the current connection-phase id. Criterion_Number turns a
                ' blank or non-numeric id into "0", so the SQL condition stays well-formed.
                Txt_Id_Tipo_Fases_Polos.Text = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("qt_fases", Clas_Objetos.CO_Table_Tipo_Fase_Conexao, "id = " & Criterion_Number(Txt_Id_Tipo_Fase_Conexao.Text), 0, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, False)
                ' The table name has its backticks stripped so it can match the stored owner-table
                ' name. The region id is normalized the same way as above.
                Txt_Id_Tipo_Instalacao.Text = Falcon_Sup.Mod_Hand.Get_Value_Field_Table("id_type_install", "rule_region_type_install", "table_name_owner = '" & Me.istr_Table_Name.Replace("`", "") & "' AND `id_region` = " & Criterion_Number(Txt_Id_Regiao.Text), 1, Falcon_Sup.Clas_Main.Integracao.BD_Falcon, False, False)

                ' Only a record whose id is "0" gets situation 3 and an editable length. Existing
                ' records keep their stored situation.
                If Txt_Id.Text = "0" Then
                    Txt_Id_Situacao_Ramal_Ligacao.Text = 3
                    Txt_Vl_Comprimento.ReadOnly = False
                    Txt_Vl_Comprimento.TabStop = True
                End If
                With Dtp_Dt_Instalacao
                    ' The installation date comes from the owner's connection date, and the
                    ' immobilization date is copied from it just below.
                    .Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Ligacao")
                    .Checked = True
                End With
                Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
                ' Each date picker's Enabled follows its Checked state: retirement and
                ' deactivation start off, and immobilization starts on.
                With Dtp_Dt_Retirado
                    .Checked = False
                    .Enabled = .Checked
                End With
                With Dtp_Dt_Desativacao
                    .Checked = False
                    .Enabled = .Checked
                End With
                With Dtp_Dt_Imobilizacao
                    .Checked = True
                    .Enabled = .Checked
                End With
                TurnOff()
                Self_Number_Phases_Strip()
            End If
        End If

        ' These default fills run whatever the owner is, including when there is none. They come
        ' after the owner branch, so they can see the ids copied above.
        Fill_Fields_Value_Default(Txt_Id_Distribuidora, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Distribuidora.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Conjunto_Eletrico.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Subestacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Subestacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Alimentador, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Alimentador.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Proprietario, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Proprietario.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Regiao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Regiao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fase_Conexao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fase_Conexao.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Fases_Polos, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Fases_Polos.Name, True, "", True, True, False, False, ""), Nothing, "")
        Fill_Fields_Value_Default(Txt_Id_Tipo_Instalacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Tipo_Instalacao.Name, True, "", True, True, False, False, ""), Nothing, "")
        ' Number formatting is applied to the length, coordinate and weight fields after their
        ' values have been set.
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Vl_Comprimento)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Vl_Total_Comprimento)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_F_Nox)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_F_Noy)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_S_Nox)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_S_Noy)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Vl_Total_Kg_Fase)
        Falcon_Sup.Mod_Head.Format_Number_Tag(Txt_Vl_Total_Kg_Neutro)

        If Not Owner Is Nothing Then
            If Owner.Name = GetType(Frm_Movimento_Ramal_Ligacao_Dmv).Name OrElse _
                Owner.Name = GetType(Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv).Name Then
                ' The owner's id decides the path: 0 or non-numeric text starts a new record, and
                ' any other value loads that record.
                Txt_Id.Text = Get_Value_Field_Id(Owner, "Txt_Id_Ramal_Ligacao")
                If CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)) = 0 Then
                    ' The previous id is resolved in order. First comes the owner's old-id field.
                    ' If the grandparent is the consumer-unit form, its current id replaces that
                    ' value, even when it is 0. Only if the result is 0 is the parameter value
                    ' used. E.g. owner 12, consumer grandparent 0, parameter 40 gives 40.
                    lng_old_id_ramal_ligacao = Get_Value_Field_Id(Owner, "Txt_Id_Ramal_Ligacao_Old")
                    If Not Owner.Owner Is Nothing AndAlso Owner.Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                        lng_old_id_ramal_ligacao = Get_Value_Field_Id(Owner.Owner, "Txt_Id_Ramal_Ligacao")
                    End If
                    If lng_old_id_ramal_ligacao = 0 AndAlso icls_Parameters_Forms.Id_Call_Extension_Old > 0 Then
                        lng_old_id_ramal_ligacao = Me.icls_Parameters_Forms.Id_Call_Extension_Old
                    End If
                    If lng_old_id_ramal_ligacao > 0 Then
                        ' Loads the previous record's values into the form. The id and
                        ' idbl_Ctrl_Ids are then cleared so those values sit under id 0 with the
                        ' new-record toolbar state.
                        Localizar_Ramal_Ligacao_Old(lng_old_id_ramal_ligacao, Clas_Objetos.CO_Navigate_Broad)
                    End If
                    idbl_Ctrl_Ids = 0
                    Txt_Id.Text = "0"
                    Txt_Id_Situacao_Ramal_Ligacao.Text = 3
                    Txt_Vl_Comprimento.ReadOnly = False
                    Rule_Inicialize_Tools_Bars_Set_New(Tsp_Barra_Opcoes)
                    With Dtp_Dt_Retirado
                        .Checked = False
                        .Enabled = False
                    End With
                    With Dtp_Dt_Desativacao
                        .Checked = False
                        .Enabled = False
                    End With
                    With Dtp_Dt_Instalacao
                        .Checked = True
                        .Enabled = True
                        ' If reading the owner's installation date throws for any reason, the
                        ' owner's movement date is used instead.
                        Try
                            .Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Instalacao")
                        Catch ex As Exception
                            .Value = Get_Value_Field_Date(Owner, "Dtp_Dt_Movimento")
                        End Try
                    End With
                    With Dtp_Dt_Imobilizacao
                        .Checked = True
                        .Enabled = True
                    End With
                    Dtp_Dt_Imobilizacao.Value = Dtp_Dt_Instalacao.Value
                Else
                    ' Loads the existing record, sets the toolbar from istr_Criterion_Owner, and
                    ' leaves the length editable.
                    Localizar(CDbl(Txt_Id.Text), Clas_Objetos.CO_Navigate_Broad)
                    Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
                    Txt_Vl_Comprimento.ReadOnly = False
                    Txt_Vl_Comprimento.TabStop = True
                End If
            End If
        End If
        ' For every owner, a situation equal to the business-rule constant unlocks the length
        ' field; non-numeric text counts as 0.
        If CDbl(IIf(IsNumeric(Txt_Id_Situacao_Ramal_Ligacao.Text), Txt_Id_Situacao_Ramal_Ligacao.Text, 0)) = Mod_Business_Rules.Id_Call_Extension_Situation_No_Bong Then
            Txt_Vl_Comprimento.ReadOnly = False
            Txt_Vl_Comprimento.TabStop = True
        End If
        ' Runs after the situation may have been set to 3 above, so the default fill uses the
        ' final situation id.
        Fill_Fields_Value_Default(Txt_Id_Situacao_Ramal_Ligacao, Get_Control_Fields_Sub_Tables(Me, Txt_Id_Situacao_Ramal_Ligacao.Name, True, "", True, True, False, False, ""), Nothing, "")

        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal

        ibln_control_search = True
    End Sub

    ''' <summary>
    ''' Returns "0" for anything non-numeric, and otherwise a number with a dot decimal separator
    ''' for use in SQL text. E.g. under a culture with a comma separator, "2,5" passes IsNumeric,
    ''' becomes 2.5 and is returned as "2.5".
    ''' </summary>
    Private Function Criterion_Number(ByVal str_Value As String) As String
        Return CDbl(IIf(IsNumeric(str_Value), str_Value, 0)).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub Frm_Cadastro_Ramal_Ligacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Owner Is Nothing Then
            Me.Icon = Owner.Icon
            ' Owners whose name contains the list-form prefix get this form centered over them and
            ' moved 30 pixels down.
            If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
                Falcon_Sup.Clas_Main.Center_Form_By_Owner(Me, Owner)
                Me.Top = Me.Top + 30
            End If

        End If
        ibln_control_search = False
        ' Without an owner criterion the default button rules apply. With one, the id field is
        ' disabled so the record stays tied to that owner.
        If istr_Criterion_Owner.Trim.Length = 0 Then
            Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
        Else
            Txt_Id.Enabled = False
        End If
        ' A preset id loads that record before the owner checks below.
        If idbl_Ctrl_Ids > 0 Then
            Localizar(idbl_Ctrl_Ids, Clas_Objetos.CO_Navigate_Broad)
            TurnOff()
        End If

        ' Every step in this block needs both an owner and a grandparent, so the coordinate copy
        ' is skipped when a consumer-unit owner has no owner of its own.
        If Not Owner Is Nothing AndAlso Not Owner.Owner Is Nothing Then
            If Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                Set_Fields_Nox_Noy_Owner()
            End If
            ' Two owner chains start in new-record mode by pressing New: a pending-clients form
            ' above a consumer-unit form, and either movement form as owner.
            If Owner.Owner.Name = GetType(Frm_Cadastro_Clientes_Pendentes).Name AndAlso _
                Owner.Name = GetType(Frm_Cadastro_Un_Consumidor).Name Then
                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            End If
            If Owner.Name = GetType(Frm_Movimento_Ramal_Ligacao_Dmv).Name OrElse _
                Owner.Name = GetType(Frm_Movimento_Ramal_Ligacao_Eq_Medidor_Dmv).Name Then
                Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
            End If
        End If
        ' Always ends on the main tab with focus on the connection-phase field, whichever path
        ' ran.
        Tcl_Dados.SelectedTab = Tcl_Dados_Tpg_Principal
        Txt_Id_Tipo_Fase_Conexao.Focus()
        ibln_control_search = True
    End Sub

    Private Sub Frm_Cadastro_Ramal_Ligacao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Owner Is Nothing Then
            Owner.BringToFront()
        End If
        ' Disposes the form itself after closing, once the owner has been brought to the front.
        Me.Dispose()
    End Sub

    Private Sub Frm_Cadastro_Ramal_Ligacao_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Reverts first, then calls the owner method named in istr_Method_Exclude_Form_List,
        ' late-bound with this form as argument. The call throws if the owner has no such method.
        Clas_Objetos.MethodRevertAll()
        If Not Owner Is Nothing AndAlso istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
        End If
    End Sub

    Private Sub Frm_Cadastro_Ramal_Ligacao_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Only Ctrl without Alt or Shift is handled. Each arrow key maps to first, previous, next
        ' or last, and F3 maps to search. A button is clicked only when enabled, and search must
        ' also be visible.
        If e.Control Then
            If Not e.Alt AndAlso Not e.Shift Then
                Select Case e.KeyCode
                    Case Keys.Up
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Primeiro.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
                        End If
                    Case Keys.Left
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Anterior.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
                        End If
                    Case Keys.Right
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
                        End If
                    Case Keys.Down
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Ultimo.Enabled Then
                            Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
                        End If
                    Case Keys.F3
                        e.SuppressKeyPress = True
                        If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                            Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                        End If
                End Select
            End If
        End If
    End Sub


End Class
