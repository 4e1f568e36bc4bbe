' Sets up a meter equipment movement form. The constructor keeps the old and new meter ids, the
' movement type, the movement date and a method name in fields. It also shows the service order
' sequence and the commercial protocol and sub-protocol numbers in text boxes.
Imports Falcon_Dic
Imports Falcon_Sys
Imports Falcon_Sup
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports ADODB
Imports Falcon_Rel

Partial Public Class Frm_Movimento_Eq_Medidor_Dmv
    Inherits System.Windows.Forms.Form

    Private ilng_id_equipamento_medidor_old As Long = 0
    Private ilng_id_equipamento_medidor_new As Long = 0
    Private istr_type_mov_eq As String = String.Empty

    Private idbl_Ctrl_Ids As Double = 0
    Private ibln_control_search As Boolean = True

    Private istr_Method_Exclude_Form_List As String = String.Empty

    Public Sub New(ByVal Id_Eq_medidor As Long, ByVal Type_Mov_Eq As String, Optional ByVal Id_Eq_Medidor_New As Long = 0, Optional ByVal Dt_Moviment As Date = Nothing, _
                   Optional ByVal Protocol As Double = 0, Optional ByVal SubProtocol As Integer = 0, Optional ByVal SequenceOs As Double = 0, Optional ByVal Method_Exclude_Form_List As String = "")

        ' Chamada inicial ao procedimento de configuração.
        InitializeComponent()

        Me.istr_Method_Exclude_Form_List = Method_Exclude_Form_List

        Me.ilng_id_equipamento_medidor_old = Id_Eq_medidor
        ' Stays 0 when the caller omits Id_Eq_Medidor_New.
        Me.ilng_id_equipamento_medidor_new = Id_Eq_Medidor_New
        Me.istr_type_mov_eq = Type_Mov_Eq
        Me.idte_moviment = Dt_Moviment

        ' These assignments must run after InitializeComponent, because the text boxes exist only
        ' once it has built them. The numbers are converted to text implicitly, so omitted
        ' arguments display as "0".
        Txt_Sequencia_Os.Text = SequenceOs
        Txt_Id_Os_Comercial.Text = Protocol
        Txt_Id_Sub_Os_Comercial.Text = SubProtocol

    End Sub

    Public Sub Initialize_Value_Default()

    End Sub

End Class
