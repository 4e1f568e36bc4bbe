' A Windows Forms screen for editing the records of one table. The constructor derives the table
' name from the form's own name, uses a matching "vw_" view when one exists, and builds the list
' of search controls. Load then positions the form and can open a record passed in by the caller.
' Keyboard shortcuts fire toolbar buttons through PerformClick, and the toolbar handlers pass the
' work to shared routines such as Save, Exclude, Search and Search_Table_Dinamic. The flag
' ibln_control_search is shared by the key handlers, Localizar and the field focus handlers, which
' do nothing while it is False.
Imports System.Windows.Forms
Imports Falcon_Sup
Imports Falcon_Dic
Imports Falcon_Rel
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Dic.Clas_Objetos
Imports Falcon_Dic.Mod_Query
Imports Falcon_Dic.Clas_Pesquisa
Imports Falcon_Dic.Mod_Structure_Table
Imports Falcon_Rel.mod_Impressao

Partial Public Class Frm_Cadastro_Tipo_Motivo_Movimento
   ''' <summary>
   ''' Owner criterion supplied by the caller. When it is not empty, Txt_Id is locked in Load and
   ''' again after every Localizar, and the criterion is passed into Search and
   ''' Search_Table_Dinamic.
   ''' </summary>
   Private istr_Criterion_Owner As String = String.Empty
   ''' <summary>
   ''' Id of the record last loaded or last focused in Txt_Id. Load searches for it when it is above
   ''' zero, and Txt_Id_LostFocus compares against it to skip a repeat lookup.
   ''' </summary>
   Private idbl_Ctrl_Ids As Double = 0
   ''' <summary>
   ''' While False, the focus handlers of Txt_Id, Txt_Sigla and Txt_Descricao do nothing. Key
   ''' handlers and Localizar clear it during their work and restore it afterwards, so focus changes
   ''' caused by PerformClick or by Search filling controls start no second lookup or text rewrite.
   ''' </summary>
   Private ibln_control_search As Boolean = True
   ''' <summary>
   ''' Name of a method on Owner that is called by late binding while the form closes, with this
   ''' form as its argument.
   ''' </summary>
   Private istr_Method_Exclude_Form_List As String = String.Empty
   Private istr_Table_Name As String = String.Empty
   Private istr_View_Name As String = String.Empty
   ''' <summary>
   ''' Filled once by Initialize_Controls and passed to every Search call in Localizar.
   ''' </summary>
   Private ICtrl_Fields_Control_Search() As Control = Nothing

   Public Sub New(Optional Parameters_Forms As Clas_Forms.Call_Forms = Nothing)
      Me.InitializeComponent()

      ' For example, if Normalize_Table_Name returns x, the table becomes `x` and the view `vw_x`.
      ' The backticks are removed before the prefix is added, so they are not nested.
      istr_Table_Name = "`" & Mod_Head.Normalize_Table_Name(Me.Name) & "`"
      istr_View_Name = "`vw_" & istr_Table_Name.Replace("`", "") & "`"

      ' Emptying the view name is the signal that Initialize_Controls and Localizar test, by its
      ' trimmed length, to fall back to the table.
      If Not Valid_Table_Exists(istr_View_Name, "") Then
         istr_View_Name = String.Empty
      End If

      If Not IsNothing(Parameters_Forms) Then
         ' A Nothing value becomes an empty string, so the later Trim.Length checks never run on
         ' Nothing.
         istr_Method_Exclude_Form_List = IIf(IsNothing(Parameters_Forms.Method_Exclude_Form_List), "", Parameters_Forms.Method_Exclude_Form_List)
         istr_Criterion_Owner = IIf(IsNothing(Parameters_Forms.Criterion_Owner), "", Parameters_Forms.Criterion_Owner)

         ' Only a positive Id is kept, and Load then opens that record with CO_Navigate_Broad.
         If Parameters_Forms.Id > 0 Then
            idbl_Ctrl_Ids = Parameters_Forms.Id
            Rule_Inicialize_Tools_Bars_Criterion_Onwer(Tsp_Barra_Opcoes, istr_Criterion_Owner)
         End If
      End If

      ' The search field list is built on the UI thread before the constructor returns, so Load
      ' can search at once.
      Initialize_Controls()
   End Sub

   Private Sub Initialize_Controls()
      ' Field controls are looked up against the view name when one exists, otherwise the table
      ' name, with backticks removed in both cases.
      ICtrl_Fields_Control_Search = Get_Fields_Control(Me, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name.Replace("`", ""), istr_View_Name.Replace("`", "")), SS_All, "", False)
   End Sub

   Private Sub Frm_Cadastro_Tipo_Motivo_Movimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      ' The owner's icon is copied. When the owner's name contains the list-form prefix, the form
      ' is centred on it and then moved 30 pixels down.
      If Not Owner Is Nothing Then
         Me.Icon = Owner.Icon
         If Owner.Name.Contains(Clas_Objetos.CO_Form_List_Prefix) Then
            Center_Form_By_Owner(Me, Owner)
            Top = Top + 30
         End If
      End If

      ' With no owner criterion, the toolbar is reset using the Excluir button's text. With a
      ' criterion, Txt_Id is disabled so the shown record cannot be switched by typing.
      If istr_Criterion_Owner.Trim.Length = 0 Then
         Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
      Else
         Txt_Id.Enabled = False
      End If

      ' Runs after the toolbar setup above, so the toolbar state set by Localizar is the one that
      ' remains.
      If idbl_Ctrl_Ids > 0 Then
         Localizar(idbl_Ctrl_Ids, CO_Navigate_Broad)
      End If
   End Sub

   Private Sub Frm_Cadastro_Tipo_Motivo_Movimento_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
      If Not Owner Is Nothing Then
         Owner.BringToFront()
      End If

      ' The form is disposed as soon as it closes, so it cannot be shown again after that.
      Me.Dispose()
   End Sub

   Private Sub Frm_Cadastro_Tipo_Motivo_Movimento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
      If Not Owner Is Nothing Then
         If istr_Method_Exclude_Form_List.Trim.Length > 0 Then
            ' The method name is resolved on Owner at run time. It must name a public method of
            ' Owner that accepts this form as its single argument.
            CallByName(Owner, istr_Method_Exclude_Form_List, CallType.Method, Me)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Navigation shortcuts run on KeyUp and only with Ctrl alone: Ctrl plus the arrow keys moves to
   ''' the first, previous, next or last record, and Ctrl+F3 opens search. A button is clicked only
   ''' when it is enabled.
   ''' </summary>
   Private Sub Frm_Cadastro_Tipo_Motivo_Movimento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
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
                  If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                  End If
            End Select
         End If
      End If
   End Sub

   Private Sub Frm_Cadastro_Tipo_Motivo_Movimento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
      If e.Control Then
         ' Cleared for the whole Ctrl command and set back at the end, whichever key was pressed.
         ibln_control_search = False

         Select Case e.KeyCode
            ' Ctrl+A and Ctrl+B are swallowed with no action. C, D, M, O, G and H have empty
            ' cases, so those keystrokes are not suppressed.
            Case Keys.A
               e.SuppressKeyPress = True
            Case Keys.B
               e.SuppressKeyPress = True
            Case Keys.C
            Case Keys.D
            Case Keys.E
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso
               Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                  Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
               End If
            Case Keys.N
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
               Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                  Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
               End If
            Case Keys.M
            Case Keys.O
            Case Keys.P
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso
               Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                  Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
               End If
            Case Keys.I
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso
               Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                  Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
               End If
            Case Keys.L
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled And
               Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                  Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
               End If
            Case Keys.G
            Case Keys.F
               ' Ctrl+F behaves like Escape: it closes the form when Fechar is enabled, otherwise
               ' it falls back to Novo.
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                  Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
               Else
                  If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                  End If
               End If
            Case Keys.H
            Case Keys.S
               e.SuppressKeyPress = True
               If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso
               Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                  Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
               End If
         End Select

         ibln_control_search = True
      Else
         ' Plain function keys are handled only when neither Alt nor Shift is held.
         If Not e.Alt AndAlso Not e.Shift Then
            ibln_control_search = False

            Select Case e.KeyCode
               Case Keys.F2
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                  End If
               Case Keys.F3
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Localizar.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Localizar.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
                  End If
               Case Keys.F4
               ' F4 and F9 pass through untouched, while F5, F11 and F12 are swallowed with no
               ' action.
               Case Keys.F5
                  e.SuppressKeyPress = True
               Case Keys.F6
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Salvar.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Salvar.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
                  End If
               Case Keys.F7
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Imprimir.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Imprimir.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
                  End If
               Case Keys.F8
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Excluir.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Excluir.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
                  End If
               Case Keys.F9
               Case Keys.F10
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Padrao.Enabled AndAlso
                  Tsp_Barra_Opcoes_Tsb_Padrao.Visible Then
                     Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
                  End If
               Case Keys.F11
                  e.SuppressKeyPress = True
               Case Keys.F12
                  e.SuppressKeyPress = True
               Case Keys.Escape
                  e.SuppressKeyPress = True
                  If Tsp_Barra_Opcoes_Tsb_Fechar.Enabled Then
                     Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
                  Else
                     If Tsp_Barra_Opcoes_Tsb_Novo.Enabled AndAlso
                     Tsp_Barra_Opcoes_Tsb_Novo.Visible Then
                        Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
                     End If
                  End If
               Case Keys.Enter
                  ' The flag is set before moving focus, so the focus handlers run normally. For
                  ' example, Enter in Txt_Id triggers its LostFocus lookup. The call moves forward
                  ' through tab stops, including nested controls, without wrapping.
                  ibln_control_search = True
                  e.SuppressKeyPress = True
                  SelectNextControl(Me.ActiveControl, True, True, True, False)
            End Select

            ibln_control_search = True
         End If
      End If
   End Sub

   '===========================================================================================================================
   '=Funções da Tool Strip
   Private Sub Tsp_Barra_Opcoes_Tsb_Fechar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Fechar.Click
      Me.Close()
   End Sub

   Private Sub Tsp_Barra_Opcoes_Tsb_Novo_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Novo.Click
      ' The button text is read after the reset call. If, with "&" removed and lowercased, it
      ' equals CO_Rule_New, focus goes to Txt_Id; otherwise it goes to Txt_Sigla.
      Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Novo.Text, True)

      If sender.Text.ToString.ToLower.Replace("&", "") = CO_Rule_New Then
         If Txt_Id.Enabled Then
            Txt_Id.Focus()
         End If
      Else
         If Txt_Sigla.Enabled Then
            Txt_Sigla.Focus()
         End If
      End If
   End Sub

   Private Sub Tsp_Barra_Opcoes_Tsb_Salvar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Salvar.Click
      Dim rst_return As Integer = -1
      ' A non-numeric Id becomes 0. IIf returns Object, so the numeric text is converted when it
      ' is assigned to the Double.
      Dim dbl_Ctrl_Ids As Double = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)

      rst_return = Save(Me, istr_Table_Name, dbl_Ctrl_Ids, False, Nothing, Nothing, Nothing, Nothing, "", "", True)

      ' A result of 1 resets the toolbar, and 2 offers reactivation with "No" as the default
      ' button. Any other result leaves the form as it is.
      If rst_return = 1 Then
         Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
      ElseIf rst_return = 2 Then
         If MessageBox.Show("Este registro está desativado." & vbNewLine & "Deseja reativar este registro?",
         Clas_Main.Default_MessageBox_System, MessageBoxButtons.YesNo,
         MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            If Save_Reactivate(New String() {istr_Table_Name}, dbl_Ctrl_Ids, "", "") Then
               Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Salvar.Text, True)
            End If
         End If
      End If
   End Sub

   Private Sub Tsp_Barra_Opcoes_Tsb_Excluir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Excluir.Click
      ' The toolbar is reset only when Exclude returns True. A non-numeric Id is passed as 0.
      If Exclude(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "", "", True) Then
         Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Excluir.Text, True)
      End If
   End Sub

   Private Sub Tsp_Barra_Opcoes_Tsb_Localizar_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Anterior.Click, Tsp_Barra_Opcoes_Tsb_Localizar.Click, Tsp_Barra_Opcoes_Tsb_Primeiro.Click, Tsp_Barra_Opcoes_Tsb_Proximo.Click, Tsp_Barra_Opcoes_Tsb_Ultimo.Click
      ' One handler serves five buttons and tells them apart by checking whether the lowercased
      ' sender name contains each manager constant, in this order.
      Dim str_Name_Clicked As String = sender.Name.ToString.ToLower
      If str_Name_Clicked.Contains(CO_Btn_Manager_Search) Then
         Search_Table_Dinamic(Me, CO_Method_Search_Default, istr_Table_Name, istr_Criterion_Owner, "", Nothing, "", SS_All, False, False, False, "")
      ElseIf str_Name_Clicked.Contains(CO_Btn_Manager_Next) Then
         Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), CO_Navigate_Next)
      ElseIf str_Name_Clicked.Contains(CO_Btn_Manager_Previous) Then
         ' The fallback Id differs by direction: 0 for Next and 1 for Previous. First and Last
         ' always pass 0.
         Localizar(IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 1), CO_Navigate_Previous)
      ElseIf str_Name_Clicked.Contains(CO_Btn_Manager_First) Then
         Localizar(0, CO_Navigate_First)
      ElseIf str_Name_Clicked.Contains(CO_Btn_Manager_Last) Then
         Localizar(0, CO_Navigate_Last)
      End If
      str_Name_Clicked = Nothing
   End Sub

   Private Sub Tsp_Barra_Opcoes_Tsb_Imprimir_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Imprimir.Click
      ' Prints this table's record with the table name and the fixed argument 1.
      Print_Cadastro_Falcon_Tipo_Modelo(Me, istr_Table_Name, 1)
   End Sub

   Private Sub Tsp_Barra_Opcoes_Tsb_Padrao_Click(sender As Object, e As EventArgs) Handles Tsp_Barra_Opcoes_Tsb_Padrao.Click
      ' A default is set only for a numeric Id above zero.
      If IsNumeric(Txt_Id.Text) Then
         If Convert.ToDouble(Txt_Id.Text) > 0 Then
            Set_Default_Registry(istr_Table_Name, Txt_Id.Text, "", "")
         End If
      End If
   End Sub

   Private Sub Sts_Barra_Situacao_DoubleClick(sender As Object, e As EventArgs) Handles Sts_Barra_Situacao.DoubleClick
      ' Double-clicking the status bar opens the audit view for the current Id, or for 0 when the
      ' text is not numeric.
      Visualize_Audit(Me, istr_Table_Name, IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0), "")
   End Sub

   '============================================================================================================================
   '=Funções do campo ID
   Private Sub Txt_Id_LostFocus(sender As Object, e As EventArgs) Handles Txt_Id.LostFocus
      If ibln_control_search Then
         ' For example, if GotFocus stored 5 and the user typed 7, Localizar(7) runs with no
         ' navigate type, while leaving 5 unchanged runs nothing. Empty text becomes "0", and zero
         ' runs no lookup.
         If IIf(IsNumeric(sender.Text), sender.Text, 0) > 0 Then
            If Not idbl_Ctrl_Ids = sender.text Then
               Localizar(sender.Text)
            End If
         Else
            If sender.Text.ToString.Trim.Length = 0 Then
               sender.Text = "0"
            End If
         End If
      End If
   End Sub

   Private Sub Txt_Id_GotFocus(sender As Object, e As EventArgs) Handles Txt_Id.GotFocus
      If ibln_control_search Then
         sender.SelectAll()
         ' Records the Id at focus time so that LostFocus can tell whether the user changed it.
         idbl_Ctrl_Ids = IIf(IsNumeric(sender.Text), sender.Text, 0)
      End If
   End Sub

   Private Sub Txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Id.KeyPress
      ' Typed characters are filtered through Integer_Only before they reach the box.
      Integer_Only(e.KeyChar, ControlChars.NullChar)
   End Sub

   Private Sub Txt_Id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Id.KeyDown
      ' Unlike the form-level F3, this runs the search click without checking whether the button
      ' is enabled or visible.
      If e.KeyCode = Keys.F3 Then
         e.SuppressKeyPress = True
         Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
      End If
   End Sub

   '============================================================================================================================
   '=Funções dos outros campos
   Private Sub Other_Fields_GotFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.GotFocus, Txt_Sigla.GotFocus
      ' Txt_Sigla and Txt_Descricao both select all their text on focus, but only Txt_Descricao is
      ' rewritten on leave.
      If ibln_control_search Then
         sender.SelectAll()
      End If
   End Sub
   Private Sub Other_Fields_LostFocus(sender As Object, e As EventArgs) Handles Txt_Descricao.LostFocus
      If ibln_control_search Then
         ' The text is passed through Get_First_ToUpper with False whenever the field loses focus
         ' outside a search.
         sender.Text = Get_First_ToUpper(sender.Text.ToString, False)
      End If
   End Sub

   '============================================================================================================================
   '=Funções Próprias do formulário
   Public Sub Localizar(Id As Double, Optional Navigate_Type As String = "")
      Dim int_return As Integer = -1
      ' Cleared so that focus moves caused by Search filling controls or by the Txt_Id.Focus call
      ' below start no new lookup.
      ibln_control_search = False

      ' Search returns an Integer. On 1 the loaded Id is stored, and on 0 Txt_Id is set to 0 and
      ' focused if it is enabled. Any non-negative result resets the toolbar, and -1 leaves it
      ' untouched.
      int_return = Search(Me, ICtrl_Fields_Control_Search, IIf(istr_View_Name.Trim.Length = 0, istr_Table_Name, istr_View_Name), Id, istr_Criterion_Owner, Navigate_Type, "", False)

      If int_return > -1 Then
         If int_return = 1 Then
            idbl_Ctrl_Ids = IIf(IsNumeric(Txt_Id.Text), Txt_Id.Text, 0)
         ElseIf int_return = 0 Then
            If Txt_Id.Enabled Then
               Txt_Id.Text = 0
               Txt_Id.Focus()
            End If
         End If
         Rule_Button_Registration_Default(Me, Tsp_Barra_Opcoes, Tsp_Barra_Opcoes_Tsb_Localizar.Text, True)
      End If

      ' The lock is applied after every search, whatever the result, so any toolbar reset in
      ' between cannot leave Txt_Id enabled under an owner criterion.
      If istr_Criterion_Owner.Trim.Length > 0 Then
         Txt_Id.Enabled = False
      End If
      ' Restored on every path, so the focus handlers work again after each lookup.
      ibln_control_search = True
   End Sub
End Class
