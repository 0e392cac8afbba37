''' <summary>
''' Turns on the subset of Form1's adjective text boxes that fits a template type, and resets the
''' form back to a blank, all-disabled state. EnableAdj picks one or more private Enable helpers by
''' the exact type string, and each helper only sets Enabled to True, never False. ClearEverything
''' wipes the editable fields and then calls DisableAll, which turns off every box that any Enable
''' helper can turn on. Boxes enabled for one type therefore stay enabled after switching to another
''' type unless ClearEverything runs in between.
''' </summary>
Module DisableEnableAdjectives

    ''' <summary>
    ''' The match is exact and case-sensitive, so "actor" or any unlisted string changes nothing.
    ''' Groups add together: "Cog" gets the physics and path boxes, for example. "Actor" and
    ''' "Player" enable the same set.
    ''' </summary>
    Sub EnableAdj(ByRef frm As Form1, ByVal tempType As String)
        Select Case tempType
            Case "Actor"
                EnablePhysics(frm)
                EnableActor(frm)
            Case "Weapon"
                EnableWeapon(frm)
            Case "Item"
                EnableItem(frm)
            Case "Explosion"
                EnableExplosion(frm)
            Case "Cog"
                EnablePhysics(frm)
                EnablePath(frm)
            Case "Ghost"
                'disable all controls but has a ac3d value
            Case "Corpse"
                EnablePhysics(frm)
            Case "Player"
                EnablePhysics(frm)
                EnableActor(frm)
            Case "Particle"
                EnablePhysics(frm)
                EnableParticle(frm)
        End Select

    End Sub

    ''' <summary>
    ''' txtDamage, txtDamageClass, txtForce and txtRange are also turned on by EnableWeapon, and
    ''' txtRange by EnableParticle too, so they stay enabled if either of those groups was applied
    ''' earlier.
    ''' </summary>
    Private Sub EnableExplosion(ByRef frm As Form1)

        With frm
            .txtBlastTime.Enabled = True
            .txtDamage.Enabled = True
            .txtDamageClass.Enabled = True
            .txtDebris.Enabled = True
            .txtFlashRGB.Enabled = True
            .txtForce.Enabled = True
            .txtMaxLight.Enabled = True
            .txtRange.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Shares txtRange and txtRate with the weapon group and txtMaxThrust with the actor group.
    ''' </summary>
    Private Sub EnableParticle(ByRef frm As Form1)

        With frm
            .txtMaterial.Enabled = True
            .txtRange.Enabled = True
            .txtMinSize.Enabled = True
            .txtRate.Enabled = True
            .txtMaxThrust.Enabled = True
            .txtPitchRange.Enabled = True
            .txtYawRange.Enabled = True
            .txtCount.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Called only for "Cog", after EnablePhysics.
    ''' </summary>
    Private Sub EnablePath(ByRef frm As Form1)

        With frm
            .txtFrame.Enabled = True
            .txtNumFrames.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Item templates get just the respawn box and no physics boxes.
    ''' </summary>
    Private Sub EnableItem(ByRef frm As Form1)

        With frm
            .txtRespawn.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Weapon is not paired with EnablePhysics, but it enables six of the physics boxes itself
    ''' (velocity, both drags, buoyancy, mass, angular velocity). Height, MaxVel, MaxRotVel,
    ''' OrientSpeed and StaticDrag stay disabled for weapons.
    ''' </summary>
    Private Sub EnableWeapon(ByRef frm As Form1)

        With frm
            .txtExplode.Enabled = True
            .txtFleshHit.Enabled = True
            .txtTrailRadius.Enabled = True
            .txtTrailRandAngle.Enabled = True
            .txtTrailThing.Enabled = True
            .txtElementSize.Enabled = True
            .txtDamage.Enabled = True
            .txtMinDamage.Enabled = True
            .txtDamageClass.Enabled = True
            .txtRange.Enabled = True
            .txtRate.Enabled = True
            .txtForce.Enabled = True
            .txtVelocity.Enabled = True
            .txtSurfaceDrag.Enabled = True
            .txtAirDrag.Enabled = True
            .txtBuoyancy.Enabled = True
            .txtMass.Enabled = True
            .txtAngVel.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Shared base for "Actor", "Player", "Cog", "Corpse" and "Particle". It is always called
    ''' before the type-specific helper, though order does not matter since both only enable.
    ''' </summary>
    Private Sub EnablePhysics(ByRef frm As Form1)

        With frm
            .txtAirDrag.Enabled = True
            .txtAngVel.Enabled = True
            .txtBuoyancy.Enabled = True
            .txtHeight.Enabled = True
            .txtMass.Enabled = True
            .txtMaxRotVel.Enabled = True
            .txtMaxVel.Enabled = True
            .txtOrientSpeed.Enabled = True
            .txtStaticDrag.Enabled = True
            .txtSurfaceDrag.Enabled = True
            .txtVelocity.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' txtExplode is also enabled by EnableWeapon.
    ''' </summary>
    Private Sub EnableActor(ByRef frm As Form1)

        With frm
            .txtChance.Enabled = True
            .txtError.Enabled = True
            .txtEyeOffset.Enabled = True
            .txtExplode.Enabled = True
            .txtFireOffset.Enabled = True
            .txtFOV.Enabled = True
            .txtHealth.Enabled = True
            .txtJumpSpeed.Enabled = True
            .txtLightIntensity.Enabled = True
            .txtLightOffset.Enabled = True
            .txtMaxHeadPitch.Enabled = True
            .txtMaxRotThrust.Enabled = True
            .txtMaxThrust.Enabled = True
            .txtMaxHealth.Enabled = True
            .txtMinHeadPitch.Enabled = True
            .txtWeapon.Enabled = True
            .txtWeapon2.Enabled = True
        End With

    End Sub

    ''' <summary>
    ''' Resets the template being edited: name, base, template text, every flag box, type radio and
    ''' adjective field. The template file location and Saved Templates stay.
    ''' </summary>
    Sub ClearEverything(ByRef frm As Form1)
        frm.tplName.Text = ""
        frm.txtCurrentBase.Text = ""
        frm.currentWorkingTemplate.Text = ""
        ' Only the direct children of each tab page are visited. A control placed inside a
        ' container such as a panel or group box on a page is not reset.
        For Each page As TabPage In frm.TabControl1.TabPages
            ' The tab is matched by its caption text, so renaming the "Main" tab would cause its
            ' fields to be cleared as well.
            If page.Text = "Main" Then Continue For
            For Each ctrl As Control In page.Controls
                If TypeOf ctrl Is CheckBox Then CType(ctrl, CheckBox).Checked = False
                ' This unchecks the type radio buttons too, so no template type is selected
                ' afterwards.
                If TypeOf ctrl Is RadioButton Then CType(ctrl, RadioButton).Checked = False
                If TypeOf ctrl Is TextBox Then ctrl.Text = ""
            Next
        Next
        ' Disabling after the wipe means the next EnableAdj call starts from nothing enabled, so
        ' fields from the previous type do not carry over.
        DisableAll(frm)
    End Sub

    ''' <summary>
    ''' Every box that any Enable helper turns on appears here, so after this call no adjective box
    ''' is left enabled.
    ''' </summary>
    Private Sub DisableAll(ByRef frm As Form1)
        With frm
            .txtAirDrag.Enabled = False
            .txtAngVel.Enabled = False
            .txtBuoyancy.Enabled = False
            .txtHeight.Enabled = False
            .txtMass.Enabled = False
            .txtMaxRotVel.Enabled = False
            .txtMaxVel.Enabled = False
            .txtOrientSpeed.Enabled = False
            .txtStaticDrag.Enabled = False
            .txtSurfaceDrag.Enabled = False
            .txtVelocity.Enabled = False
            .txtFrame.Enabled = False
            .txtNumFrames.Enabled = False
            .txtRespawn.Enabled = False
            .txtExplode.Enabled = False
            .txtFleshHit.Enabled = False
            .txtTrailThing.Enabled = False
            .txtTrailRadius.Enabled = False
            .txtTrailRandAngle.Enabled = False
            .txtElementSize.Enabled = False
            .txtDamage.Enabled = False
            .txtMinDamage.Enabled = False
            .txtDamageClass.Enabled = False
            .txtRange.Enabled = False
            .txtRate.Enabled = False
            .txtForce.Enabled = False
            .txtMaterial.Enabled = False
            .txtMinSize.Enabled = False
            .txtMaxThrust.Enabled = False
            .txtPitchRange.Enabled = False
            .txtYawRange.Enabled = False
            .txtCount.Enabled = False
            .txtLightIntensity.Enabled = False
            .txtLightOffset.Enabled = False
            .txtMaxHeadPitch.Enabled = False
            .txtMaxRotThrust.Enabled = False
            .txtJumpSpeed.Enabled = False
            .txtDebris.Enabled = False
            .txtFlashRGB.Enabled = False
            .txtMaxLight.Enabled = False
            .txtBlastTime.Enabled = False
            .txtChance.Enabled = False
            .txtError.Enabled = False
            .txtFireOffset.Enabled = False
            .txtEyeOffset.Enabled = False
            .txtFOV.Enabled = False
            .txtHealth.Enabled = False
            .txtMaxHealth.Enabled = False
            .txtMinHeadPitch.Enabled = False
            .txtWeapon.Enabled = False
            .txtWeapon2.Enabled = False


        End With


    End Sub


End Module
