<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartQPR
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartQPR))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl32bisAccess = New System.Windows.Forms.Label()
        Me.lblDRSQPRSetup = New System.Windows.Forms.Label()
        Me.lblHinweisPfadQPR = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.cmdDRSQPR = New System.Windows.Forms.Button()
        Me.lblHinweisDRSK = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTORVILIO = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblAccRuntime4 = New System.Windows.Forms.Label()
        Me.lblRuntimeSetup = New System.Windows.Forms.Label()
        Me.lblAccRuntime3 = New System.Windows.Forms.Label()
        Me.lblAccRuntime1 = New System.Windows.Forms.Label()
        Me.cmdRuntime = New System.Windows.Forms.Button()
        Me.lblAdobeOnline = New System.Windows.Forms.Label()
        Me.cmdAdobeReader = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAdobeReader3 = New System.Windows.Forms.Label()
        Me.lblAdobeReader1 = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(413, 233)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(385, 32)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "ACHTUNG: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Falls vorhanden, die Lizenz-Nr. notieren und aufbewahren!!"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(39, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(646, 16)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "Falls keine Microsoft Access vorhanden ist, können Sie auch Microsoft 365 Access " &
    "Runtime benutzen."
        '
        'lbl32bisAccess
        '
        Me.lbl32bisAccess.AutoSize = True
        Me.lbl32bisAccess.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbl32bisAccess.ForeColor = System.Drawing.Color.Red
        Me.lbl32bisAccess.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl32bisAccess.Location = New System.Drawing.Point(291, 77)
        Me.lbl32bisAccess.Name = "lbl32bisAccess"
        Me.lbl32bisAccess.Size = New System.Drawing.Size(103, 16)
        Me.lbl32bisAccess.TabIndex = 123
        Me.lbl32bisAccess.Text = "32-bit Version"
        '
        'lblDRSQPRSetup
        '
        Me.lblDRSQPRSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblDRSQPRSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblDRSQPRSetup.Location = New System.Drawing.Point(754, 337)
        Me.lblDRSQPRSetup.Name = "lblDRSQPRSetup"
        Me.lblDRSQPRSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblDRSQPRSetup.TabIndex = 122
        Me.lblDRSQPRSetup.Text = "ü"
        Me.lblDRSQPRSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDRSQPRSetup.Visible = False
        '
        'lblHinweisPfadQPR
        '
        Me.lblHinweisPfadQPR.AutoSize = True
        Me.lblHinweisPfadQPR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisPfadQPR.Location = New System.Drawing.Point(39, 332)
        Me.lblHinweisPfadQPR.Name = "lblHinweisPfadQPR"
        Me.lblHinweisPfadQPR.Size = New System.Drawing.Size(470, 45)
        Me.lblHinweisPfadQPR.TabIndex = 121
        Me.lblHinweisPfadQPR.Text = resources.GetString("lblHinweisPfadQPR.Text")
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVersion.Location = New System.Drawing.Point(12, 502)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(220, 14)
        Me.lblVersion.TabIndex = 120
        Me.lblVersion.Text = "TORVILIO-QPR-Start - Version 09.01 / 16.10.2022"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(166, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(309, 80)
        Me.Label5.TabIndex = 118
        Me.Label5.Text = "Inhaber: Dipl.-Ing. Max Mustermann" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Musterweg 1, 12345 Musterstadt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel.: 01234 / 000 00 00, Mobil: 0170 / 000 00 00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "https:\\www.beispiel-software.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E-Mail: info@beispiel-software.example"
        '
        'cmdEnd
        '
        Me.cmdEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdEnd.ForeColor = System.Drawing.Color.Red
        Me.cmdEnd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdEnd.Location = New System.Drawing.Point(584, 472)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(164, 45)
        Me.cmdEnd.TabIndex = 114
        Me.cmdEnd.Text = "beenden"
        Me.cmdEnd.UseVisualStyleBackColor = True
        '
        'cmdDRSQPR
        '
        Me.cmdDRSQPR.AutoSize = True
        Me.cmdDRSQPR.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDRSQPR.ForeColor = System.Drawing.Color.Blue
        Me.cmdDRSQPR.Image = CType(resources.GetObject("cmdDRSQPR.Image"), System.Drawing.Image)
        Me.cmdDRSQPR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDRSQPR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDRSQPR.Location = New System.Drawing.Point(584, 337)
        Me.cmdDRSQPR.Name = "cmdDRSQPR"
        Me.cmdDRSQPR.Size = New System.Drawing.Size(164, 45)
        Me.cmdDRSQPR.TabIndex = 113
        Me.cmdDRSQPR.Text = "  TORVILIO-QPR 9. .." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  installieren"
        Me.cmdDRSQPR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDRSQPR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDRSQPR.UseVisualStyleBackColor = True
        '
        'lblHinweisDRSK
        '
        Me.lblHinweisDRSK.AutoSize = True
        Me.lblHinweisDRSK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisDRSK.ForeColor = System.Drawing.Color.Red
        Me.lblHinweisDRSK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHinweisDRSK.Location = New System.Drawing.Point(39, 262)
        Me.lblHinweisDRSK.Name = "lblHinweisDRSK"
        Me.lblHinweisDRSK.Size = New System.Drawing.Size(574, 64)
        Me.lblHinweisDRSK.TabIndex = 117
        Me.lblHinweisDRSK.Text = resources.GetString("lblHinweisDRSK.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(11, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(321, 19)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "B - Installation des Programms TORVILIO-QPR"
        '
        'lblTORVILIO
        '
        Me.lblTORVILIO.AutoSize = True
        Me.lblTORVILIO.Font = New System.Drawing.Font("President", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTORVILIO.ForeColor = System.Drawing.Color.Blue
        Me.lblTORVILIO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTORVILIO.Location = New System.Drawing.Point(10, 400)
        Me.lblTORVILIO.Name = "lblTORVILIO"
        Me.lblTORVILIO.Size = New System.Drawing.Size(150, 25)
        Me.lblTORVILIO.TabIndex = 115
        Me.lblTORVILIO.Text = "Beispiel Software"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(15, 428)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 119
        Me.PictureBox1.TabStop = False
        '
        'lblAccRuntime4
        '
        Me.lblAccRuntime4.AutoSize = True
        Me.lblAccRuntime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccRuntime4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime4.Location = New System.Drawing.Point(39, 205)
        Me.lblAccRuntime4.Name = "lblAccRuntime4"
        Me.lblAccRuntime4.Size = New System.Drawing.Size(559, 16)
        Me.lblAccRuntime4.TabIndex = 112
        Me.lblAccRuntime4.Text = "Falls Microsoft Access oder Microsoft 365 Access Runtime installiert sind, dann f" &
    "ahren Sie fort."
        '
        'lblRuntimeSetup
        '
        Me.lblRuntimeSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblRuntimeSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblRuntimeSetup.Location = New System.Drawing.Point(755, 149)
        Me.lblRuntimeSetup.Name = "lblRuntimeSetup"
        Me.lblRuntimeSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblRuntimeSetup.TabIndex = 111
        Me.lblRuntimeSetup.Text = "ü"
        Me.lblRuntimeSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRuntimeSetup.Visible = False
        '
        'lblAccRuntime3
        '
        Me.lblAccRuntime3.AutoSize = True
        Me.lblAccRuntime3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccRuntime3.ForeColor = System.Drawing.Color.Red
        Me.lblAccRuntime3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime3.Location = New System.Drawing.Point(39, 149)
        Me.lblAccRuntime3.Name = "lblAccRuntime3"
        Me.lblAccRuntime3.Size = New System.Drawing.Size(397, 48)
        Me.lblAccRuntime3.TabIndex = 110
        Me.lblAccRuntime3.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Microsoft 365 Access Runtime"" 32-bit Version können Sie von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Microsoft-Internetse" &
    "ite downloaden und Istallieren."
        '
        'lblAccRuntime1
        '
        Me.lblAccRuntime1.AutoSize = True
        Me.lblAccRuntime1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAccRuntime1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime1.Location = New System.Drawing.Point(39, 77)
        Me.lblAccRuntime1.Name = "lblAccRuntime1"
        Me.lblAccRuntime1.Size = New System.Drawing.Size(246, 16)
        Me.lblAccRuntime1.TabIndex = 109
        Me.lblAccRuntime1.Text = "Microsoft Access 2007 oder höher"
        '
        'cmdRuntime
        '
        Me.cmdRuntime.AutoSize = True
        Me.cmdRuntime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRuntime.Image = CType(resources.GetObject("cmdRuntime.Image"), System.Drawing.Image)
        Me.cmdRuntime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRuntime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdRuntime.Location = New System.Drawing.Point(582, 149)
        Me.cmdRuntime.Name = "cmdRuntime"
        Me.cmdRuntime.Size = New System.Drawing.Size(166, 45)
        Me.cmdRuntime.TabIndex = 108
        Me.cmdRuntime.Text = " Download" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " MS Access Runtime"
        Me.cmdRuntime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRuntime.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdRuntime.UseVisualStyleBackColor = True
        '
        'lblAdobeOnline
        '
        Me.lblAdobeOnline.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblAdobeOnline.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblAdobeOnline.Location = New System.Drawing.Point(755, 34)
        Me.lblAdobeOnline.Name = "lblAdobeOnline"
        Me.lblAdobeOnline.Size = New System.Drawing.Size(39, 45)
        Me.lblAdobeOnline.TabIndex = 107
        Me.lblAdobeOnline.Text = "ü"
        Me.lblAdobeOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAdobeOnline.Visible = False
        '
        'cmdAdobeReader
        '
        Me.cmdAdobeReader.AutoSize = True
        Me.cmdAdobeReader.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdAdobeReader.Image = CType(resources.GetObject("cmdAdobeReader.Image"), System.Drawing.Image)
        Me.cmdAdobeReader.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAdobeReader.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdAdobeReader.Location = New System.Drawing.Point(584, 34)
        Me.cmdAdobeReader.Name = "cmdAdobeReader"
        Me.cmdAdobeReader.Size = New System.Drawing.Size(164, 45)
        Me.cmdAdobeReader.TabIndex = 106
        Me.cmdAdobeReader.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(39, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(402, 15)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Falls nicht vorhanden, installieren Sie Adobe Reader aus dem Internet:"
        '
        'lblAdobeReader3
        '
        Me.lblAdobeReader3.AutoSize = True
        Me.lblAdobeReader3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdobeReader3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobeReader3.Location = New System.Drawing.Point(152, 35)
        Me.lblAdobeReader3.Name = "lblAdobeReader3"
        Me.lblAdobeReader3.Size = New System.Drawing.Size(323, 15)
        Me.lblAdobeReader3.TabIndex = 104
        Me.lblAdobeReader3.Text = "- zum Lesen von Hilfedateien des Programms TORVILIO-QPR."
        '
        'lblAdobeReader1
        '
        Me.lblAdobeReader1.AutoSize = True
        Me.lblAdobeReader1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAdobeReader1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobeReader1.Location = New System.Drawing.Point(39, 34)
        Me.lblAdobeReader1.Name = "lblAdobeReader1"
        Me.lblAdobeReader1.Size = New System.Drawing.Size(107, 16)
        Me.lblAdobeReader1.TabIndex = 103
        Me.lblAdobeReader1.Text = "Adobe Reader"
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(11, 9)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(443, 19)
        Me.lblA.TabIndex = 102
        Me.lblA.Text = "A - Systemvoraussetzungen für das Programm TORVILIO-QPR"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(39, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(597, 16)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Wir empfehlen die Benutzung von Microsoft Access 2016 oder höher 32-bit Version !"
        '
        'frmStartQPR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 527)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl32bisAccess)
        Me.Controls.Add(Me.lblDRSQPRSetup)
        Me.Controls.Add(Me.lblHinweisPfadQPR)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdEnd)
        Me.Controls.Add(Me.cmdDRSQPR)
        Me.Controls.Add(Me.lblHinweisDRSK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTORVILIO)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblAccRuntime4)
        Me.Controls.Add(Me.lblRuntimeSetup)
        Me.Controls.Add(Me.lblAccRuntime3)
        Me.Controls.Add(Me.lblAccRuntime1)
        Me.Controls.Add(Me.cmdRuntime)
        Me.Controls.Add(Me.lblAdobeOnline)
        Me.Controls.Add(Me.cmdAdobeReader)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAdobeReader3)
        Me.Controls.Add(Me.lblAdobeReader1)
        Me.Controls.Add(Me.lblA)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStartQPR"
        Me.Text = "TORVILIO-QPR installieren"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl32bisAccess As Label
    Friend WithEvents lblDRSQPRSetup As Label
    Friend WithEvents lblHinweisPfadQPR As Label
    Friend WithEvents lblVersion As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents cmdEnd As Button
    Friend WithEvents cmdDRSQPR As Button
    Friend WithEvents lblHinweisDRSK As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblTORVILIO As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblAccRuntime4 As Label
    Friend WithEvents lblRuntimeSetup As Label
    Friend WithEvents lblAccRuntime3 As Label
    Friend WithEvents lblAccRuntime1 As Label
    Friend WithEvents cmdRuntime As Button
    Friend WithEvents lblAdobeOnline As Label
    Friend WithEvents cmdAdobeReader As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents lblAdobeReader3 As Label
    Friend WithEvents lblAdobeReader1 As Label
    Friend WithEvents lblA As Label
    Friend WithEvents Label6 As Label
End Class
