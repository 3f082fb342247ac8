''' <summary>
''' Checks the installer start forms by showing each one with a temp working folder, pressing a
''' named button, and then reading the resulting state. The state checked is which tick label became
''' visible, what title the error box had, and which setup path the form stored. Shown, Press and
''' WithRuntimeOnly come from FormRun. Press returns Nothing when no other form opened.
''' WithRuntimeOnly leaves only an empty AccessRuntime folder, so a button finds no setup.
''' </summary>
Public Class ButtonTests
    <Theory>
    <InlineData(GetType(frmStartQPR), "cmdDRSQPR", "lblDRSQPRSetup", "Setup\TORVILIO-QPR-Setup\setup.exe")>
    <InlineData(GetType(frmStart), "cmdQPR", "lblQPRSetup", "Setup\TORVILIO-QPR-Setup\setup.exe")>
    <InlineData(GetType(frmStart), "cmdRuntime", "lblRuntimeSetup", "Setup\AccessRuntime\AccessRuntime-2013_x86_de-de.exe")>
    <InlineData(GetType(frmStart), "cmdAdobe5", "lblAdobeSetup", "Setup\AcrobatReader505d\RP505DEU.EXE")>
    Sub InstallerButtonStartsItsSetupAndShowsTheTick(formType As Type, button As String, tick As String, setup As String)
        ' Using disposes the form after each row, so no form stays open into the next row.
        Using form = Shown(formType)
            Assert.Null(Press(form, button))
            Assert.True(form.Controls(tick).Visible)
            ' The expected path is rooted at ProgramFolder rather than at the temp working folder
            ' that Shown set, so the form must resolve setups beside the program.
            Assert.Equal(ProgramFolder() & "\" & setup, CObj(form).sSetupPfad)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(frmStartQPR), "cmdDRSQPR", "lblDRSQPRSetup")>
    <InlineData(GetType(frmStart), "cmdRuntime", "lblRuntimeSetup")>
    Sub InstallerButtonWithoutItsSetupShowsTheErrorBox(formType As Type, button As String, tick As String)
        WithRuntimeOnly(
            Sub()
                Using form = Shown(formType)
                    ' Both rows expect this same box title, whichever form or button is pressed.
                    Assert.Equal("TORVILIO-QPR-Setup: Fehler", Press(form, button))
                    Assert.False(form.Controls(tick).Visible)
                End Using
            End Sub)
    End Sub

    ''' <summary>Where a browser opens, the tick shows; where none does (Mono), the error box.</summary>
    <Theory>
    <InlineData(GetType(frmStartQPR), "cmdAdobeReader", "lblAdobeOnline", "TORVILIO-QPR-Setup: Fehler")>
    <InlineData(GetType(frmStartQPR), "cmdRuntime", "lblRuntimeSetup", "TORVILIO-Kanalbau-Setup: Fehler")>
    <InlineData(GetType(frmStart), "cmdAdobeReader", "lblAdobeOnline", "TORVILIO-QPR-Setup: Fehler")>
    Sub DownloadButtonShowsEitherTheTickOrItsErrorBox(formType As Type, button As String, tick As String, title As String)
        Using form = Shown(formType)
            Dim box = Press(form, button)
            ' The visible tick decides which outcome is checked, so a tick shown together with a
            ' box still fails.
            If form.Controls(tick).Visible Then Assert.Null(box) Else Assert.Equal(title, box)
        End Using
    End Sub

    <Theory>
    <InlineData(False, True, True, True)>
    <InlineData(True, False, True, False)>
    Sub FrmStartEnablesTheButtonsWhoseSetupFolderExists(runtimeOnly As Boolean, adobe5 As Boolean, runtime As Boolean, qpr As Boolean)
        Dim check =
            Sub()
                Using form = Shown(GetType(frmStart))
                    Assert.Equal(adobe5, form.Controls("cmdAdobe5").Enabled)
                    Assert.Equal(runtime, form.Controls("cmdRuntime").Enabled)
                    Assert.Equal(qpr, form.Controls("cmdQPR").Enabled)
                    ' Size.ToString gives text such as "{Width=1024, Height=768}" inside the
                    ' label.
                    Assert.Equal("(aktuell: " & SystemInformation.PrimaryMonitorSize.ToString & " )", form.Controls("lblBildschirm").Text)
                End Using
            End Sub
        ' With the full Setup folder all three buttons are enabled, while with only AccessRuntime
        ' present just cmdRuntime is enabled.
        If runtimeOnly Then WithRuntimeOnly(check) Else check()
    End Sub
End Class
