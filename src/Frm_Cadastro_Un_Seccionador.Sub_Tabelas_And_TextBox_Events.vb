' Drives the disconnector unit registration form through the events of its id, installation,
' notable point, numeric and date fields, and its lookup buttons. Id textboxes for sub-tables are
' linked to their lookup and search buttons only by control name, and the handlers turn a typed id
' into a sub-table search, a record navigation or a lookup form. Three form fields are shared by
' the handlers. ibln_control_search is set to False by Localizar while it loads a record, which
' silences most handlers during programmatic filling. idbl_ctrl_ids holds the id seen on GotFocus,
' so LostFocus searches only on a real change, and ibln_ctrl_new switches the installation check
' between browsing and new-record mode.
Imports System.runtime.InteropServices
Imports ADODB
Imports Falcon_Sup
Imports Falcon_Sup.Excel_Objects
Imports Falcon_Sup.Word_Objects
Imports Falcon_Dic

Partial Public Class Frm_Cadastro_Un_Seccionador
    Inherits System.Windows.Forms.Form

    'File properties

    'field list for search and update

#Region "Navegação e localização Subtabelas"

    ''' <summary>
    ''' One click handler serves every lookup button. The textbox holding the current id is found by
    ''' swapping the button-name token for the textbox-id token, so each button and its textbox must
    ''' have names that differ only in those tokens.
    ''' </summary>
    Private Sub Btn_Cadastro_Sub_Tabelas_Click(sender As Object, e As EventArgs) _
    Handles Btn_Cadastro_Un_Transformador.Click, _
    Btn_Cadastro_Tipo_Unidade.Click, _
    Btn_Cadastro_Situacao_Un_Seccionador.Click, _
    Btn_Cadastro_Tipo_Posicao_Normal_Operacao.Click, _
    Btn_Cadastro_Tipo_Posicao_Estado_Operacao.Click, _
    Btn_Cadastro_Tipo_Fase_Conexao.Click, _
    Btn_Cadastro_Tipo_Corrente.Click, _
    Btn_Cadastro_Tipo_Controle.Click, _
    Btn_Cadastro_Tipo_Grupo_Tensao.Click, _
    Btn_Cadastro_Tipo_Capacidade_Elo_Fusivel.Click, _
    Btn_Cadastro_Tipo_Meio_Isolante.Click, _
    Btn_Cadastro_Tipo_Classe_Tensao.Click, _
    Btn_Cadastro_Interrupcao_Assimetrica.Click, _
    Btn_Cadastro_Subestacao.Click, _
    Btn_Cadastro_Proprietario.Click, _
    Btn_Cadastro_Tipo_Bypass.Click, _
    Btn_Cadastro_Alimentador.Click, _
    Btn_Cadastro_Regiao.Click, _
    Btn_Cadastro_Conjunto_Eletrico.Click

        Dim Form_Parameters As New Clas_Forms.Call_Forms
        Dim Txt_Id As Windows.Forms.TextBox = Nothing
        ' The True argument makes Find search nested containers such as panels and tab pages, not
        ' just the form's direct children.
        Dim Controls() As Control = Me.Controls.Find(sender.Name.ToString.Replace(Clas_Objetos.CO_Button_Registration, Clas_Objetos.CO_TextBox_Id), True)

        ' If more than one control matches the derived name, the last one found is kept.
        For Each Control_Aux As TextBox In Controls
            If TypeOf Control_Aux Is TextBox Then
                Txt_Id = Control_Aux
            End If
        Next
        ' Empty or non-numeric text becomes 0, so the lookup form is opened with Id 0. For
        ' example, "15" gives 15 and "abc" gives 0.
        Form_Parameters.Id = CDbl(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0))
        ' The owner criterion is computed for this specific sender, so the lookup form can be
        ' filtered by the sub-table the button belongs to.
        Form_Parameters.Criterion_Owner = Mod_Business_Rules.Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, sender)

        ' Call_Form receives the sender, which identifies the button that was clicked.
        Mod_Forms.Call_Form(Me, sender, Form_Parameters)
    End Sub

    ''' <summary>
    ''' Handles the first, last, next and previous buttons for every sub-table. The sender's name
    ''' identifies both the sub-table and the direction.
    ''' </summary>
    Private Sub Btn_Reg_Navega_Sub_Tabelas_Click(sender As Object, e As EventArgs) _
    Handles Btn_Reg_Ult_Un_Transformador.Click, _
    Btn_Reg_Pri_Un_Transformador.Click, _
    Btn_Reg_Prox_Un_Transformador.Click, _
    Btn_Reg_Ant_Un_Transformador.Click, _
    Btn_Reg_Ult_Tipo_Unidade.Click, _
    Btn_Reg_Pri_Tipo_Unidade.Click, _
    Btn_Reg_Prox_Tipo_Unidade.Click, _
    Btn_Reg_Ant_Tipo_Unidade.Click, _
    Btn_Reg_Ult_Situacao_Un_Seccionador.Click, _
    Btn_Reg_Pri_Situacao_Un_Seccionador.Click, _
    Btn_Reg_Prox_Situacao_Un_Seccionador.Click, _
    Btn_Reg_Ant_Situacao_Un_Seccionador.Click, _
    Btn_Reg_Ult_Tipo_Posicao_Normal_Operacao.Click, _
    Btn_Reg_Pri_Tipo_Posicao_Normal_Operacao.Click, _
    Btn_Reg_Prox_Tipo_Posicao_Normal_Operacao.Click, _
    Btn_Reg_Ant_Tipo_Posicao_Normal_Operacao.Click, _
    Btn_Reg_Ult_Tipo_Posicao_Estado_Operacao.Click, _
    Btn_Reg_Pri_Tipo_Posicao_Estado_Operacao.Click, _
    Btn_Reg_Prox_Tipo_Posicao_Estado_Operacao.Click, _
    Btn_Reg_Ant_Tipo_Posicao_Estado_Operacao.Click, _
    Btn_Reg_Ult_Tipo_Fase_Conexao.Click, _
    Btn_Reg_Pri_Tipo_Fase_Conexao.Click, _
    Btn_Reg_Prox_Tipo_Fase_Conexao.Click, _
    Btn_Reg_Ant_Tipo_Fase_Conexao.Click, _
    Btn_Reg_Ult_Tipo_Corrente.Click, _
    Btn_Reg_Pri_Tipo_Corrente.Click, _
    Btn_Reg_Prox_Tipo_Corrente.Click, _
    Btn_Reg_Ant_Tipo_Corrente.Click, _
    Btn_Reg_Ult_Tipo_Controle.Click, _
    Btn_Reg_Pri_Tipo_Controle.Click, _
    Btn_Reg_Prox_Tipo_Controle.Click, _
    Btn_Reg_Ant_Tipo_Controle.Click, _
    Btn_Reg_Ult_Tipo_Grupo_Tensao.Click, _
    Btn_Reg_Pri_Tipo_Grupo_Tensao.Click, _
    Btn_Reg_Prox_Tipo_Grupo_Tensao.Click, _
    Btn_Reg_Ant_Tipo_Grupo_Tensao.Click, _
    Btn_Reg_Ult_Tipo_Capacidade_Elo_Fusivel.Click, _
    Btn_Reg_Pri_Tipo_Capacidade_Elo_Fusivel.Click, _
    Btn_Reg_Prox_Tipo_Capacidade_Elo_Fusivel.Click, _
    Btn_Reg_Ant_Tipo_Capacidade_Elo_Fusivel.Click, _
    Btn_Reg_Ult_Tipo_Meio_Isolante.Click, _
    Btn_Reg_Pri_Tipo_Meio_Isolante.Click, _
    Btn_Reg_Prox_Tipo_Meio_Isolante.Click, _
    Btn_Reg_Ant_Tipo_Meio_Isolante.Click, _
    Btn_Reg_Ult_Tipo_Classe_Tensao.Click, _
    Btn_Reg_Pri_Tipo_Classe_Tensao.Click, _
    Btn_Reg_Prox_Tipo_Classe_Tensao.Click, _
    Btn_Reg_Ant_Tipo_Classe_Tensao.Click, _
    Btn_Reg_Ult_Interrupcao_Assimetrica.Click, _
    Btn_Reg_Pri_Interrupcao_Assimetrica.Click, _
    Btn_Reg_Prox_Interrupcao_Assimetrica.Click, _
    Btn_Reg_Ant_Interrupcao_Assimetrica.Click, _
    Btn_Reg_Ult_Subestacao.Click, _
    Btn_Reg_Pri_Subestacao.Click, _
    Btn_Reg_Prox_Subestacao.Click, _
    Btn_Reg_Ant_Subestacao.Click, _
    Btn_Reg_Ult_Proprietario.Click, _
    Btn_Reg_Pri_Proprietario.Click, _
    Btn_Reg_Prox_Proprietario.Click, _
    Btn_Reg_Ant_Proprietario.Click, _
    Btn_Reg_Ult_Tipo_Bypass.Click, _
    Btn_Reg_Pri_Tipo_Bypass.Click, _
    Btn_Reg_Prox_Tipo_Bypass.Click, _
    Btn_Reg_Ant_Tipo_Bypass.Click, _
    Btn_Reg_Ult_Alimentador.Click, _
    Btn_Reg_Pri_Alimentador.Click, _
    Btn_Reg_Prox_Alimentador.Click, _
    Btn_Reg_Ant_Alimentador.Click, _
    Btn_Reg_Ult_Regiao.Click, _
    Btn_Reg_Pri_Regiao.Click, _
    Btn_Reg_Prox_Regiao.Click, _
    Btn_Reg_Ant_Regiao.Click, _
    Btn_Reg_Ult_Conjunto_Eletrico.Click, _
    Btn_Reg_Pri_Conjunto_Eletrico.Click, _
    Btn_Reg_Prox_Conjunto_Eletrico.Click, _
    Btn_Reg_Ant_Conjunto_Eletrico.Click

        ' Collects the sub-table's fields from the sender's name, which is the same field set the
        ' LostFocus search uses.
        Dim ictrl_Fields_Control_Search_Sub_Table() As Control = Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, "")
        Dim Criterion_Owner As String = Mod_Business_Rules.Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, sender)
        Dim Navigate_Type As String = ""
        Dim Form As Windows.Forms.Form = Nothing
        ' Navigate_Type and Form are passed in their initial empty and Nothing values.
        Clas_Objetos.Navigate_Sub_Tables(sender, ictrl_Fields_Control_Search_Sub_Table, Criterion_Owner, Navigate_Type, Form)
        ' Navigating the unit type also changes the symbology file. The file is re-read from the
        ' newly loaded unit type id, and a non-numeric id is read as 0.
        If Normalize_Table_Name_Special(sender.name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Unidade Then
            Txt_Arquivo_Simbologia.Text = Mod_Query.Get_Simbology_File_Disconnector(CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0)))
        End If
    End Sub

    ''' <summary>
    ''' Runs a sub-table search when the user leaves an editable id textbox after changing its
    ''' value.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_LostFocus(sender As Object, e As EventArgs) _
    Handles Txt_Id_Alimentador.LostFocus, _
    Txt_Id_Subestacao.LostFocus, _
    Txt_Id_Tipo_Bypass.LostFocus, _
    Txt_Id_Situacao_Un_Seccionador.LostFocus, _
    Txt_Id_Distribuidora.LostFocus, _
    Txt_Id_Un_Transformador.LostFocus, _
    Txt_Id_Tipo_Unidade.LostFocus, _
    Txt_Id_Tipo_Posicao_Normal_Operacao.LostFocus, _
    Txt_Id_Tipo_Posicao_Estado_Operacao.LostFocus, _
    Txt_Id_Proprietario.LostFocus, _
    Txt_Id_Tipo_Grupo_Tensao.LostFocus, _
    Txt_Id_Tipo_Fase_Conexao.LostFocus, _
    Txt_Id_Tipo_Corrente.LostFocus, _
    Txt_Id_Tipo_Controle.LostFocus, _
    Txt_Id_Tipo_Meio_Isolante.LostFocus, _
    Txt_Id_Tipo_Classe_Tensao.LostFocus, _
    Txt_Id_Tipo_Capacidade_Elo_Fusivel.LostFocus, _
    Txt_Id_Interrupcao_Assimetrica.LostFocus, _
    Txt_Id_Conjunto_Eletrico.LostFocus, _
    Txt_Id_Regiao.LostFocus

        ' False only while Localizar is loading a record. This stops the programmatic filling of
        ' the id boxes from starting searches of its own.
        If ibln_control_search Then
            ' Held as Object, so ReadOnly and Text are resolved by late binding at run time.
            Dim Cntrl_Aux_Sender = sender
            If Not Cntrl_Aux_Sender.ReadOnly Then
                ' Only a positive id is searched. Zero, empty or non-numeric text instead clears
                ' the related fields.
                If CDbl(IIf(IsNumeric(Cntrl_Aux_Sender.Text), Cntrl_Aux_Sender.Text, 0)) > 0 Then
                    ' idbl_ctrl_ids was captured in Txt_Id_GotFocus. Leaving a box that showed "7"
                    ' with "7" does nothing, while leaving it with "9" runs the search.
                    If idbl_ctrl_ids <> CDbl(Cntrl_Aux_Sender.Text) Then
                        Clas_Objetos.Search_Sub_Table_LostFocus(Me, sender, Clas_Objetos.Get_Control_Fields_Sub_Tables(Me, sender.name, True, "", True, True, False, False, ""), Mod_Business_Rules.Get_Criterion_Un_Seccionador_Search_Sub_Tables(Me, sender), "")
                        ' When the unit type changes, the symbology file follows it, just as in
                        ' record navigation.
                        If Normalize_Table_Name_Special(sender.Name.ToString).ToLower = Clas_Objetos.CO_Table_Tipo_Unidade Then
                            Dim Name_Config_Simbology As String = Mod_Query.Get_Simbology_File_Disconnector(CLng(IIf(IsNumeric(Txt_Id_Tipo_Unidade.Text), Txt_Id_Tipo_Unidade.Text, 0)))
                            ' The field is overwritten only when the names differ after trimming
                            ' and lowercasing. A value that differs only in case or spaces is kept
                            ' as typed.
                            If Name_Config_Simbology.Trim.ToLower <> Txt_Arquivo_Simbologia.Text.Trim.ToLower Then Txt_Arquivo_Simbologia.Text = Name_Config_Simbology
                        End If
                    End If
                Else
                    ' Fields_Clear receives the sender, which identifies the sub-table whose
                    ' fields are cleared.
                    Mod_Head.Fields_Clear(Me, sender)
                End If
            End If
            Cntrl_Aux_Sender = Nothing
        End If
    End Sub

#Region "Localiza ponto notável"

    ''' <summary>
    ''' Fills the position for the first notable point from the medium voltage segment query. When
    ''' the position is positive, it triggers the source-node button.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_1_LostFoscus(sender As Object, e As EventArgs) Handles Txt_Id_Ponto_Notavel_1.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0 Then
                Txt_Posicao_1.Text = Mod_Query.Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_1.Text)
                ' A non-numeric or empty position is treated as 0, and then no button is clicked.
                If CInt((IIf(IsNumeric(Txt_Posicao_1.Text), Txt_Posicao_1.Text, 0))) > 0 Then
                    ' Localizar sets this box to ReadOnly after loading a record, so the automatic
                    ' click happens only while the point id is still editable.
                    If Not Txt_Id_Ponto_Notavel_1.ReadOnly Then Btn_No_Fonte.PerformClick()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any positive point id makes the position recomputed on leaving, which replaces a manually
    ''' typed position with the queried one.
    ''' </summary>
    Private Sub Txt_Posicao_1_LostFocus(sender As Object, e As EventArgs) Handles Txt_Posicao_1.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_1.Text), Txt_Id_Ponto_Notavel_1.Text, 0)) > 0 Then Txt_Posicao_1.Text = Mod_Query.Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_1.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same flow as for the first notable point, but it fills Txt_Posicao_2 and clicks the
    ''' load-node button.
    ''' </summary>
    Private Sub Txt_Id_Ponto_Notavel_2_LostFoscus(sender As Object, e As EventArgs) Handles Txt_Id_Ponto_Notavel_2.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0 Then
                Txt_Posicao_2.Text = Mod_Query.Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_2.Text)
                If CInt((IIf(IsNumeric(Txt_Posicao_2.Text), Txt_Posicao_2.Text, 0))) > 0 Then
                    If Not Txt_Id_Ponto_Notavel_2.ReadOnly Then Btn_No_Carga.PerformClick()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' As with position 1, a positive point 2 id makes the position be re-queried on leaving.
    ''' </summary>
    Private Sub Txt_Posicao_2_LostFocus(sender As Object, e As EventArgs) Handles Txt_Posicao_2.LostFocus
        If ibln_control_search Then
            If CDbl(IIf(IsNumeric(Txt_Id_Ponto_Notavel_2.Text), Txt_Id_Ponto_Notavel_2.Text, 0)) > 0 Then Txt_Posicao_2.Text = Mod_Query.Get_Position_Medium_Voltage_Segment(Txt_Id_Ponto_Notavel_2.Text)
        End If
    End Sub

#End Region

#End Region

#Region "Manipulação DB (CRUD)"

    ''' <summary>
    ''' All ids and several integer fields share one KeyPress filter. Only the key character is
    ''' passed to Integer_Only.
    ''' </summary>
    Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) _
    Handles Txt_Id.KeyPress, _
    Txt_Id_Un_Transformador.KeyPress, _
    Txt_Id_Situacao_Un_Seccionador.KeyPress, _
    Txt_Id_Tipo_Unidade.KeyPress, _
    Txt_Id_Tipo_Posicao_Normal_Operacao.KeyPress, _
    Txt_Id_Tipo_Posicao_Estado_Operacao.KeyPress, _
    Txt_Id_Proprietario.KeyPress, _
    Txt_Id_Tipo_Grupo_Tensao.KeyPress, _
    Txt_Id_Tipo_Fase_Conexao.KeyPress, _
    Txt_Id_Tipo_Corrente.KeyPress, _
    Txt_Id_Tipo_Controle.KeyPress, _
    Txt_Id_Tipo_Meio_Isolante.KeyPress, _
    Txt_Id_Tipo_Classe_Tensao.KeyPress, _
    Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyPress, _
    Txt_Id_Interrupcao_Assimetrica.KeyPress, _
    Txt_Id_Conjunto_Eletrico.KeyPress, _
    Txt_Id_Regiao.KeyPress, _
    Txt_Id_Alimentador.KeyPress, _
    Txt_Id_Subestacao.KeyPress, _
    Txt_Id_Tipo_Bypass.KeyPress, _
    Txt_Id_Distribuidora.KeyPress, _
    Txt_D_Fixar.KeyPress, _
    Txt_D_Angulo.KeyPress, _
    Txt_Posicao_1.KeyPress, _
    Txt_Posicao_2.KeyPress, _
    Txt_T_Angulo.KeyPress, _
    Txt_T_Fixar.KeyPress, _
    Txt_Qt_Fases.KeyPress

        Mod_Head.Integer_Only(e.KeyChar)
    End Sub

    ''' <summary>
    ''' F3 in an editable sub-table id box opens that sub-table's search. It does so by deriving the
    ''' search button's name from the textbox name and calling, by name, the method held in
    ''' CO_Method_Button_Search_Sub_Tables.
    ''' </summary>
    Private Sub Txt_Id_Sub_Tabelas_KeyDown(sender As Object, e As KeyEventArgs) _
    Handles Txt_Id_Un_Transformador.KeyDown, _
    Txt_Id_Situacao_Un_Seccionador.KeyDown, _
    Txt_Id_Tipo_Unidade.KeyDown, _
    Txt_Id_Tipo_Posicao_Normal_Operacao.KeyDown, _
    Txt_Id_Tipo_Posicao_Estado_Operacao.KeyDown, _
    Txt_Id_Proprietario.KeyDown, _
    Txt_Id_Tipo_Grupo_Tensao.KeyDown, _
    Txt_Id_Tipo_Fase_Conexao.KeyDown, _
    Txt_Id_Tipo_Corrente.KeyDown, _
    Txt_Id_Tipo_Controle.KeyDown, _
    Txt_Id_Tipo_Meio_Isolante.KeyDown, _
    Txt_Id_Tipo_Classe_Tensao.KeyDown, _
    Txt_Id_Tipo_Capacidade_Elo_Fusivel.KeyDown, _
    Txt_Id_Interrupcao_Assimetrica.KeyDown, _
    Txt_Id_Alimentador.KeyDown, _
    Txt_Id_Subestacao.KeyDown, _
    Txt_Id_Tipo_Bypass.KeyDown, _
    Txt_Id_Distribuidora.KeyDown, _
    Txt_Id_Regiao.KeyDown, _
    Txt_Id_Conjunto_Eletrico.KeyDown

        Dim btn As Button = Nothing
        With sender
            If Not .ReadOnly Then
                If CBool(e.KeyCode = Keys.F3) Then
                    ' Suppressing the key keeps F3 from reaching the textbox itself.
                    e.SuppressKeyPress = True
                    ' Replaces the textbox-id token with the search-button token, mirroring how
                    ' Btn_Cadastro_Sub_Tabelas_Click derives the textbox from the button.
                    Dim Controls() As Control = Me.Controls.Find(.Name.ToString.Replace(Clas_Objetos.CO_TextBox_Id, Clas_Objetos.CO_Button_Search), True)
                    For Each Ctrl_Btn As Button In Controls
                        If TypeOf Ctrl_Btn Is Button Then
                            btn = Ctrl_Btn
                        End If
                    Next
                    ' The found button is passed as the sender, and the KeyEventArgs stands in as
                    ' the EventArgs argument of the called method.
                    Call CallByName(Me, Clas_Objetos.CO_Method_Button_Search_Sub_Tables, CallType.Method, btn, e)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' F3 on the main id box runs the toolbar's locate action, but only when the box is editable.
    ''' </summary>
    Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
        If Not sender.ReadOnly Then
            If CBool(e.KeyCode = Keys.F3) Then
                e.SuppressKeyPress = True
                Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the installation code on leaving the field. Outside new mode it jumps to the unit
    ''' that owns the code; in new mode it rejects a code that is already taken.
    ''' </summary>
    Private Sub Txt_Instalacao_LostFocus(sender As Object, e As EventArgs) Handles Txt_Instalacao.LostFocus
        Dim CO_Instalacao As Double = 0

        If ibln_control_search Then
            With sender
                If Not .ReadOnly Then
                    If .Text.Trim.Length > 0 Then
                        'Instalação existe
                        CO_Instalacao = Mod_Query.Get_Id_Un_Disconnector_By_Installation(.Text)
                        If Not ibln_ctrl_new Then
                            If CO_Instalacao > 0 Then
                                ' Txt_Id.Text is compared with a Double through implicit
                                ' conversion.
                                If CO_Instalacao <> Txt_Id.Text Then
                                    Txt_Id.Text = CO_Instalacao
                                    ' The record is reloaded only if the id differs from the
                                    ' baseline captured when the id box got focus.
                                    If idbl_ctrl_ids <> CDbl(Txt_Id.Text) Then Localizar(CDbl(Txt_Id.Text))
                                End If
                            Else
                                MessageBox.Show("Unidade Seccionador:" & vbCrLf & vbCrLf & _
                                                "A instalação " & .Text & " não existe!" & vbCrLf & _
                                                vbCrLf & " Tente Outro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' Reloads the current record when the typed installation is
                                ' unknown and a record is loaded.
                                If Txt_Id.Text > 0 Then Localizar(CDbl(Txt_Id.Text))
                            End If
                        Else
                            ' In new-record mode a duplicate installation is refused. The field is
                            ' emptied and focus is returned to it so another value can be typed.
                            If CO_Instalacao > 0 Then 'Instalação existe
                                MessageBox.Show("Unidade Seccionador:" & vbCrLf & vbCrLf & _
                                                "A instalação " & .Text & " já existe!" & vbCrLf & vbCrLf & _
                                                "Código: " & CO_Instalacao & vbCrLf & vbCrLf & _
                                                "Tente Outro.", Clas_Main.Default_MessageBox_System, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                .Clear()
                                .Select()
                            End If
                        End If
                    End If
                End If
            End With
        End If
    End Sub

#End Region

#Region "Ganha e perde o foco do Id"

    ''' <summary>
    ''' Selects the whole id on entry and stores it in idbl_ctrl_ids. The LostFocus handlers compare
    ''' against this value to decide whether anything changed.
    ''' </summary>
    Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) _
    Handles Txt_Id.GotFocus, _
    Txt_Id_Un_Transformador.GotFocus, _
    Txt_Id_Situacao_Un_Seccionador.GotFocus, _
    Txt_Id_Tipo_Unidade.GotFocus, _
    Txt_Id_Tipo_Posicao_Normal_Operacao.GotFocus, _
    Txt_Id_Tipo_Posicao_Estado_Operacao.GotFocus, _
    Txt_Id_Proprietario.GotFocus, _
    Txt_Id_Tipo_Grupo_Tensao.GotFocus, _
    Txt_Id_Tipo_Fase_Conexao.GotFocus, _
    Txt_Id_Tipo_Corrente.GotFocus, _
    Txt_Id_Tipo_Controle.GotFocus, _
    Txt_Id_Tipo_Meio_Isolante.GotFocus, _
    Txt_Id_Tipo_Classe_Tensao.GotFocus, _
    Txt_Id_Tipo_Capacidade_Elo_Fusivel.GotFocus, _
    Txt_Id_Interrupcao_Assimetrica.GotFocus, _
    Txt_Id_Alimentador.GotFocus, _
    Txt_Id_Regiao.GotFocus, _
    Txt_Id_Subestacao.GotFocus, _
    Txt_Id_Tipo_Bypass.GotFocus, _
    Txt_Id_Distribuidora.GotFocus, _
    Txt_Id_Conjunto_Eletrico.GotFocus

        If ibln_control_search Then
            With sender
                If Not .ReadOnly Then
                    .SelectAll()
                    ' Non-numeric text is stored as 0, so leaving with any positive id then counts
                    ' as a change.
                    idbl_ctrl_ids = IIf(IsNumeric(.Text), .Text, 0)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Loads the main record when the id was changed to a positive value.
    ''' </summary>
    Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
        If ibln_control_search Then
            With sender
                If Not .ReadOnly Then

                    ' A blank box is reset to "0". Non-numeric text that is not blank, and a typed
                    ' 0, are left as they are.
                    If IIf(IsNumeric(.Text), .Text, 0) > 0 Then
                        If idbl_ctrl_ids <> CDbl(.text) Then Localizar(CDbl(.Text))
                    Else
                        If .Text.ToString.Trim.Length = 0 Then .Text = "0"
                    End If
                End If
            End With
        End If
    End Sub

#End Region

#Region "Toda alteração com campo ativo"

    Private Sub Txt_Id_Tipo_Fase_Conexao_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Tipo_Fase_Conexao.TextChanged
        ' Tries to fill the phase count whenever the phase connection type id changes, but not
        ' during record loading.
        If ibln_control_search Then Self_Number_Phases()
    End Sub

    Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) _
    Handles Txt_Instalacao.GotFocus, _
    Txt_Descricao.GotFocus, _
    Txt_T_Angulo.GotFocus, _
    Txt_D_Fixar.GotFocus, _
    Txt_T_Fixar.GotFocus, _
    Txt_Posicao_1.GotFocus, _
    Txt_Posicao_2.GotFocus, _
    Txt_Nr_Placa.GotFocus

        If ibln_control_search Then sender.SelectAll()
    End Sub

    Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
        ' Reformats the description text on leaving, passing False as the second option of
        ' Get_First_ToUpper.
        If ibln_control_search Then sender.text = Mod_Head.Get_First_ToUpper(sender.text.ToString, False)
    End Sub

    Private Sub Other_Fields_Numeric_KeyPress(sender As Object, e As KeyPressEventArgs) _
    Handles Txt_Vl_Tipo_Classe_Tensao.KeyPress, _
    Txt_Vl_Tipo_Corrente.KeyPress, _
    Txt_Vl_Interrupcao_Assimetrica.KeyPress, _
    Txt_C_Noy.KeyPress, _
    Txt_D_Noy.KeyPress, _
    Txt_F_Noy.KeyPress, _
    Txt_T_Noy.KeyPress, _
    Txt_C_Nox.KeyPress, _
    Txt_D_Nox.KeyPress, _
    Txt_F_Nox.KeyPress, _
    Txt_T_Nox.KeyPress

        ' Every decimal field, including the node coordinates, shares one filter with the same
        ' arguments, 19 and 2.
        Mod_Head.Decimal_Only(sender, e, 19, 2)
    End Sub

    Private Sub Other_Fields_Numeric_LostFocus(sender As Object, e As EventArgs) _
    Handles Txt_Vl_Tipo_Classe_Tensao.LostFocus, _
    Txt_Vl_Tipo_Corrente.LostFocus, _
    Txt_Vl_Interrupcao_Assimetrica.LostFocus, _
    Txt_C_Noy.LostFocus, _
    Txt_D_Noy.LostFocus, _
    Txt_F_Noy.LostFocus, _
    Txt_T_Noy.LostFocus, _
    Txt_C_Nox.LostFocus, _
    Txt_D_Nox.LostFocus, _
    Txt_F_Nox.LostFocus, _
    Txt_T_Nox.LostFocus

        ' Formats the number for display when the field loses focus. Its GotFocus handler below
        ' undoes that formatting for editing.
        If ibln_control_search Then Mod_Head.Format_Number_Tag(sender)
    End Sub

    Private Sub Other_Fields_Numeric_GotFocus(sender As Object, e As EventArgs) _
    Handles Txt_Vl_Tipo_Classe_Tensao.GotFocus, _
    Txt_Vl_Tipo_Corrente.GotFocus, _
    Txt_Vl_Interrupcao_Assimetrica.GotFocus, _
    Txt_C_Noy.GotFocus, _
    Txt_D_Noy.GotFocus, _
    Txt_F_Noy.GotFocus, _
    Txt_T_Noy.GotFocus, _
    Txt_C_Nox.GotFocus, _
    Txt_D_Nox.GotFocus, _
    Txt_F_Nox.GotFocus, _
    Txt_T_Nox.GotFocus

        If ibln_control_search Then
            ' Replaces the formatted display with the plain numeric value so the user edits the
            ' raw number. Text that IsNumeric rejects becomes 0.
            sender.text = CDbl(IIf(IsNumeric(sender.text), sender.text, 0))
            sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Changing the substation resets the feeder to "0". A change to the feeder itself falls into
    ''' Case Else and does nothing. This handler is not gated by ibln_control_search, so it also
    ''' runs while Localizar fills the fields.
    ''' </summary>
    Private Sub Txt_Rule_TextChanged(sender As Object, e As EventArgs) Handles Txt_Id_Subestacao.TextChanged, Txt_Id_Alimentador.TextChanged

        Select Case Mod_Head.Normalize_Table_Name(sender.Name.ToString)
            Case Clas_Objetos.CO_Table_Subestacao
                Txt_Id_Alimentador.Text = "0"
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Copy and paste for the coordinate fields. The Modifiers check is an exact match, so
    ''' Ctrl+Shift+V or Ctrl+Shift+C do not take this path.
    ''' </summary>
    Private Sub Other_Fields_Numeric_Transfer_KeyDown(sender As Object, e As KeyEventArgs) _
    Handles Txt_F_Noy.KeyDown, _
    Txt_F_Nox.KeyDown, _
    Txt_C_Nox.KeyDown, _
    Txt_T_Noy.KeyDown, _
    Txt_T_Nox.KeyDown, _
    Txt_C_Noy.KeyDown, _
    Txt_D_Noy.KeyDown, _
    Txt_D_Nox.KeyDown

        Dim Data_Paste_Transfer As String = String.Empty
        If e.Modifiers = Keys.Control Then
            If e.KeyCode = Keys.V Then 'Colar
                If Clipboard.ContainsText Then
                    Data_Paste_Transfer = Clipboard.GetText
                    ' Only a fully numeric clipboard text is pasted, and it replaces the whole
                    ' field rather than being inserted at the caret.
                    If IsNumeric(Data_Paste_Transfer) Then
                        sender.Text = Data_Paste_Transfer
                    End If
                End If
            ElseIf e.KeyCode = Keys.C Then 'Copiar
                ' An empty field is not copied, so the clipboard keeps whatever it held before.
                If sender.Text.ToString.Length > 0 Then Clipboard.SetText(sender.Text)
            End If
        End If
    End Sub

#End Region

#Region "Local Datepickers"

    Private Sub DateTimePicker_MudaFoco_Automatico_ValueChanged(sender As Object, e As EventArgs) Handles Dtp_Dt_Instalacao.ValueChanged, Dtp_Dt_Desativacao.ValueChanged
        ' Sends a Right arrow after each date change, which moves the picker's edit focus to the
        ' next date part.
        SendKeys.Send("{Right}")
    End Sub

#End Region

#Region "Campos virtuais"

    ''' <summary>
    ''' Keeps the virtual description text in step with its two source fields. Updates are skipped
    ''' while a record is loading, and Localizar rebuilds the description afterwards.
    ''' </summary>
    Private Sub Txt_Self_TextChanged(sender As Object, e As EventArgs) Handles Txt_Instalacao.TextChanged, Txt_Sg_Tipo_Capacidade_Elo_Fusivel.TextChanged
        If ibln_control_search Then Self_Description()

    End Sub

    Private Sub Self_Description()
        ' Joins the two values with a single space. For example, "ABC" and "10K" give "ABC 10K".
        Txt_Texto.Text = Txt_Instalacao.Text & " " & Txt_Sg_Tipo_Capacidade_Elo_Fusivel.Text
        Txt_Texto.Refresh()
    End Sub

    Private Sub Self_Number_Phases()
        ' Acts only when a phase connection type is set, and fills the count only if Txt_Qt_Fases
        ' is not already numeric. A count the user typed, such as "2", is never overwritten.
        If IIf(IsNumeric(Txt_Id_Tipo_Fase_Conexao.Text), Txt_Id_Tipo_Fase_Conexao.Text, 0) > 0 Then
            ' The textbox itself is passed, not its text.
            If Not CBool(IsNumeric(Txt_Qt_Fases.Text)) Then Txt_Qt_Fases.Text = CInt(Mod_Query.Get_Number_Phases(Txt_Id_Tipo_Fase_Conexao))
        End If
    End Sub

#End Region

#Region "Campos adicionais para pesquisa recursiva"

    ''' <summary>
    ''' Loads the main record with the given id, or moves relative to it when Navigate_Type is set.
    ''' It then restores the shared state flags.
    ''' </summary>
    Public Sub Localizar(ByVal Id As Double, Optional Navigate_Type As String = "")
        Dim Show_Bar_Button As Integer = -1
        ' Suspends the guarded handlers so that filling the fields starts no searches, position
        ' lookups or virtual-field updates.
        ibln_control_search = False

        ' The view is queried when a view name is set, otherwise the table. The result is 1 when a
        ' record was loaded, 0 when none was found, and -1 when neither applies.
        Show_Bar_Button = Mod_Query.Search(Me, ictrl_Fields_Control_Search, IIf(istr_view_name.Trim.Length = 0, istr_table_name, istr_view_name), Id, istr_criterion_owner, Navigate_Type, "", False)
        If Show_Bar_Button > -1 Then
            If Show_Bar_Button = 1 Then
                ' Resets the change baseline to the loaded id, so leaving Txt_Id unchanged does
                ' not reload the record.
                idbl_ctrl_ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0) 'Serve para reconhecer futuras alterações de código

                'Application specific methods
                Self_Number_Phases()
                Self_Description()

                'Only after loading the record shows the UI locked control fields
                Txt_Id_Ponto_Notavel_1.ReadOnly = True
                Txt_Id_Ponto_Notavel_1.BackColor = SystemColors.ButtonFace
                Txt_Id_Ponto_Notavel_2.ReadOnly = True
                Txt_Id_Ponto_Notavel_2.BackColor = SystemColors.ButtonFace

            ElseIf Show_Bar_Button = 0 Then
                ' When no record was found, the id is reset to "0" and focused, but only if the id
                ' box is enabled.
                If Txt_Id.Enabled = True Then
                    Txt_Id.Text = "0"
                    Txt_Id.Focus()
                End If
            End If
            ' Restores the toolbar's default buttons after a search that returned 0 or 1.
            Clas_Objetos.Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
        End If

        ' When an owner criterion is present, the id box is disabled.
        If istr_criterion_owner.Trim.Length > 0 Then Txt_Id.Enabled = False
        ' Re-enables the guarded handlers and leaves new-record mode, even when the search
        ' returned -1. The installation date picker is then disabled.
        ibln_control_search = True
        ibln_ctrl_new = False
        Dtp_Dt_Instalacao.Enabled = False

    End Sub

#End Region

End Class
