'// The BDGD/DDA mapping window opened by the registration windows' toolbar. Its window is the program's own
'// (frmCnf_Dados_DDA, which this library can't reference): the program's start sets Window to build it.
Imports System.Windows.Forms

Public Class Frm_Cadastro_Cnf_DDA_Dados

    '// (method to call on the owner at close, id, criterion) -> the window.
    Public Shared Window As Func(Of String, Double, String, Form)

    Private ReadOnly istr_Method As String, idbl_Id As Double, istr_Criterion As String

    Public Sub New(Optional pMetodo_Elimina_Form_Lista As String = "", Optional pId As Double = 0, Optional pCriterio As String = "")
        istr_Method = pMetodo_Elimina_Form_Lista
        idbl_Id = pId
        istr_Criterion = pCriterio
    End Sub

    Public Function ShowDialog(Optional pOwner As IWin32Window = Nothing) As DialogResult
        If Window Is Nothing Then Throw New InvalidOperationException("Frm_Cadastro_Cnf_DDA_Dados.Window não foi definido pelo programa.")
        Return Window(istr_Method, idbl_Id, istr_Criterion).ShowDialog(pOwner)
    End Function

End Class
