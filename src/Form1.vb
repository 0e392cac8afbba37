' Builds templates from a JKL file through a Windows Forms window. On load it restores the last
' JKL path saved with SaveSetting and loads that file's templates; Button1 replaces the path and
' saves it again. Each template-type checkbox passes its category name to EnableAdj. The buttons
' pass the form and the shared LastJKL path to helper routines that reset, read, preview, compile
' or reread the working template, so LastJKL must be set before Button3 or Button4 is used.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The value read here is the path that Button1 last stored under the same app, section and
        ' key names.
        LastJKL = GetSetting("Templer", "Settings", "LastJKL")

        'load last null template file used
        If My.Computer.FileSystem.FileExists(LastJKL) Then
            tmpFile.Text = LastJKL
            LoadBasedTemplates(Me, LastJKL)
        End If

        'this is so I dont have to do a ShowToolTip event every single control :)
        For Each tb As TabPage In TabControl1.TabPages
            For Each c As Control In tb.Controls
                ' Only direct children of each tab page get the handler, so controls nested in a
                ' panel or group box show no tooltip.
                If TypeOf c Is CheckBox Or TypeOf c Is Label Or TypeOf c Is TextBox Then AddHandler c.MouseEnter, AddressOf ShowToolTip
            Next
        Next
    End Sub

    Public Sub ShowToolTip(sender As Object, e As System.EventArgs)
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 100
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True
        ' The tooltip text is the control's Tag. It is read late-bound from an Object sender.
        ToolTip1.SetToolTip(sender, sender.tag)
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so EnableAdj runs in either direction with
    ''' the same category name.
    ''' </summary>
    Private Sub tempActor_CheckedChanged(sender As Object, e As EventArgs) Handles tempActor.CheckedChanged
        EnableAdj(Me, "Actor")
    End Sub

    Private Sub tempWeapon_CheckedChanged(sender As Object, e As EventArgs) Handles tempWeapon.CheckedChanged
        EnableAdj(Me, "Weapon")
    End Sub

    Private Sub tempItem_CheckedChanged(sender As Object, e As EventArgs) Handles tempItem.CheckedChanged
        EnableAdj(Me, "Item")
    End Sub

    Private Sub tempExplosion_CheckedChanged(sender As Object, e As EventArgs) Handles tempExplosion.CheckedChanged
        EnableAdj(Me, "Explosion")
    End Sub

    Private Sub tempCog_CheckedChanged(sender As Object, e As EventArgs) Handles tempCog.CheckedChanged
        EnableAdj(Me, "Cog")
    End Sub

    Private Sub tempGhost_CheckedChanged(sender As Object, e As EventArgs) Handles tempGhost.CheckedChanged
        EnableAdj(Me, "Ghost")
    End Sub
    Private Sub tempCorpse_CheckedChanged(sender As Object, e As EventArgs) Handles tempCorpse.CheckedChanged
        EnableAdj(Me, "Corpse")
    End Sub
    Private Sub tempPlayer_CheckedChanged(sender As Object, e As EventArgs) Handles tempPlayer.CheckedChanged
        EnableAdj(Me, "Player")
    End Sub
    Private Sub tempParticle_CheckedChanged(sender As Object, e As EventArgs) Handles tempParticle.CheckedChanged
        EnableAdj(Me, "Particle")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Open jkl for Based on
        OpenFileDialog1.Title = "Select JKL File"
        OpenFileDialog1.Filter = "(JKL Files)|*.jkl"
        OpenFileDialog1.ShowDialog()

        If My.Computer.FileSystem.FileExists(OpenFileDialog1.FileName) Then
            LastJKL = OpenFileDialog1.FileName
            tmpFile.Text = LastJKL

            ' Saving the path here is what lets Form1_Load restore it on the next start.
            SaveSetting("Templer", "Settings", "LastJKL", LastJKL)

            LoadBasedTemplates(Me, LastJKL)
        Else
            MsgBox("File is not there :o")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'clear everything
        Dim yn As Integer = MsgBox("This will reset everything.  You sure?", vbYesNo)
        ' The reset runs only when the user answers Yes.
        If yn = vbYes Then ClearEverything(Me)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'read template to make a new tpl
        currentWorkingTemplate.Text = GetSingleTemplate(LastJKL, cmbBasedOn.Text)
        ' The named template is first copied from the JKL into the text box. It is then parsed
        ' from that text, together with the JKL path.
        ReadTemplate(Me, currentWorkingTemplate.Text, LastJKL)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'show template
        ShowTemplate(tplPreview, LastJKL, cmbBasedOn.Text)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        CompileTemplate(Me)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' This rereads the text box as currently edited, passing an empty path in place of
        ' LastJKL.
        ReadTemplate(Me, currentWorkingTemplate.Text, "")
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose. The base dispose in
            ' Finally runs even if this throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
