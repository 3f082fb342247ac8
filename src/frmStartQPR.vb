' A setup launcher form: each of three buttons either opens a download page in the default browser
' or starts a bundled installer. On success it reveals a label confirming the step. Any exception
' from Process.Start is caught and shown as a critical message box. The two public path fields are
' filled only by the install handler.
Imports VB = Microsoft.VisualBasic
Imports System.Security
Imports System.Diagnostics
Imports System.Windows.Forms

Public Class frmStartQPR
    ''' <summary>
    ''' Filled in cmdDRSQPR_Click and always ends in a backslash once set.
    ''' </summary>
    Public sApplPfad As String           ' aktuelle Applikation Pfad
    Public sSetupPfad As String          ' aktuelle verzeichnis mit Installationdatei

    Private Sub cmdAdobeReader_Click(sender As Object, e As EventArgs) Handles cmdAdobeReader.Click
        Try

            Process.Start("https://get.adobe.com/de/reader/")
            ' Shown only if Process.Start returned without throwing.
            lblAdobeOnline.Visible = True
        Catch ex As Exception
            MsgBox("Die Internetverbindung zu:" & VB.vbCrLf & "www.adobe.com/dekann nicht hergestellt werden!",
                   MsgBoxStyle.Critical, "TORVILIO-QPR-Setup: Fehler")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' End stops the program at once, without running form closing events or Dispose.
    ''' </summary>
    Private Sub cmdEnd_Click(sender As Object, e As EventArgs) Handles cmdEnd.Click
        End        ' Programm beenden
    End Sub

    Private Sub cmdDRSQPR_Click(sender As Object, e As EventArgs) Handles cmdDRSQPR.Click

        Try
            ' Hauptprogramm TORVILIO-QPR installieren

            sApplPfad = My.Application.Info.DirectoryPath
            ' The folder of this program, whatever the working directory. A drive root like "D:\"
            ' already ends in a backslash; "D:\Inst" gets one, giving "D:\Inst\Setup\...".
            If VB.Right(sApplPfad, 1) <> "\" Then sApplPfad = sApplPfad & "\"
            ' The installer path is relative to the program folder, for example "C:\App\" gives
            ' "C:\App\Setup\TORVILIO-QPR-Setup\setup.exe".
            sSetupPfad = sApplPfad & "Setup\TORVILIO-QPR-Setup\setup.exe"

            ' A missing file makes Process.Start throw, which leads to the not-found message
            ' below.
            Process.Start(sSetupPfad)

            ' The installer runs on its own, and the label appears without waiting for it to
            ' finish.
            lblDRSQPRSetup.Visible = True

        Catch ex As Exception
            MsgBox("Die Installationsdateien für das Programm:" & VB.vbCrLf & "TORVILIO-QPR" & VB.vbCrLf & "können nicht gefunden werden!", MsgBoxStyle.Critical, "TORVILIO-QPR-Setup: Fehler")
            Exit Sub
        End Try
    End Sub

    Private Sub cmdRuntime_Click(sender As Object, e As EventArgs) Handles cmdRuntime.Click

        Try
            'Access Runtime updaten

            Process.Start("https://c2rsetup.officeapps.live.com/c2r/download.aspx?ProductreleaseID=AccessRuntimeRetail&language=de-de&platform=x86")

            lblRuntimeSetup.Visible = True

        Catch ex As Exception
            ' Any exception from the launch, not only a network failure, ends here.
            MsgBox("Die Internetverbindung zu:" & VB.vbCrLf & "Microsoft 365 Access Runtime" & VB.vbCrLf &
                   "kann nicht hergestellt werden!" & VB.vbCrLf & "Suchen Sie selbst nach 'Microsoft 365 Access Runtime' von Microsoft!", MsgBoxStyle.Critical, "TORVILIO-Kanalbau-Setup: Fehler")
            Exit Sub
        End Try

    End Sub
End Class
