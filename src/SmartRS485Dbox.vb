''' <summary>
''' Shows the eight settings jp1 to jp8 as pairs of on and off pictures, and recomputes which
''' picture of each pair is visible whenever a control on the form changes. Mode and option handlers
''' call Set_last_cfg. It lets the first checked mode write a fixed pattern to all eight, then lets
''' LOOP_BACK, USE_CTRL and INVERT_CTRL override jp6, jp2 and jp1. The diagnostics box locks those
''' controls and turns jp8 on. Clearing it unlocks them and rebuilds the pattern.
''' </summary>
Public Class SmartRS485Dbox

    Private Sub SmartRS485Dbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' All eight start off, and no mode pattern is applied until a mode or option control
        ' raises its change event.
        set_jp1(0)
        set_jp2(0)
        set_jp3(0)
        set_jp4(0)
        set_jp5(0)
        set_jp6(0)
        set_jp7(0)
        set_jp8(0)

    End Sub

    ''' <summary>
    ''' Every handler rebuilds the whole pattern from the current checked states, so the result does
    ''' not depend on the order of clicks.
    ''' </summary>
    Private Sub USE_CTRL_CheckedChanged(sender As Object, e As EventArgs) Handles USE_CTRL.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub INVERT_CTRL_CheckedChanged(sender As Object, e As EventArgs) Handles INVERT_CTRL.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub LOOP_BACK_CheckedChanged(sender As Object, e As EventArgs) Handles LOOP_BACK.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub Standard_CheckedChanged(sender As Object, e As EventArgs) Handles Standard.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub WAYNE_CAT_CheckedChanged(sender As Object, e As EventArgs) Handles WAYNE_CAT.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub PIE_MECHANICAL_CheckedChanged(sender As Object, e As EventArgs) Handles PIE_MECHANICAL.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub Set_last_cfg()

        ' Only the first checked box in this fixed order is applied. If none is checked, no mode
        ' routine runs, and jp3, jp4, jp5, jp7 and jp8 keep whatever they last showed.
        If Standard.Checked Then
            Show_standard()
        ElseIf WAYNE_CAT.Checked Then
            Show_wayne_cat()
        ElseIf PMC_DISPENSER.Checked Then
            Show_pmc()
        ElseIf BENNETT.Checked Then
            Show_bennett()
        ElseIf TATSUNO.Checked Then
            Show_tatsuno()
        ElseIf DONG_HWA.Checked Then
            Show_dong_hwa()
        ElseIf PIE_MECHANICAL.Checked Then
            Show_mechanical()
        End If

        ' These calls run after the mode routine, so their values for jp6, jp2 and jp1 replace the
        ' mode's.
        Set_loopback()
        ' Set_usectrl must run before Set_invertctrl. When USE_CTRL is clear it unchecks
        ' INVERT_CTRL, so the next call reads false and turns jp1 off.
        Set_usectrl()
        Set_invertctrl()

    End Sub

    Private Sub BENNETT_CheckedChanged(sender As Object, e As EventArgs) Handles BENNETT.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub TATSUNO_CheckedChanged(sender As Object, e As EventArgs) Handles TATSUNO.CheckedChanged
        Set_last_cfg()
    End Sub


    Private Sub DONG_HWA_CheckedChanged(sender As Object, e As EventArgs) Handles DONG_HWA.CheckedChanged
        Set_last_cfg()
    End Sub

    Private Sub Diagnostics_CheckedChanged(sender As Object, e As EventArgs) Handles diagnostics.CheckedChanged
        If diagnostics.Checked Then
            Mode_group.Enabled = False
            USE_CTRL.Enabled = False
            INVERT_CTRL.Enabled = False
            LOOP_BACK.Enabled = False
            ' Only jp8 changes here, so the other seven keep the last mode's pattern.
            Show_diagnostics()
        Else
            Mode_group.Enabled = True
            USE_CTRL.Enabled = True
            INVERT_CTRL.Enabled = True
            LOOP_BACK.Enabled = True
            set_jp8(0)
            ' The controls are re-enabled before this call, so the mode routine it reaches can
            ' disable USE_CTRL and INVERT_CTRL again for every mode but Standard.
            Set_last_cfg()
        End If
    End Sub
    Private Sub Set_usectrl()

        If USE_CTRL.Checked = True Then
            set_jp2(1)
            INVERT_CTRL.Visible = True

        Else
            set_jp2(0)
            INVERT_CTRL.Visible = False
            ' If INVERT_CTRL was checked, this raises its CheckedChanged handler, which re-enters
            ' Set_last_cfg. The nested pass sees both boxes clear and leaves jp1 and jp2 off
            ' before the outer pass resumes.
            INVERT_CTRL.Checked = False
        End If


    End Sub
    Private Sub Set_invertctrl()

        If INVERT_CTRL.Checked = True Then
            set_jp1(1)
        Else
            set_jp1(0)
        End If


    End Sub
    Private Sub Set_loopback()

        If LOOP_BACK.Checked = True Then
            set_jp6(1)
        Else
            set_jp6(0)
        End If


    End Sub
    ''' <summary>
    ''' Standard is the only mode that enables USE_CTRL and INVERT_CTRL. Its pattern is all eight
    ''' off.
    ''' </summary>
    Private Sub Show_standard()

        USE_CTRL.Enabled = True
        INVERT_CTRL.Enabled = True

        set_jp1(0)
        set_jp2(0)
        set_jp3(0)
        set_jp4(0)
        set_jp5(0)
        set_jp6(0)
        set_jp7(0)
        set_jp8(0)

    End Sub
    Private Sub Show_wayne_cat()

        USE_CTRL.Enabled = False
        INVERT_CTRL.Enabled = False

        set_jp1(0)
        set_jp2(0)
        set_jp3(0)
        set_jp4(0)
        set_jp5(0)
        set_jp6(0)
        set_jp7(1)
        set_jp8(0)

    End Sub
    Private Sub Show_pmc()

        USE_CTRL.Enabled = False
        INVERT_CTRL.Enabled = False

        set_jp1(0)
        set_jp2(0)
        set_jp3(0)
        set_jp4(0)
        set_jp5(1)
        set_jp6(0)
        set_jp7(1)
        set_jp8(0)

    End Sub

    Private Sub Show_bennett()

        USE_CTRL.Enabled = False
        INVERT_CTRL.Enabled = False

        set_jp1(0)
        set_jp2(0)
        set_jp3(0)
        set_jp4(1)
        set_jp5(0)
        set_jp6(0)
        set_jp7(1)
        set_jp8(0)

    End Sub
    Private Sub Show_tatsuno()

        USE_CTRL.Enabled = False
        INVERT_CTRL.Enabled = False

        set_jp1(0)
        set_jp2(0)
        set_jp3(0)
        set_jp4(1)
        set_jp5(1)
        set_jp6(0)
        set_jp7(1)
        set_jp8(0)

    End Sub
    Private Sub Show_dong_hwa()

        USE_CTRL.Enabled = False
        INVERT_CTRL.Enabled = False

        set_jp1(0)
        set_jp2(0)
        set_jp3(1)
        set_jp4(0)
        set_jp5(0)
        set_jp6(0)
        set_jp7(1)
        set_jp8(0)

    End Sub
    ''' <summary>
    ''' Example: with this mode checked, LOOP_BACK checked and USE_CTRL clear, this writes jp3, jp5
    ''' and jp7 on. Set_loopback then adds jp6, so jp3, jp5, jp6 and jp7 end up on and the rest off.
    ''' </summary>
    Private Sub Show_mechanical()

        USE_CTRL.Enabled = False
        INVERT_CTRL.Enabled = False

        set_jp1(0)
        set_jp2(0)
        set_jp3(1)
        set_jp4(0)
        set_jp5(1)
        set_jp6(0)
        set_jp7(1)
        set_jp8(0)

    End Sub
    Private Sub Show_diagnostics()

        set_jp8(1)

    End Sub

    ''' <summary>
    ''' Any nonzero s counts as on, so 1, 2 or -1 all show jp1_on. Exactly one picture of the pair
    ''' is visible after each call, and set_jp2 to set_jp8 follow the same rule.
    ''' </summary>
    Private Sub set_jp1(ByVal s As Integer)
        If s = 0 Then
            jp1_off.Visible = True
            jp1_on.Visible = False
        Else
            jp1_off.Visible = False
            jp1_on.Visible = True
        End If
    End Sub

    Private Sub set_jp2(ByVal s As Integer)
        If s = 0 Then
            jp2_off.Visible = True
            jp2_on.Visible = False
        Else
            jp2_off.Visible = False
            jp2_on.Visible = True
        End If
    End Sub

    Private Sub set_jp3(ByVal s As Integer)
        If s = 0 Then
            jp3_off.Visible = True
            jp3_on.Visible = False
        Else
            jp3_off.Visible = False
            jp3_on.Visible = True
        End If
    End Sub

    Private Sub set_jp4(ByVal s As Integer)
        If s = 0 Then
            jp4_off.Visible = True
            jp4_on.Visible = False
        Else
            jp4_off.Visible = False
            jp4_on.Visible = True
        End If
    End Sub
    Private Sub set_jp5(ByVal s As Integer)
        If s = 0 Then
            jp5_off.Visible = True
            jp5_on.Visible = False
        Else
            jp5_off.Visible = False
            jp5_on.Visible = True
        End If
    End Sub
    Private Sub set_jp6(ByVal s As Integer)
        If s = 0 Then
            jp6_off.Visible = True
            jp6_on.Visible = False
        Else
            jp6_off.Visible = False
            jp6_on.Visible = True
        End If
    End Sub
    Private Sub set_jp7(ByVal s As Integer)
        If s = 0 Then
            jp7_off.Visible = True
            jp7_on.Visible = False
        Else
            jp7_off.Visible = False
            jp7_on.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Every mode routine sets jp8 to 0, and only Show_diagnostics sets it to 1.
    ''' </summary>
    Private Sub set_jp8(ByVal s As Integer)
        If s = 0 Then
            jp8_off.Visible = True
            jp8_on.Visible = False
        Else
            jp8_off.Visible = False
            jp8_on.Visible = True
        End If
    End Sub
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub
End Class
