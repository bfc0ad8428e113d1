Partial Public Class frmReport

    ''' <summary>
    ''' Registers for Ctrl+H the controls tagged "R" on a screen that has no GetRequiredFields.
    ''' </summary>
    Private Sub RegisterTaggedRequired(ByVal panel As Control)
        Dim fields As New List(Of Control)
        AddTaggedRequired(panel, fields)
        RequiredFieldsHighlighter.RegisterForm(Me, fields.ToArray())
    End Sub

    Private Shared Sub AddTaggedRequired(ByVal parent As Control, ByVal fields As List(Of Control))
        For Each c As Control In parent.Controls
            If TypeOf c.Tag Is String AndAlso Trim(CStr(c.Tag)) = "R" Then
                fields.Add(c)
            Else
                AddTaggedRequired(c, fields)
            End If
        Next
    End Sub

End Class
