''' <summary>
''' Drives the real main window, as the program joins it, on a template file each test writes.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each entry reads as a name, its base template (or none) and then key=value fields: _child is
    ''' based on _mid, which is based on _base, while _other stands alone. _child has no type of its
    ''' own, so a weapon type can only come from _base.
    ''' </summary>
    Private Shared ReadOnly Chain As String() = {
        "_base   none   type=weapon typeflags=0x1 damage=10",
        "_mid    _base  mass=2",
        "_child  _mid   typeflags=0x400 physflags=0x200 thingflags=0x400 damage=30",
        "_other  none   type=actor"}
    ''' <summary>
    ''' Read when the instance is built, before ShowMain overwrites the setting, so that Dispose can
    ''' put the user's own last file back.
    ''' </summary>
    Private ReadOnly oldSetting As String = GetSetting("Templer", "Settings", "LastJKL")
    ''' <summary>
    ''' GetTempFileName creates an empty file with a unique name. Dispose deletes it.
    ''' </summary>
    Private ReadOnly jkl As String = IO.Path.GetTempFileName()

    ''' <summary>Writes the template file, remembers it as the last one and starts the main window.</summary>
    Private Function ShowMain(ParamArray lines As String()) As Form1
        IO.File.WriteAllLines(jkl, lines)
        ' The setting must be saved before Show, because StartShowsLastFileAndItsTemplates expects
        ' the window to come up on this path with its templates listed.
        SaveSetting("Templer", "Settings", "LastJKL", jkl)
        ' This is the default instance. Once Dispose sets it to Nothing, reading it again builds a
        ' new window, so each test starts from a fresh form.
        Dim frm As Form1 = Forms.Form1
        frm.Show()
        Return frm
    End Function

    ''' <summary>The program's default form instances, as My.Forms in its own code.</summary>
    Private Shared ReadOnly Property Forms As Global.jkTemplates.My.MyProject.MyForms
        Get
            Return Global.jkTemplates.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Finds a flag checkbox by its tab caption and by a Tag that holds the flag's hex value. First
    ''' throws if either is missing, which fails the test. A checkbox without a Tag would also throw
    ''' here.
    ''' </summary>
    Private Shared Function Box(frm As Form1, tabText As String, tag As String) As CheckBox
        Dim page As TabPage = frm.TabControl1.TabPages.Cast(Of TabPage).First(Function(p) p.Text = tabText)
        Return page.Controls.OfType(Of CheckBox).First(Function(c) c.Tag.ToString = tag)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting My.Forms default instances to Nothing disposes them, so no window or state from
        ' this test carries into the next.
        Forms.Form1 = Nothing
        Forms.newTpl = Nothing
        Forms.tplPreview = Nothing
        SaveSetting("Templer", "Settings", "LastJKL", oldSetting)
        IO.File.Delete(jkl)
    End Sub

    <Fact>
    Public Sub StartShowsLastFileAndItsTemplates()
        Dim frm As Form1 = ShowMain(Chain)
        Assert.Equal(jkl, frm.tmpFile.Text)
        ' The list starts with none, followed by every template name in file order.
        Assert.Equal({"none", "_base", "_mid", "_child", "_other"}, frm.cmbBasedOn.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub ChosenFileListsOnlyTemplates()
        Dim frm As Form1 = ShowMain(Chain)
        ' The file is rewritten after the window is up, so the list only changes through the
        ' explicit LoadBasedTemplates call. Comment, empty and blank lines are dropped, and the
        ' indented line is listed under its trimmed name.
        IO.File.WriteAllLines(jkl, {"# comment", "", "   ", "  _indented none type=cog", "_last none type=item"})
        LoadBasedTemplates(frm, jkl)
        Assert.Equal({"none", "_indented", "_last"}, frm.cmbBasedOn.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub LoadSavedTemplateTakesTypeFromRootParent()
        Dim frm As Form1 = ShowMain(Chain)
        frm.cmbBasedOn.Text = "_child"
        frm.Button3.PerformClick()
        Assert.Equal(Chain(2), frm.currentWorkingTemplate.Text)
        Assert.Equal("_child", frm.tplName.Text)
        ' Only the direct base is shown, but the weapon radio is set from the root _base. Damage
        ' 30 from _child's own line wins over the base's 10.
        Assert.Equal("_mid", frm.txtCurrentBase.Text)
        Assert.True(frm.tempWeapon.Checked)
        Assert.Equal("30", frm.txtDamage.Text)
        Assert.True(Box(frm, "Weapons", "0x400").Checked)
        Assert.True(Box(frm, "Physics", "0x200").Checked)
        Assert.True(Box(frm, "Thing", "0x400").Checked)
    End Sub

    <Fact>
    Public Sub ShowSavedTemplateShowsItsLine()
        Dim frm As Form1 = ShowMain(Chain)
        frm.cmbBasedOn.Text = "_mid"
        frm.Button4.PerformClick()
        Assert.True(Forms.tplPreview.Visible)
        Assert.Equal(Chain(1), Forms.tplPreview.currentWorkingTemplate.Text)
    End Sub

    <Fact>
    Public Sub LoadThisTemplateReadsTypedLine()
        Dim frm As Form1 = ShowMain(Chain)
        ' The Button6 path parses the line typed into the box and does not read the file.
        frm.currentWorkingTemplate.Text = "_typed  _base  type=item typeflags=0x2 respawn=30"
        frm.Button6.PerformClick()
        Assert.Equal("_typed", frm.tplName.Text)
        Assert.Equal("_base", frm.txtCurrentBase.Text)
        Assert.True(frm.tempItem.Checked)
        Assert.True(Box(frm, "Items", "0x2").Checked)
        Assert.Equal("30", frm.txtRespawn.Text)
    End Sub

    <Fact>
    Public Sub TypeRadioEnablesItsFields()
        Dim frm As Form1 = ShowMain(Chain)
        ' Clearing first means no type radio is checked before the weapon radio is set.
        ClearEverything(frm)
        frm.tempWeapon.Checked = True
        Assert.True(frm.txtDamage.Enabled)
        Assert.True(frm.txtTrailRandAngle.Enabled)
        Assert.False(frm.txtHeight.Enabled)
    End Sub

    <Fact>
    Public Sub ClearEverythingResetsTemplateButKeepsFile()
        Dim frm As Form1 = ShowMain(Chain)
        frm.currentWorkingTemplate.Text = "_guy none type=actor typeflags=0x20 physflags=0x200 thingflags=0x400 health=100 maxhealth=90"
        frm.Button6.PerformClick()
        ClearEverything(frm)
        Dim tabs As Control() = frm.TabControl1.TabPages.Cast(Of TabPage).Where(Function(p) p.Text <> "Main").SelectMany(Function(p) p.Controls.Cast(Of Control)).ToArray()
        Assert.Empty(tabs.OfType(Of CheckBox).Where(Function(c) c.Checked))
        Assert.Empty(tabs.OfType(Of RadioButton).Where(Function(c) c.Checked))
        Assert.Empty(tabs.OfType(Of TextBox).Where(Function(c) c.Text <> ""))
        Assert.Equal("", frm.tplName.Text & frm.txtCurrentBase.Text & frm.currentWorkingTemplate.Text)
        Assert.False(frm.txtHealth.Enabled)
        Assert.Equal(jkl, frm.tmpFile.Text)
        ' Five items are expected: none plus the four templates, so clearing leaves the file list
        ' alone.
        Assert.Equal(5, frm.cmbBasedOn.Items.Count)
        frm.tempActor.Checked = True
        Assert.True(frm.txtHealth.Enabled)
        Assert.True(frm.txtMaxHealth.Enabled)
    End Sub

    <Fact>
    Public Sub CompileBuildsLineFromForm()
        Dim frm As Form1 = ShowMain(Chain)
        frm.tplName.Text = "_new"
        frm.txtCurrentBase.Text = "_base"
        frm.tempWeapon.Checked = True
        Box(frm, "Weapons", "0x1").Checked = True
        Box(frm, "Weapons", "0x400").Checked = True
        Box(frm, "Weapons", "0x40000").Checked = True
        Box(frm, "Actors", "0x2").Checked = True
        Box(frm, "Physics", "0x200").Checked = True
        frm.txtDamage.Text = "30"
        frm.Button5.PerformClick()
        ' 0x1 or 0x400 or 0x40000 gives typeflags=0x40401. The checked Actors flag 0x2 does not
        ' appear, because weapon is the chosen type.
        Assert.Equal("_new       _base       type=weapon typeflags=0x40401 physflags=0x200 damage=30 ", Forms.newTpl.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveAppendsNewNameAndReplaceKeepsOthers()
        Dim frm As Form1 = ShowMain(Chain.Concat({"   "}).ToArray())
        frm.Button5.PerformClick()
        Forms.newTpl.TextBox1.Text = ""
        ' An empty line splits to Nothing, so Button1 exits without writing anything.
        Forms.newTpl.Button1.PerformClick()
        Forms.newTpl.TextBox1.Text = "_new  _base  damage=5"
        ' _new is not yet a name in the file, so it is written with -1 and appended after the
        ' blank line.
        Forms.newTpl.Button1.PerformClick()
        Assert.Equal(Chain.Concat({"   ", "_new  _base  damage=5"}), IO.File.ReadAllLines(jkl))
        Assert.Contains("_new", frm.cmbBasedOn.Items.Cast(Of String))
        ' vbYes stands in for the dialog answer. _mid is replaced in place, and every other line
        ' keeps its position.
        WriteTemplate("_mid  _base  mass=9", vbYes)
        Assert.Equal({Chain(0), "_mid  _base  mass=9", Chain(2), Chain(3), "   ", "_new  _base  damage=5"}, IO.File.ReadAllLines(jkl))
    End Sub

    <Fact>
    Public Sub HoverShowsTagAsTooltip()
        Dim frm As Form1 = ShowMain(Chain)
        Dim lbl As Label = frm.TabControl1.TabPages(0).Controls.OfType(Of Label).First(Function(l) l.Text = "Saved Templates:")
        ' OnMouseEnter is protected, so it is invoked through reflection to raise MouseEnter
        ' without a real mouse.
        GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lbl, {EventArgs.Empty})
        Assert.Equal(lbl.Tag.ToString, frm.ToolTip1.GetToolTip(lbl))
    End Sub

    <Fact>
    Public Sub BitWiseTrueWhenAnyBitShared()
        ' 0x400 and 0x401 share bit 0x400, while 0x2 and 0x401 share no bit. The trailing tab does
        ' not stop the match.
        Assert.True(BitWise("0x400", "0x401"))
        Assert.False(BitWise("0x2", "0x401"))
        Assert.True(BitWise("0x1", "0x1" & vbTab))
    End Sub

    <Fact>
    Public Sub EmptyLineAndUnknownNameGiveNoTemplate()
        Assert.Null(SplitSingleTemplate(""))
        Assert.Null(SplitSingleTemplate("   "))
        IO.File.WriteAllLines(jkl, Chain)
        ' An unknown name gives an empty string rather than Nothing.
        Assert.Equal("", GetSingleTemplate(jkl, "_missing"))
    End Sub
End Class
