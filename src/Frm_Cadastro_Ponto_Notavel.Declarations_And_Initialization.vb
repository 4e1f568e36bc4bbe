' Builds the notable-point registration form, deriving its backticked table name and an optional
' "vw_" view name from the form name, and binding field metadata to the controls against the view
' when it exists or the table otherwise. The constructor stores the caller's parameters (owner
' criterion, record id, rule alias, old id), which Initialize_Value_Default later reads. When
' opened from the notable-point movement form, Initialize_Value_Default either loads the record
' whose id the owner holds, or copies an old record into a new-record state with dates and
' situation taken from the owner. It then sets the installation type, situation lookups and
' symbology file path.
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Clas_Grids
Imports Falcon_Dic.Clas_Trees
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Dic.Mod_Business_Rules
Imports Falcon_Sys
Imports Falcon_Dic.Mod_Dictionary
Imports Falcon_Sys.Mod_Log
Imports Falcon_Sys.Clas_Log
Imports Falcon_Sys.Mod_Database
Imports Falcon_Sys.Clas_Database
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sys.Mod_Help
Imports Falcon_Sys.Clas_Help
Imports Falcon_Sup.Mod_Detail
Imports Falcon_Dic.Clas_Fields
Imports Falcon_Dic.Mod_Export
Imports Falcon_Dic.Clas_Reports
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Dic.Clas_Fields_Sub_Table
Imports Falcon_Dic.Mod_Imports
Imports Falcon_Sup.Mod_Message_Box
Imports Falcon_Dic.Clas_Imports
Imports Falcon_Dic.Mod_Message_Alert
Imports Falcon_Dic.Clas_Message_Alerts
Imports Falcon_Sys.Mod_Restrict_Access
Imports Falcon_Sys.Clas_Restrict_Acess
Imports Falcon_Sys.Mod_Financial
Imports Falcon_Sys.Clas_Financial
Imports System.ComponentModel
Imports Falcon_Dic.Mod_Query

Partial Public Class Frm_Cadastro_Ponto_Notavel

    Inherits System.Windows.Forms.Form

#Region "DECLARAÇÕES"

#Region "INICIALIZAÇÃO"
    ''' <summary>
    ''' Parameters_Forms may be Nothing, in which case the criterion owner, stored id and parameters
    ''' keep their prior values and only the field setup below runs.
    ''' </summary>
    Sub New(Optional ByVal Parameters_Forms As Call_Forms = Nothing)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        ibln_control_search = False

        ' The backticks quote the name for SQL; for example a normalized name x becomes `x`.
        istr_table_name = "`" & Normalize_Table_Name(Me.Name) & "`"

        ' The backticks are stripped before prefixing, so `x` yields `vw_x` rather than `vw_`x``.
        istr_view_name = "`vw_" & istr_table_name.Replace("`", "") & "`"

        ' An empty view name is the signal that Initialize_Controls tests to fall back to the
        ' table.
        If Not Valid_Table_Exists(istr_view_name, "") Then
            istr_view_name = String.Empty
        End If

        If Not IsNothing(Parameters_Forms) Then

            icls_Parameters_Forms = Parameters_Forms

            ' A missing criterion owner is stored as an empty string, so later calls get "" rather
            ' than Nothing.
            istr_criterion_owner =
                IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

            ' The toolbar is initialized with the owner criterion here only when a positive id is
            ' passed.
            If Parameters_Forms.Id > 0 Then

                idbl_ctrl_ids = Parameters_Forms.Id

                Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_criterion_owner)

            End If

        End If

        ' The project title is appended to the designer caption, so it reads as a suffix.
        Me.Text = Me.Text & Get_Title_Project_In_Form(icls_Parameters_Forms)

        ' Initialize_Controls runs before this constructor returns, while ibln_control_search is
        ' still False; it becomes True once that work ends.
        Initialize_Controls()

        ibln_control_search = True

    End Sub

#End Region

#Region "FUNÇÕES DE CONTROLES"

    ''' <summary>
    ''' Both calls receive the same source name: the view without backticks when one was found,
    ''' otherwise the bare table name.
    ''' </summary>
    Private Sub Initialize_Controls()

        ' The control map is kept in a field for later searches.
        ictrl_Fields_Control_Search =
            Get_Fields_Control(Me,
                               IIf(istr_view_name.Trim().Length = 0, istr_table_name.Replace("`", ""),
                                   istr_view_name.Replace("`", "")), SS_All, "", False)

        Set_Format_Field_Decimal(Me,
                                 IIf(istr_view_name.Trim().Length = 0, istr_table_name.Replace("`", ""),
                                     istr_view_name.Replace("`", "")))

    End Sub

#End Region

#Region "FUNÇÕES DE INICILIZAÇÃO DOS VALORES"

    ''' <summary>
    ''' Lookup defaults are filled first, then the numeric text boxes are formatted, then
    ''' owner-dependent values, and last the installation type, situation and symbology that depend
    ''' on those values.
    ''' </summary>
    Private Sub Initialize_Value_Default()

        ' Stays 0 unless the parameters or the owner form provide an old id.
        Dim ldbl_id_old As Double = 0
        Dim lstr_simbology_file As String = String.Empty

        ' Each lookup id box is paired with its sub-table metadata, found by the control's name.
        Fill_Fields_Value_Default(Txt_Id_Tipo_Ponto_Notavel,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Tipo_Ponto_Notavel.Name))

        Fill_Fields_Value_Default(Txt_Id_Proprietario,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Proprietario.Name))

        Fill_Fields_Value_Default(Txt_Id_Regiao,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Regiao.Name))

        Fill_Fields_Value_Default(Txt_Id_Caracteristica,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Caracteristica.Name))

        Fill_Fields_Value_Default(Txt_Id_Distribuidora,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Distribuidora.Name))

        Fill_Fields_Value_Default(Txt_Id_Conjunto_Eletrico,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Conjunto_Eletrico.Name))

        Fill_Fields_Value_Default(Txt_Id_Cep_Uf,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Cep_Uf.Name))

        Fill_Fields_Value_Default(Txt_Id_Cep_Cidade,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Cep_Cidade.Name))

        Fill_Fields_Value_Default(Txt_Id_Cep_Distrito,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Cep_Distrito.Name))

        Fill_Fields_Value_Default(Txt_Id_Cep_Bairro,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Cep_Bairro.Name))

        Fill_Fields_Value_Default(Txt_Id_Cep_Logradouro,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Cep_Logradouro.Name))


        ' These eight coordinate and angle boxes get number formatting taken from their Tag.
        Format_Number_Tag(Txt_D_Nox)
        Format_Number_Tag(Txt_D_Noy)
        Format_Number_Tag(Txt_D_Angulo)
        Format_Number_Tag(Txt_R_Nox)
        Format_Number_Tag(Txt_R_Noy)
        Format_Number_Tag(Txt_T_Nox)
        Format_Number_Tag(Txt_T_Noy)
        Format_Number_Tag(Txt_T_Angulo)

        'VERIFICAR SE O CADASTRO ESTA SENDO ACESSADO POR OUTRO FORMULARIO
        If Not Me.Owner Is Nothing Then

            'MOVIMENTO DE PONTO NOTAVEL VEM DE DM
            If Me.Owner.Name = GetType(Frm_Movimento_Ponto_Notavel_Dmv).Name Then

                ' The owner's id field is looked up by the name Txt_Id_Ponto_Notavel plus the rule
                ' alias, or with no suffix when the alias is Nothing.
                With icls_Parameters_Forms

                    If Not IsNothing(icls_Parameters_Forms) Then

                        Txt_Id.Text = Get_Value_Field_Id(Me.Owner,
                                                         "Txt_Id_Ponto_Notavel" &
                                                         IIf(IsNothing(.Rule_Alias), "", .Rule_Alias))

                        ldbl_id_old = .Id_Old

                    End If

                End With

                ' A blank or non-numeric id counts as 0 and selects the new-record path.
                If IIf(IsNumeric((Me.Txt_Id.Text)), Txt_Id.Text, 0) = 0 Then

                    ' The owner's Txt_Id_Ponto_Notavel_Old field is read only when the parameters
                    ' gave no old id.
                    If ldbl_id_old = 0 Then

                        ldbl_id_old = Get_Value_Field_Id(Me.Owner,
                                                         "Txt_Id_Ponto_Notavel_Old")

                    End If

                    ' The old record's data is loaded into the form before it is switched to a new
                    ' record.
                    Localizar_Ponto_Notavel_Old(ldbl_id_old,
                                                CO_Navigate_Broad)

                    ' Clearing both the stored id and the id box makes the loaded values unsaved
                    ' new data instead of an edit of the old record.
                    idbl_ctrl_ids = 0

                    Me.Txt_Id.Text = "0"

                    ' When the owner's movement type equals the project type, the situation is set
                    ' to the project situation; any other type gives the construction situation.
                    If Get_Value_Field_Id(Me.Owner, "Txt_Id_Tipo_Pnt_Movimento") =
                        Id_Type_Pnt_Moviment_Project Then
                        Txt_Id_Situacao_Ponto_Notavel.Text =
                            Id_Notable_Point_Situation_Project
                    Else
                        Txt_Id_Situacao_Ponto_Notavel.Text =
                            Id_Notable_Point_Situation_Construction
                    End If

                    Rule_Inicialize_Tools_Bars_Set_New(Me.Tsp_Barra_Opcoes)

                    ' A new record starts with no removal or deactivation date, and those pickers
                    ' are locked.
                    Me.Dtp_Dt_Retirado.Checked = False
                    Me.Dtp_Dt_Retirado.Enabled = False

                    Me.Dtp_Dt_Desativacao.Checked = False
                    Me.Dtp_Dt_Desativacao.Enabled = False

                    Me.Dtp_Dt_Instalacao.Checked = True
                    Me.Dtp_Dt_Instalacao.Enabled = True
                    ' The installation date comes from the owner form.
                    Me.Dtp_Dt_Instalacao.Value = Get_Value_Field_Date(Me.Owner, "Dtp_Dt_Instalacao")

                    Me.Dtp_Dt_Imobilizacao.Checked = True
                    Me.Dtp_Dt_Imobilizacao.Enabled = True
                    ' This must follow the line above, since the capitalization date copies the
                    ' installation date just set.
                    Me.Dtp_Dt_Imobilizacao.Value = Me.Dtp_Dt_Instalacao.Value

                    ' Both movement buttons are disabled while the form holds an unsaved new
                    ' record.
                    Me.Btn_Ponto_Notavel_Dmv.Enabled = False
                    Me.Btn_Retirar_Ponto_Notavel_Dmv.Enabled = False

                Else

                    ' A nonzero id loads that existing record, and the toolbar is then set from
                    ' the owner criterion.
                    Localizar(Txt_Id.Text,
                              CO_Navigate_Broad)

                    Rule_Inicialize_Tools_Bars_Criterion_Onwer(Me.Tsp_Barra_Opcoes, istr_criterion_owner)

                End If

            End If

        End If

        ' The installation type follows a rule on table and region; a blank or non-numeric region
        ' is passed as 0.
        Txt_Id_Tipo_Instalacao.Text =
            Get_Id_Rule_Region_Type_Install(istr_table_name,
                                             IIf(IsNumeric((Me.Txt_Id_Regiao.Text)), Txt_Id_Regiao.Text, 0))

        ' These defaults are filled after the ids above are set, so they use the current
        ' installation type and situation.
        Fill_Fields_Value_Default(Me.Txt_Id_Tipo_Instalacao,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Tipo_Instalacao.Name))

        Fill_Fields_Value_Default(Me.Txt_Id_Situacao_Ponto_Notavel,
                                  Get_Control_Fields_Sub_Tables(Me,
                                                                Txt_Id_Situacao_Ponto_Notavel.Name))

        ' Each id that is blank or not numeric is passed as 0, and the symbology type is derived
        ' from the situation set above.
        Dim path_arquivo_simbologia = Get_Simbology_File_Notable_Point(
        CLng(IIf(IsNumeric((Me.Txt_Id_Tipo_Ponto_Notavel.Text)), Me.Txt_Id_Tipo_Ponto_Notavel.Text, 0)),
        CLng(IIf(IsNumeric((Me.Txt_Id_Estrutura_Tipo.Text)), Me.Txt_Id_Estrutura_Tipo.Text, 0)),
        CLng(IIf(IsNumeric((Me.Txt_Id_Estrutura_Material.Text)), Me.Txt_Id_Estrutura_Material.Text, 0)),
        Get_Type_Simbology_Notable_Point(Txt_Id_Situacao_Ponto_Notavel.Text))

        ' The comparison ignores case and surrounding spaces, so the box is rewritten only when
        ' the path really differs.
        If Not path_arquivo_simbologia.Trim.ToLower = Txt_Arquivo_Simbologia.Text.Trim.ToLower Then

            Txt_Arquivo_Simbologia.Text = path_arquivo_simbologia

        End If

        '' Fim do Preenchimento de pontos notaveis

    End Sub

#End Region

#End Region

End Class
