''' <summary>
''' Shows the compiled template line; Save Template writes it into the template file.
''' </summary>
Public Class newTpl
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'save the template into the jkl, asking before one of the same name is replaced
        Dim names As List(Of String) = GetAllTemplateNames(LastJKL)
        Dim tpl As String() = SplitSingleTemplate(TextBox1.Text)
        If names Is Nothing Or tpl Is Nothing Then Exit Sub
        If names.Contains(tpl(0)) Then
            WriteTemplate(TextBox1.Text, MsgBox("Template already exists.  Replace it?", vbYesNo))
        Else
            WriteTemplate(TextBox1.Text, -1)
        End If
        LoadBasedTemplates(Form1, LastJKL)
    End Sub
End Class
