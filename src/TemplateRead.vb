''' <summary>
''' Parses one space-separated template line and pushes its parts into Form1's controls.
''' ReadTemplate splits the line with SplitSingleTemplate, takes the first field as the name and the
''' second as the base, works out the type, then hands each name=value entry to three setters, each
''' of which ignores keys it does not own. The type comes from the line itself or, when a template
''' file path is given, from following base names up through parent templates fetched with
''' GetSingleTemplate. Flag values are hex strings matched against checkbox Tags with BitWise, so
''' boxes are found by tab page text, and the type decides which tab receives typeflags.
''' </summary>
Module TemplateRead
    ''' <summary>
    ''' Both strings lose any "0x" and tabs and are parsed as base 16, and their bitwise And becomes
    ''' the Boolean, so any shared bit gives True: "0x4" with "0x6" gives 4, True, while "0x1" with
    ''' "0x6" gives 0, False. Non-hex text throws FormatException to the caller.
    ''' </summary>
    Function BitWise(flags1 As String, flags2 As String) As Boolean
        Dim a As Integer = Convert.ToInt32(flags1.Replace("0x", "").Replace(vbTab, ""), 16)
        Dim b As Integer = Convert.ToInt32(flags2.Replace("0x", "").Replace(vbTab, ""), 16)
        Return a And b
    End Function
    Private Sub SetAdjValue(ByRef frm As Form1, adj As String, val As String)
        ' The flag keys belong to SetTypeFlags and SetOtherFlags, and the type key is read through
        ' ReadTemplate's type lookup.
        If adj = "typeflags" Or adj = "type" Or adj = "thingflags" Or adj = "physflags" Then Return 'These ones get ignored here.
        For Each page As TabPage In frm.TabControl1.TabPages
            If Not page.Text = "Adjectives" Then Continue For
            For Each ctrl As Control In page.Controls
                If TypeOf ctrl Is TextBox Then
                    ' The first TextBox on the Adjectives page whose Tag equals the key takes the
                    ' value and ends the search, so the message below shows only when no such box
                    ' exists.
                    If ctrl.Tag = adj Then
                        ctrl.Text = val
                        Return
                    End If
                End If
            Next
        Next
        MsgBox("Unhandled Adjective: '" & adj & "'. ")
    End Sub
    ''' <summary>
    ''' Only turns a type control on; an unknown name, including "Invalid" from ReadTemplate, just
    ''' shows a message and leaves the form unchanged.
    ''' </summary>
    Private Sub SetTypeValue(ByRef frm As Form1, tpltype As String)
        Select Case tpltype
            Case "actor"
                frm.tempActor.Checked = True
            Case "weapon"
                frm.tempWeapon.Checked = True
            Case "item"
                frm.tempItem.Checked = True
            Case "explosion"
                frm.tempExplosion.Checked = True
            Case "cog"
                frm.tempCog.Checked = True
            Case "ghost"
                frm.tempGhost.Checked = True
            Case "corpse"
                frm.tempCorpse.Checked = True
            Case "player"
                frm.tempPlayer.Checked = True
            Case "particle"
                frm.tempParticle.Checked = True
            Case Else
                MsgBox("Unhandled type: '" & tpltype & "'.")
        End Select
    End Sub
    ''' <summary>
    ''' Maps thingflags to the Thing tab and physflags to the Physics tab, collects every CheckBox
    ''' there, and checks each one whose Tag mask shares a bit with the value. Boxes are never
    ''' unchecked, so a box that is already checked stays checked. Any other key returns at once,
    ''' which lets ReadTemplate call this for every entry.
    ''' </summary>
    Private Sub SetOtherFlags(ByRef frm As Form1, ByVal adj As String, ByVal flags As String)
        Dim tabText As String = ""
        If adj = "thingflags" Then
            tabText = "Thing"
        ElseIf adj = "physflags" Then
            tabText = "Physics"
        Else
            Return
        End If
        Dim collection As List(Of Control) = New List(Of Control)
        For Each tp As TabPage In frm.TabControl1.TabPages
            If Not tp.Text = tabText Then Continue For
            For Each ctrl As Control In tp.Controls
                If TypeOf ctrl Is CheckBox Then
                    collection.Add(ctrl)
                End If
            Next
        Next
        For ck As Integer = 0 To collection.Count - 1
            Dim ckBox As CheckBox = collection(ck)
            If BitWise(ckBox.Tag.ToString, flags) Then
                ckBox.Checked = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses the same matching as SetOtherFlags, but the tab is chosen by template type: actor,
    ''' corpse, ghost and player all share the Actors tab.
    ''' </summary>
    Private Sub SetTypeFlags(ByRef frm As Form1, tplType As String, adj As String, ByVal flags As String)
        If Not adj = "typeflags" Then Return
        Dim tabText As String = ""
        Select Case tplType
            Case "actor" : tabText = "Actors"
            Case "weapon" : tabText = "Weapons"
            Case "item" : tabText = "Items"
            Case "explosion" : tabText = "Explosions"
            Case "cog" : tabText = "Cog"
            Case "corpse" : tabText = "Actors"
            Case "ghost" : tabText = "Actors"
            Case "particle" : tabText = "Particles"
            Case "player" : tabText = "Actors"
            ' An unknown type leaves tabText empty, so only a tab with empty text would be
            ' searched.
            Case Else
                MsgBox("Unhandled Template Type: '" & tplType & "'.")
        End Select
        Dim collection As List(Of Control) = New List(Of Control)
        For Each tp As TabPage In frm.TabControl1.TabPages
            If Not tp.Text = tabText Then Continue For
            For Each ctrl As Control In tp.Controls
                If TypeOf ctrl Is CheckBox Then
                    collection.Add(ctrl)
                End If
            Next
        Next
        For ck As Integer = 0 To collection.Count - 1
            Dim ckBox As CheckBox = collection(ck)
            If BitWise(ckBox.Tag.ToString, flags) Then
                ckBox.Checked = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the template's own name when its base is "none". Otherwise it looks up the base
    ''' template once and returns that template's name, going up a single level only.
    ''' </summary>
    Public Function DetermineTplBase(template As Array, tplFile As String) As String
        Dim _base As String
        If template(1) = "none" Then
            _base = template(0)
        Else
            template = SplitSingleTemplate(GetSingleTemplate(tplFile, template(1)))
            If template Is Nothing Then
                MsgBox("Unable To determine template base.  No parent template " & _
                   "was found with 'none' as the Base Type.")
            Else
                _base = template(0)
            End If
        End If
        Return _base
    End Function
    ''' <summary>
    ''' The type= value is taken from the template itself first. Failing that, template is replaced
    ''' by its parent repeatedly until a template whose base is "none" is reached, and only that
    ''' root is searched. Parents in between are not checked for type=. A failed lookup or a root
    ''' with no type returns Nothing after a message.
    ''' </summary>
    Public Function DetermineTplType(template As Array, tplFile As String) As String
        For Each item As String In template
            If item.StartsWith("type=") Then
                DetermineTplType = item.Substring(5)
                Exit Function
            End If
        Next
        While Not (template(1) = "none")
            template = SplitSingleTemplate(GetSingleTemplate(tplFile, template(1)))
            If template Is Nothing Then
                MsgBox("Unable To determine template type.  " & _
                    "No parent template was found With 'none' as the Base Type")
                Exit Function
            End If
        End While
        For Each item As String In template
            If item.StartsWith("type=") Then
                DetermineTplType = item.Substring(5)
                Exit Function
            End If
        Next
        MsgBox("Found a root template: " + template(0) + _
            ".  But it has no 'type' adjective")
    End Function
    ''' <summary>
    ''' Splits on spaces with empty entries removed, so runs of spaces act as one separator: "tpl
    ''' base  type=actor" gives three fields. Tabs are not separators. An empty or all-space block,
    ''' or any exception such as a Nothing input, yields Nothing.
    ''' </summary>
    Public Function SplitSingleTemplate(dataBlock As String) As String()
        Dim delimiter As Char() = " "
        Try
            Dim tpl As String() = dataBlock.Split(delimiter, StringSplitOptions.RemoveEmptyEntries)
            If tpl.Length = 0 Then
                tpl = Nothing
            End If
            Return tpl
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSingleTemplateType(template As String) As String
        Dim spl As String() = SplitSingleTemplate(template)
        ' Starts at 2 because fields 0 and 1 are the name and base. An entry without "=" makes
        ' IndexOf return -1, so Substring throws and the empty Catch skips it. The literal
        ' "Invalid" is returned when no type= entry exists, and ReadTemplate checks for it.
        For i As Integer = 2 To spl.Count - 1
            Try
                Dim eqPos As Integer = spl(i).IndexOf("=")
                Dim adj As String = spl(i).Substring(0, eqPos)
                If adj = "type" Then
                    Return spl(i).Substring(eqPos + 1)
                End If
            Catch ex As Exception

            End Try
        Next
        Return "Invalid"
    End Function
    ''' <summary>
    ''' Without tplFile the type must be on the line itself; with one, it may be inherited from
    ''' parents. Controls are only set, never cleared first, so values from an earlier load remain
    ''' unless overwritten.
    ''' </summary>
    Public Sub ReadTemplate(frm As Form1, template As String, Optional tplFile As String = "")
        Dim t As String() = SplitSingleTemplate(template)
        If t Is Nothing Then
            MsgBox("Bad Template")
            Exit Sub
        End If
        If t.Length < 2 Then
            MsgBox("Bad Template")
            Exit Sub
        End If
        frm.tplName.Text = t(0)
        Dim _base As String = t(1)
        Dim tplType As String = "Invalid"
        If tplFile = "" Then
            tplType = GetSingleTemplateType(template)
        Else
            tplType = DetermineTplType(t, tplFile)
        End If
        ' Loading continues with "Invalid": SetTypeValue then shows its own message, and
        ' SetTypeFlags does too when a typeflags entry appears.
        If tplType = "Invalid" Then
            MsgBox("Couldnt determine the template type.  We dont know where to put the typeflags...")
        End If
        frm.txtCurrentBase.Text = _base
        SetTypeValue(frm, tplType)
        For i As Integer = 2 To t.Count - 1
            Try
                ' The split is at the first "=", so "a=b=c" gives key "a" and value "b=c". A field
                ' without "=" throws in Substring and is skipped. An exception from BitWise inside
                ' a setter likewise skips the remaining setters for that entry.
                Dim eqPos As Integer = t(i).IndexOf("=")
                Dim adj As String = t(i).Substring(0, eqPos)
                Dim val As String = t(i).Substring(eqPos + 1)
                SetAdjValue(frm, adj, val)
                SetTypeFlags(frm, tplType, adj, val)
                SetOtherFlags(frm, adj, val)
            Catch ex As Exception

            End Try
        Next
    End Sub
End Module
