''' <summary>
''' Each reader below treats a template as any non-comment line whose first space-separated word is
''' its name. All four loops must keep the same rule.
''' </summary>
Module BasedOnTemplates

    ''' <summary>
    ''' Last JKL file map file.
    ''' </summary>
    Public LastJKL As String = ""
    Sub LoadBasedTemplates(ByRef frm As Form1, ByVal jklFile As String)

        'make sure the jkl file even exists...
        If My.Computer.FileSystem.FileExists(jklFile) = False Then
            MsgBox("The last selected jkl file is not where u last put it... pick a different one")
            Exit Sub
        End If

        'first clear the current items...
        frm.cmbBasedOn.Items.Clear()
        'Lets add the first object to it...
        frm.cmbBasedOn.Items.Add("none")

        Dim line As String
        Dim splitters() As Char = " ".ToCharArray()
        Dim arrayOfLine() As String

        Dim typeName As String = ""

        Dim rd As New IO.StreamReader(jklFile)

        'lets loop through the file & add all the templates within...
        Do
            line = rd.ReadLine
            If line Is Nothing Then Exit Do
            'lets see if it starts with a # and skipp
            If line.StartsWith("#") = True Then
                ' Only a # in the first column marks a comment. A line with leading spaces before
                ' the # is read as a template.
                GoTo skipper
            End If

            'lets split line
            Try
                ' RemoveEmptyEntries drops leading and repeated spaces, so "  actor  x" gives
                ' "actor". Only spaces split; a tab-separated line comes back as one word.
                arrayOfLine = line.Split(splitters, StringSplitOptions.RemoveEmptyEntries)
                ' A blank or all-space line splits to an empty array, so this throws and the empty
                ' Catch skips that line.
                typeName = arrayOfLine(0)
                frm.cmbBasedOn.Items.Add(typeName)

            Catch ex As Exception

            End Try
skipper:
        Loop
        rd.Close()

    End Sub

    ''' <summary>
    ''' This function will load up the full line of the template.
    ''' </summary>
    ''' <param name="jklFile">The full path & file to the jkl to read.</param>
    ''' <param name="template">The name of the template desired.</param>
    ''' <returns>String value of the whole line</returns>
    Function GetSingleTemplate(jklFile As String, template As String) As String


        'make sure the jkl file even exists...
        If My.Computer.FileSystem.FileExists(jklFile) = False Then
            MsgBox("The last selected jkl file is not where u last put it... pick a different one")
            ' Nothing means the file was missing, while an empty string means no line matched.
            ' Callers must tell these apart.
            Return Nothing
        End If

        Dim wholeLine As String = ""

        Dim line As String
        Dim splitters() As Char = " ".ToCharArray()
        Dim arrayOfLine() As String

        Dim typeName As String = ""

        Dim rd As New IO.StreamReader(jklFile)

        'lets loop through the file & look for the template...
        Do
            line = rd.ReadLine
            If line Is Nothing Then Exit Do
            'lets see if it starts with a # and skipp
            If line.StartsWith("#") = True Then
                GoTo skipper
            End If

            'lets split line
            Try
                arrayOfLine = line.Split(splitters, StringSplitOptions.RemoveEmptyEntries)
                typeName = arrayOfLine(0)
                If typeName = template Then
                    wholeLine = line
                    ' The first matching line wins; later lines with the same name are never read.
                    Exit Do
                End If

            Catch ex As Exception

            End Try
skipper:
        Loop
        rd.Close()

        Return wholeLine
    End Function

    Sub ShowTemplate(ByRef frm As tplPreview, ByVal jklFile As String, template As String)

        'make sure the jkl file even exists...
        If My.Computer.FileSystem.FileExists(jklFile) = False Then
            MsgBox("The last selected jkl file is not where u last put it... pick a different one")
            Exit Sub
        End If

        Dim line As String
        Dim splitters() As Char = " ".ToCharArray()
        Dim arrayOfLine() As String

        Dim typeName As String = ""

        Dim rd As New IO.StreamReader(jklFile)

        'lets loop through the file & look for the template...
        Do
            line = rd.ReadLine
            If line Is Nothing Then Exit Do
            'lets see if it starts with a # and skipp
            If line.StartsWith("#") = True Then
                GoTo skipper
            End If

            'lets split line
            Try
                arrayOfLine = line.Split(splitters, StringSplitOptions.RemoveEmptyEntries)
                typeName = arrayOfLine(0)
                If typeName = template Then
                    ' The preview form is shown only when a match is found. Otherwise it is left
                    ' as it was.
                    frm.Show()
                    frm.currentWorkingTemplate.Text = line
                    Exit Do

                End If

            Catch ex As Exception

            End Try
skipper:
        Loop
        rd.Close()

    End Sub

    Function GetAllTemplateNames(jklFile As String) As List(Of String)

        'make sure jklfile exists...
        If My.Computer.FileSystem.FileExists(jklFile) = False Then
            MsgBox("The last selected jkl file is not where u last put it... pick a different one")
            ' Returns Nothing, not an empty list, when the file is missing.
            Return Nothing
        End If

        Dim tNames As New List(Of String)

        Dim line As String
        Dim splitters() As Char = " ".ToCharArray()
        Dim arrayOfLine() As String

        Dim typeName As String = ""

        Dim rd As New IO.StreamReader(jklFile)

        'lets loop through the file & add all the templates within...
        Do
            line = rd.ReadLine
            If line Is Nothing Then Exit Do
            'lets see if it starts with a # and skipp
            If line.StartsWith("#") = True Then
                GoTo skipper
            End If

            'lets split line
            Try
                arrayOfLine = line.Split(splitters, StringSplitOptions.RemoveEmptyEntries)
                typeName = arrayOfLine(0)
                tNames.Add(typeName)

            Catch ex As Exception

            End Try
skipper:
        Loop
        rd.Close()

        Return tNames

    End Function

End Module
