Public Class frmStart
    '***************************************************************************************
    ' Formular: Setup.frm -  installieren von Programmen
    '
    ' Beschreibung:
    ' Die Routine kontrolliert ob auf dem PC wichtige Zusatzprogramme installiert sind
    ' fehlende Programme können installiert und die Software aus dem Internet
    ' heruntergeladen werden.
    '***************************************************************************************
    Public sApplPfad As String
    ''' <summary>
    ''' Holds the path of whichever installer was started last.
    ''' </summary>
    Public sSetupPfad As String

    Private Sub cmdAdobeReader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdobeReader.Click
        'download Adobe Reader 
        Try
            ' Opens the address in the default browser. If that fails, the check mark stays
            ' hidden.
            System.Diagnostics.Process.Start("http://www.adobe.de")
            lblAdobeOnline.Visible = True
        Catch ex As Exception
            MsgBox("Die Internetverbindung zu:" + vbCrLf + "www.adobe.dekann nicht hergestellt werden!", MsgBoxStyle.Critical, "TORVILIO-QPR-Setup: Fehler")
        End Try
    End Sub

    Private Sub cmdRuntime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRuntime.Click
        'Microsoft AccessRuntime 2013 (32-bit) installieren
        Try
            sApplPfad = My.Application.Info.DirectoryPath
            ' The folder ends with a backslash only at a drive root, so "D:\" stays as it is and
            ' "C:\Kit" becomes "C:\Kit\".
            If Microsoft.VisualBasic.Right(sApplPfad, 1) <> "\" Then sApplPfad = sApplPfad + "\"
            sSetupPfad = sApplPfad + "Setup\AccessRuntime\AccessRuntime-2013_x86_de-de.exe"

            ' Start returns as soon as the installer is launched, so the check mark means started,
            ' not finished. A missing file throws before the mark is shown.
            System.Diagnostics.Process.Start(sSetupPfad)

            lblRuntimeSetup.Visible = True
        Catch ex As Exception
            MsgBox("Die Installationsdateien für das Programm:" + vbCrLf + _
                   "Microsoft Access Runtime" + vbCrLf + _
                   "können nicht gefunden werden!", MsgBoxStyle.Critical, "TORVILIO-QPR-Setup: Fehler")
        End Try
    End Sub

    Private Sub cmdQPR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQPR.Click
        'TORVILIO-QPR-Programm installieren
        Try
            sApplPfad = My.Application.Info.DirectoryPath
            If Microsoft.VisualBasic.Right(sApplPfad, 1) <> "\" Then sApplPfad = sApplPfad + "\"
            sSetupPfad = sApplPfad + "Setup\TORVILIO-QPR-Setup\setup.exe"

            System.Diagnostics.Process.Start(sSetupPfad)

            lblQPRSetup.Visible = True
        Catch ex As Exception
            MsgBox("Die Installationsdateien für das Programm:" + vbCrLf + _
                   "TORVILIO-QPR" + vbCrLf + _
                   "können nicht gefunden werden!", MsgBoxStyle.Critical, "TORVILIO-QPR-Setup: Fehler")
        End Try
    End Sub

    ''' <summary>
    ''' End stops the process at once, and the form closing events do not run.
    ''' </summary>
    Private Sub cmdEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnd.Click
        End
    End Sub

    ''' <summary>
    ''' Each install button is enabled only when its Setup subfolder exists under the folder of
    ''' this program. The installer file itself is only checked when the button is clicked.
    ''' </summary>
    Private Sub frmSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The folder of this program, not the working directory, so every Setup path is the same
        ' however the program was started.
        sApplPfad = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(sApplPfad, 1) <> "\" Then sApplPfad = sApplPfad + "\"

        'Verzeichnis Adobe Reader 5.05d existiert ?
        If My.Computer.FileSystem.DirectoryExists(sApplPfad + "Setup\AcrobatReader505d") Then
            cmdAdobe5.Enabled = True
        Else
            cmdAdobe5.Enabled = False
        End If

        'Verzeichnis Microsoft Access Runtime existiert ?
        If My.Computer.FileSystem.DirectoryExists(sApplPfad + "Setup\AccessRuntime") Then
            cmdRuntime.Enabled = True
        Else
            cmdRuntime.Enabled = False
        End If

        'Verzeichnis TORVILIO-QPR existiert ?
        If My.Computer.FileSystem.DirectoryExists(sApplPfad + "Setup\TORVILIO-QPR-Setup") Then
            cmdQPR.Enabled = True
        Else
            cmdQPR.Enabled = False
        End If

        'Bildschirm Auflösung abfragen
        lblBildschirm.Text = "(aktuell: " + System.Windows.Forms.SystemInformation.PrimaryMonitorSize.ToString + " )"
    End Sub

    Private Sub cmdAdobe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdobe5.Click
        'Adobe Reader 5.05d von CD-Rom installieren
        Try
            sApplPfad = My.Application.Info.DirectoryPath
            If Microsoft.VisualBasic.Right(sApplPfad, 1) <> "\" Then sApplPfad = sApplPfad + "\"
            sSetupPfad = sApplPfad + "Setup\AcrobatReader505d\RP505DEU.EXE"

            System.Diagnostics.Process.Start(sSetupPfad)

            lblAdobeSetup.Visible = True
        Catch ex As Exception
            MsgBox("Die Installationsdateien für das Programm:" + vbCrLf + _
                   "Adobe Reader 5" + vbCrLf + _
                   "nkönnen nicht gefunden werden!" + vbCrLf + vbCrLf + _
                   "Adobe Reader 5 ist nicht auf der online Demo-Version verfügbar!", MsgBoxStyle.Critical, "TORVILIO-QPR-Setup: Fehler")
        End Try
    End Sub
End Class
