''' <summary>
''' Turns the form's current state back into one template line and saves template lines to the file
''' at LastJKL. CompileTemplate joins the name, the base, a type= value from the checked radio on
''' the Type tab, a typeflags sum from the tab matching that type, optional physflags and thingflags
''' sums, and every filled Adjectives text box, then shows the line in the newTpl form.
''' WriteTemplate appends a line or replaces lines by name, then rewrites the whole file.
''' </summary>
Module TemplateWrite
    Public Sub CompileTemplate(ByRef frm As Form1)
        ' Fields are joined by runs of seven spaces; SplitSingleTemplate drops empty entries, so
        ' the extra spaces add no fields on reading.
        Dim newTpl As String = frm.tplName.Text + "       "
        newTpl = newTpl + frm.txtCurrentBase.Text + "       "
        Dim tplType As String = ""
        ' Starts at 0, and Hex(0) gives "0", so typeflags=0x0 is written even when no box is
        ' checked.
        Dim typeFlags As Integer
        'get type and typeflags.

        For Each page As TabPage In frm.TabControl1.TabPages
            For Each ctrl As Control In page.Controls
                ' tplType is set inside this same page loop, so the Type tab must come before the
                ' type-specific tabs in TabPages; a tab visited while tplType is still empty adds
                ' no typeflags.
                If page.Text = "Type" Then
                    If TypeOf ctrl Is RadioButton Then
                        Dim TypeRadio As RadioButton = CType(ctrl, RadioButton)
                        If TypeRadio.Checked = True Then 'This is our type.
                            ' The lowercased caption becomes the type, so it must equal a name
                            ' that SetTypeValue and SetTypeFlags recognise for the line to read
                            ' back.
                            tplType = TypeRadio.Text.ToLower
                            newTpl = newTpl + "type=" + tplType
                        End If
                    End If
                End If
                ' corpse, player and ghost share the Actors tab, as SetTypeFlags does when
                ' reading.
                If tplType = "actor" Or tplType = "corpse" Or tplType = "player" Or tplType = "ghost" Then
                    If page.Text = "Actors" Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                            If ckBox.Checked = True Then
                                Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                                ' Masks are added rather than Or'ed, so the total equals the
                                ' combined bits only when the checked Tags share no bits: 0x1 and
                                ' 0x4 give 5, written as typeflags=0x5. A Tag that is not hex
                                ' throws FormatException out of CompileTemplate.
                                typeFlags = typeFlags + Convert.ToInt32(numString, 16)
                            End If
                        End If
                    End If
                End If
                If tplType = "weapon" Then
                    If page.Text = "Weapons" Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                            If ckBox.Checked = True Then
                                Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                                typeFlags = typeFlags + Convert.ToInt32(numString, 16)
                            End If
                        End If
                    End If
                End If
                If tplType = "item" Then
                    If page.Text = "Items" Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                            If ckBox.Checked = True Then
                                Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                                typeFlags = typeFlags + Convert.ToInt32(numString, 16)
                            End If
                        End If
                    End If
                End If
                If tplType = "explosion" Then
                    If page.Text = "Explosions" Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                            If ckBox.Checked = True Then
                                Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                                typeFlags = typeFlags + Convert.ToInt32(numString, 16)
                            End If
                        End If
                    End If
                End If
                If tplType = "particle" Then
                    If page.Text = "Particles" Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                            If ckBox.Checked = True Then
                                Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                                typeFlags = typeFlags + Convert.ToInt32(numString, 16)
                            End If
                        End If
                    End If
                End If
                If tplType = "cog" Then
                    If page.Text = "Cog" Then
                        If TypeOf ctrl Is CheckBox Then
                            Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                            If ckBox.Checked = True Then
                                Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                                typeFlags = typeFlags + Convert.ToInt32(numString, 16)
                            End If
                        End If
                    End If
                End If
            Next
        Next
        newTpl = newTpl + " typeflags=0x" + Hex(typeFlags)
        'Physics / Thing
        Dim physFlags As Integer
        Dim thingFlags As Integer
        Dim adjstr As String = ""
        ' A second pass over all tabs, independent of type: checked boxes on Physics and Thing are
        ' summed the same way, and filled Adjectives boxes become tag=text entries.
        For Each page As TabPage In frm.TabControl1.TabPages
            For Each ctrl As Control In page.Controls
                If page.Text = "Physics" Then
                    If TypeOf ctrl Is CheckBox Then
                        Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                        If ckBox.Checked = True Then
                            Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                            physFlags = physFlags + Convert.ToInt32(numString, 16)
                        End If
                    End If
                End If
                If page.Text = "Thing" Then
                    If TypeOf ctrl Is CheckBox Then
                        Dim ckBox As CheckBox = CType(ctrl, CheckBox)
                        If ckBox.Checked = True Then
                            Dim numString As String = ctrl.Tag.ToString().Replace("0x", "")
                            thingFlags = thingFlags + Convert.ToInt32(numString, 16)
                        End If
                    End If
                End If
                If page.Text = "Adjectives" Then
                    If TypeOf ctrl Is TextBox Then
                        If Not ctrl.Text = "" Then
                            ' Text is written as typed; because reading splits on spaces, a value
                            ' containing a space comes back as separate fields.
                            adjstr = adjstr + ctrl.Tag + "=" + ctrl.Text + " "
                        End If
                    End If
                End If
            Next
        Next
        ' Unlike typeflags, these keys are left out when their sum is zero.
        If physFlags > 0 Then newTpl = newTpl + " physflags=0x" + Hex(physFlags)
        If thingFlags > 0 Then newTpl = newTpl + " thingflags=0x" + Hex(thingFlags)
        newTpl = newTpl + " " + adjstr
        ' CompileTemplate only displays the line and does not write the file.
        My.Forms.newTpl.TextBox1.Text = newTpl
        My.Forms.newTpl.Show()
    End Sub
    ''' <summary>
    ''' mode -1 appends. mode vbYes replaces every line whose first field equals the new template's
    ''' name. Any other mode rewrites the file unchanged except that blank lines are removed.
    ''' </summary>
    Public Sub WriteTemplate(newTemplate As String, mode As Integer)
        'mode -1 write a new template  'mode vbYes replace an old one.
        Dim rd As New IO.StreamReader(LastJKL)
        ' The reader is closed before the same path is reopened for writing below.
        Dim jklData As String = rd.ReadToEnd
        rd.Close()

        ' The new line's first field is its name, which is compared against each existing line's
        ' first field.
        Dim tplName As String = SplitSingleTemplate(newTemplate)(0)

        Dim oldTpl As String = ""
        ' CR and LF are separate delimiter characters, so with RemoveEmptyEntries a CRLF, a lone
        ' CR or LF, and any blank line all act simply as line breaks.
        Dim delimiter As Char() = vbCrLf.ToCharArray
        Dim tplList As String() = Nothing
        Dim revisedData As String = ""

        If mode = -1 Then
            jklData = jklData + vbCrLf + newTemplate
        End If

        If mode = vbYes Then
            tplList = jklData.Split(delimiter, StringSplitOptions.RemoveEmptyEntries)
            For i As Integer = 0 To tplList.Count - 1
                ' A line of only spaces splits to Nothing; it has no name and is kept.
                oldTpl = (If(SplitSingleTemplate(tplList(i)), {""}))(0)
                ' If no line has the name, mode vbYes adds nothing.
                If Not oldTpl = tplName Then
                    revisedData = revisedData & tplList(i) + vbCrLf
                Else
                    revisedData = revisedData & newTemplate + vbCrLf
                End If
            Next
            jklData = revisedData
        End If

        ' StreamWriter on a path overwrites the file, and WriteLine ends every remaining line, the
        ' last included, with a line terminator.
        Using wr As New IO.StreamWriter(LastJKL)
            Dim lines As String() = jklData.Split(delimiter, StringSplitOptions.RemoveEmptyEntries)
            For i As Integer = 0 To lines.Count - 1
                wr.WriteLine(lines(i))
            Next
        End Using
    End Sub
End Module
