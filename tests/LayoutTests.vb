Imports System.Reflection
Imports Falcon_Sup

'// The windows whose designer part was missing open with every declared control created and placed.
Public Class LayoutTests

    <Fact>
    Public Sub Windows_Without_Designer_Create_And_Place_Every_Declared_Control()
        ' Connects before any form is built.
        Test_Connection.Connect()
        ' Uses one known form type to reach the assembly holding every window under test.
        Dim lasm As Assembly = GetType(Falcon_Cad.Frm_Cadastro_Ponto_Iluminacao).Assembly
        Dim lcfg As New Falcon_Dic.Clas_Forms.Call_Forms
        ' Each array holds a form's class name, then its constructor arguments. Four forms take a
        ' Call_Forms; the movement window takes nine plain values.
        For Each larg As Object() In {New Object() {"Frm_Cadastro_Alimentador", lcfg}, New Object() {"Frm_Cadastro_Un_Regulador", lcfg},
                                      New Object() {"Frm_Cadastro_Un_Transformador", lcfg}, New Object() {"Frm_Cadastro_Ponto_Iluminacao", lcfg},
                                      New Object() {"Frm_Movimento_Eq_Compensador_Reativo_Dmv", 0L, "", 0L, Date.Now, 0.0, 0, 0.0, ""}}
            ' Activator picks the constructor whose parameters match the argument types.
            Dim lfrm As Form = Activator.CreateInstance(lasm.GetType("Falcon_Cad." & larg(0)), larg.Skip(1).ToArray)
            Assert.Equal(larg(0), lfrm.Name)
            '// every WithEvents field (backing field marked AccessedThroughProperty) holds a control placed on this form
            For Each lfld As FieldInfo In lfrm.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                If lfld.GetCustomAttribute(Of System.Runtime.CompilerServices.AccessedThroughPropertyAttribute)() Is Nothing Then Continue For
                Dim lobj As Object = lfld.GetValue(lfrm)
                Assert.True(lobj IsNot Nothing, larg(0) & "." & lfld.Name & " is not created")
                ' FindForm walks up the parent chain, so a control created but never added stops
                ' before it reaches this form.
                If TypeOf lobj Is Control Then Assert.True(CType(lobj, Control).FindForm() Is lfrm, larg(0) & "." & lfld.Name & " is not on the form")
                ' Toolstrip items are not controls, so they are checked by their owning strip
                ' instead.
                If TypeOf lobj Is ToolStripItem Then Assert.True(CType(lobj, ToolStripItem).Owner IsNot Nothing, larg(0) & "." & lfld.Name & " is not on a bar")
            Next
            lfrm.Dispose()
        Next
    End Sub

End Class
