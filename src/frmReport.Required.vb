Imports System.Reflection

Partial Public Class frmReport

    ''' <summary>
    ''' Registers the screen's required fields for Ctrl+H: those its GetRequiredFields gives, or,
    ''' for a screen without one, its controls tagged "R".
    ''' </summary>
    Private Sub RegisterRequiredFields(ByVal panel As UserControl)
        If panel Is Nothing Then Return
        Dim getter As MethodInfo = panel.GetType().GetMethod("GetRequiredFields", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim fields() As Control
        If getter IsNot Nothing Then
            fields = CType(getter.Invoke(panel, Nothing), Control())
        Else
            fields = TaggedRequired(panel).ToArray()
        End If
        If fields IsNot Nothing AndAlso fields.Length > 0 Then RequiredFieldsHighlighter.RegisterForm(Me, fields)
    End Sub

    Private Shared Function TaggedRequired(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c.Tag Is String AndAlso Trim(CStr(c.Tag)) = "R", {c}, TaggedRequired(c)))
    End Function

End Class
