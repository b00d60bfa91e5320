''' <summary>
''' One test a job of the form: each shows the real form, sets its radio buttons and check boxes as
''' a user's click would, and reads which picture of each jumper pair is visible.
''' </summary>
Public Class SmartRS485DboxTests

    ''' <summary>
    ''' jp1 to jp8 from left to right: 1 where the on picture is shown, 0 where the off one is,
    ''' ? where both or neither are.
    ''' </summary>
    Private Shared Function Jumpers(form As SmartRS485Dbox) As String
        Dim result = ""
        For n = 1 To 8
            Dim jumperOn = form.Controls("jp" & n & "_on").Visible
            Dim jumperOff = form.Controls("jp" & n & "_off").Visible
            result &= If(jumperOn = jumperOff, "?", If(jumperOn, "1", "0"))
        Next
        Return result
    End Function

    <Fact>
    Public Sub StartShowsStandardWithAllJumpersOff()
        Using form As New SmartRS485Dbox()
            form.Show()
            Assert.True(form.Standard.Checked)
            Assert.Equal("00000000", Jumpers(form))
            Assert.False(form.INVERT_CTRL.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ModeSetsItsJumpersAndDisablesTheControlLine()
        Using form As New SmartRS485Dbox()
            form.Show()
            form.PMC_DISPENSER.Checked = True
            Assert.Equal("00001010", Jumpers(form))
            Assert.False(form.USE_CTRL.Enabled)
            Assert.False(form.INVERT_CTRL.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ControlLineSetsJp2AndInvertSetsJp1()
        Using form As New SmartRS485Dbox()
            form.Show()
            form.USE_CTRL.Checked = True
            Assert.Equal("01000000", Jumpers(form))
            Assert.True(form.INVERT_CTRL.Visible)
            form.INVERT_CTRL.Checked = True
            Assert.Equal("11000000", Jumpers(form))
            form.USE_CTRL.Checked = False
            Assert.Equal("00000000", Jumpers(form))
            Assert.False(form.INVERT_CTRL.Visible)
            Assert.False(form.INVERT_CTRL.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub LoopBackSetsJp6AcrossAModeChange()
        Using form As New SmartRS485Dbox()
            form.Show()
            form.LOOP_BACK.Checked = True
            Assert.Equal("00000100", Jumpers(form))
            form.TATSUNO.Checked = True
            Assert.Equal("00011110", Jumpers(form))
        End Using
    End Sub

    <Fact>
    Public Sub DiagnosticsSetsJp8AndLocksTheOptionsUntilUnchecked()
        Using form As New SmartRS485Dbox()
            form.Show()
            form.DONG_HWA.Checked = True
            form.diagnostics.Checked = True
            Assert.Equal("00100011", Jumpers(form))
            Assert.False(form.Mode_group.Enabled)
            Assert.False(form.USE_CTRL.Enabled)
            Assert.False(form.INVERT_CTRL.Enabled)
            Assert.False(form.LOOP_BACK.Enabled)
            form.diagnostics.Checked = False
            Assert.Equal("00100010", Jumpers(form))
            Assert.True(form.Mode_group.Enabled)
            Assert.True(form.LOOP_BACK.Enabled)
            Assert.False(form.USE_CTRL.Enabled)
            Assert.False(form.INVERT_CTRL.Enabled)
        End Using
    End Sub

End Class
