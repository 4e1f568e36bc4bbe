' Builds the form's designer controls and, when call parameters are passed, keeps them and copies
' their movement rule into a form field for later use.
Imports System.ComponentModel
Imports Falcon_Dic.Clas_Enumeradores
Imports Falcon_Dic.Clas_Forms
Imports Falcon_Sup
Imports Falcon_Sup.Validacoes
Imports Falcon_Sys
Imports Falcon_Sys.Global_Variaveis

Partial Public Class Frm_Movimento_Un_Consumidor_Dmv
    Inherits System.Windows.Forms.Form

#Region "Atributos"
    Dim istr_type_mov_unc As String = String.Empty
    Dim ibln_control_search As Boolean = True
    Dim istr_Method_Exclude_Form_List As String = String.Empty

    ''' <summary>
    ''' Stays empty unless the constructor receives parameters, since only that path assigns it.
    ''' </summary>
    Dim istr_type_mov_eq As String = String.Empty
#End Region

    Public Sub New(Optional Parameters_Forms As Call_Forms = Nothing)
        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        If Not IsNothing(Parameters_Forms) Then
            icls_Parameters_Forms = Parameters_Forms
            ' Read after the null check, so calling with no parameters never touches Rule_Mov.
            istr_type_mov_eq = Parameters_Forms.Rule_Mov
        End If
    End Sub

End Class
