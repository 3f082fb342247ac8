<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdEnd = New System.Windows.Forms.Button
        Me.cmdQPR = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdAdobeReader = New System.Windows.Forms.Button
        Me.cmdRuntime = New System.Windows.Forms.Button
        Me.cmdAdobe5 = New System.Windows.Forms.Button
        Me.lblAccRuntime3 = New System.Windows.Forms.Label
        Me.lblTORVILIO = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblAccRuntime2 = New System.Windows.Forms.Label
        Me.lblAccRuntime4 = New System.Windows.Forms.Label
        Me.lblAccRuntime1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblAdobeReader3 = New System.Windows.Forms.Label
        Me.lblAdobeReader1 = New System.Windows.Forms.Label
        Me.lblGraphik1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblAdobe6 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblAdobeOnline = New System.Windows.Forms.Label
        Me.lblAdobeSetup = New System.Windows.Forms.Label
        Me.lblRuntimeSetup = New System.Windows.Forms.Label
        Me.lblQPRSetup = New System.Windows.Forms.Label
        Me.lblAdobe5 = New System.Windows.Forms.Label
        Me.lblHinweisPfadQPR = New System.Windows.Forms.Label
        Me.lblBildschirm = New System.Windows.Forms.Label
        Me.lblWindowsVersion = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(167, 506)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(277, 16)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "www.mustersoftware.example / info@mustersoftware.example"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(167, 488)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(366, 16)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Tel.: +49 / 0000 / 000 00 00, Mobil: +49 / 000 / 000 00 00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(167, 470)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(236, 16)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Musterstraße 1, 12345 Musterstadt"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(167, 452)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 16)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Inhaber: Dipl.-Ing. Max Mustermann"
        '
        'cmdEnd
        '
        Me.cmdEnd.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmdEnd.ForeColor = System.Drawing.Color.Red
        Me.cmdEnd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdEnd.Location = New System.Drawing.Point(630, 520)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(164, 45)
        Me.cmdEnd.TabIndex = 5
        Me.cmdEnd.Text = "beenden"
        Me.ToolTip1.SetToolTip(Me.cmdEnd, "Programm beenden")
        Me.cmdEnd.UseVisualStyleBackColor = True
        '
        'cmdQPR
        '
        Me.cmdQPR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQPR.ForeColor = System.Drawing.Color.Blue
        Me.cmdQPR.Image = CType(resources.GetObject("cmdQPR.Image"), System.Drawing.Image)
        Me.cmdQPR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdQPR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdQPR.Location = New System.Drawing.Point(626, 366)
        Me.cmdQPR.Name = "cmdQPR"
        Me.cmdQPR.Size = New System.Drawing.Size(164, 45)
        Me.cmdQPR.TabIndex = 4
        Me.cmdQPR.Text = "  TORVILIO-QPR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  installieren"
        Me.cmdQPR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdQPR.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdQPR, "  TORVILIO-QPR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  installieren")
        Me.cmdQPR.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 335)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(327, 19)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "B - Installation des Programms TORVILIO-QPR:"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'cmdAdobeReader
        '
        Me.cmdAdobeReader.AutoSize = True
        Me.cmdAdobeReader.Image = CType(resources.GetObject("cmdAdobeReader.Image"), System.Drawing.Image)
        Me.cmdAdobeReader.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAdobeReader.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdAdobeReader.Location = New System.Drawing.Point(626, 109)
        Me.cmdAdobeReader.Name = "cmdAdobeReader"
        Me.cmdAdobeReader.Size = New System.Drawing.Size(164, 45)
        Me.cmdAdobeReader.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmdAdobeReader, "Adobe Reader aus dem Internet herunterladen")
        Me.cmdAdobeReader.UseVisualStyleBackColor = True
        '
        'cmdRuntime
        '
        Me.cmdRuntime.AutoEllipsis = True
        Me.cmdRuntime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRuntime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdRuntime.Location = New System.Drawing.Point(620, 262)
        Me.cmdRuntime.Name = "cmdRuntime"
        Me.cmdRuntime.Size = New System.Drawing.Size(164, 45)
        Me.cmdRuntime.TabIndex = 2
        Me.cmdRuntime.Text = "Access Runtime 2013" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "installieren"
        Me.ToolTip1.SetToolTip(Me.cmdRuntime, "Microsoft AccessRuntime 2013 32-bit) installieren")
        Me.cmdRuntime.UseVisualStyleBackColor = True
        '
        'cmdAdobe5
        '
        Me.cmdAdobe5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdobe5.Location = New System.Drawing.Point(626, 165)
        Me.cmdAdobe5.Name = "cmdAdobe5"
        Me.cmdAdobe5.Size = New System.Drawing.Size(164, 45)
        Me.cmdAdobe5.TabIndex = 1
        Me.cmdAdobe5.Text = "Adobe Reader 5.05d"
        Me.ToolTip1.SetToolTip(Me.cmdAdobe5, "Adobe Reader 5.05d von CD-Rom installieren")
        Me.cmdAdobe5.UseVisualStyleBackColor = True
        '
        'lblAccRuntime3
        '
        Me.lblAccRuntime3.AutoSize = True
        Me.lblAccRuntime3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccRuntime3.ForeColor = System.Drawing.Color.Red
        Me.lblAccRuntime3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime3.Location = New System.Drawing.Point(52, 243)
        Me.lblAccRuntime3.Name = "lblAccRuntime3"
        Me.lblAccRuntime3.Size = New System.Drawing.Size(508, 32)
        Me.lblAccRuntime3.TabIndex = 62
        Me.lblAccRuntime3.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Das Programm Microsoft Access-Runtime ist nur auf der CD-Version vorhanden!"
        '
        'lblTORVILIO
        '
        Me.lblTORVILIO.AutoSize = True
        Me.lblTORVILIO.Font = New System.Drawing.Font("President", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTORVILIO.ForeColor = System.Drawing.Color.Blue
        Me.lblTORVILIO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTORVILIO.Location = New System.Drawing.Point(11, 447)
        Me.lblTORVILIO.Name = "lblTORVILIO"
        Me.lblTORVILIO.Size = New System.Drawing.Size(150, 25)
        Me.lblTORVILIO.TabIndex = 49
        Me.lblTORVILIO.Text = "Muster Software"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(19, 476)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 71
        Me.PictureBox1.TabStop = False
        '
        'lblAccRuntime2
        '
        Me.lblAccRuntime2.AutoSize = True
        Me.lblAccRuntime2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblAccRuntime2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime2.Location = New System.Drawing.Point(260, 218)
        Me.lblAccRuntime2.Name = "lblAccRuntime2"
        Me.lblAccRuntime2.Size = New System.Drawing.Size(153, 16)
        Me.lblAccRuntime2.TabIndex = 59
        Me.lblAccRuntime2.Text = "oder höher (nur 32-bit)"
        '
        'lblAccRuntime4
        '
        Me.lblAccRuntime4.AutoSize = True
        Me.lblAccRuntime4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblAccRuntime4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime4.Location = New System.Drawing.Point(52, 284)
        Me.lblAccRuntime4.Name = "lblAccRuntime4"
        Me.lblAccRuntime4.Size = New System.Drawing.Size(553, 16)
        Me.lblAccRuntime4.TabIndex = 58
        Me.lblAccRuntime4.Text = "Falls MS Access nicht vorhanden, installieren Sie Microsoft AccessRuntime 2013 (x8" & _
            "6):"
        '
        'lblAccRuntime1
        '
        Me.lblAccRuntime1.AutoSize = True
        Me.lblAccRuntime1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAccRuntime1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime1.Location = New System.Drawing.Point(37, 218)
        Me.lblAccRuntime1.Name = "lblAccRuntime1"
        Me.lblAccRuntime1.Size = New System.Drawing.Size(217, 16)
        Me.lblAccRuntime1.TabIndex = 57
        Me.lblAccRuntime1.Text = "Microsoft Access 2007 (32-bit)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(52, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(453, 16)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Falls nicht vorhanden, installieren Sie Adobe Reader aus dem Internet:"
        '
        'lblAdobeReader3
        '
        Me.lblAdobeReader3.AutoSize = True
        Me.lblAdobeReader3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblAdobeReader3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobeReader3.Location = New System.Drawing.Point(151, 111)
        Me.lblAdobeReader3.Name = "lblAdobeReader3"
        Me.lblAdobeReader3.Size = New System.Drawing.Size(365, 16)
        Me.lblAdobeReader3.TabIndex = 55
        Me.lblAdobeReader3.Text = "- zum Lesen von Hilfedateien des Programms TORVILIO-QPR."
        '
        'lblAdobeReader1
        '
        Me.lblAdobeReader1.AutoSize = True
        Me.lblAdobeReader1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAdobeReader1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobeReader1.Location = New System.Drawing.Point(37, 111)
        Me.lblAdobeReader1.Name = "lblAdobeReader1"
        Me.lblAdobeReader1.Size = New System.Drawing.Size(108, 16)
        Me.lblAdobeReader1.TabIndex = 54
        Me.lblAdobeReader1.Text = "Adobe Reader"
        '
        'lblGraphik1
        '
        Me.lblGraphik1.AutoSize = True
        Me.lblGraphik1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblGraphik1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGraphik1.Location = New System.Drawing.Point(37, 78)
        Me.lblGraphik1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblGraphik1.Name = "lblGraphik1"
        Me.lblGraphik1.Size = New System.Drawing.Size(449, 16)
        Me.lblGraphik1.TabIndex = 53
        Me.lblGraphik1.Text = "Grafikkarte mit einer Bildschirmauflösung von mind. 1024 x 768"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(449, 19)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "A - Systemvoraussetzungen für das Programm TORVILIO-QPR:"
        '
        'lblAdobe6
        '
        Me.lblAdobe6.AutoSize = True
        Me.lblAdobe6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblAdobe6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobe6.Location = New System.Drawing.Point(52, 194)
        Me.lblAdobe6.Name = "lblAdobe6"
        Me.lblAdobe6.Size = New System.Drawing.Size(357, 16)
        Me.lblAdobe6.TabIndex = 72
        Me.lblAdobe6.Text = "oder installieren Sie Adobe Reader 5.05d von CD-Rom:"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVersion.Location = New System.Drawing.Point(16, 549)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(275, 16)
        Me.lblVersion.TabIndex = 73
        Me.lblVersion.Text = "TORVILIO-QPR-Start - Version 3.0 / 13.09.2021" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblAdobeOnline
        '
        Me.lblAdobeOnline.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblAdobeOnline.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblAdobeOnline.Location = New System.Drawing.Point(797, 109)
        Me.lblAdobeOnline.Name = "lblAdobeOnline"
        Me.lblAdobeOnline.Size = New System.Drawing.Size(39, 45)
        Me.lblAdobeOnline.TabIndex = 74
        Me.lblAdobeOnline.Text = "ü"
        Me.lblAdobeOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAdobeOnline.Visible = False
        '
        'lblAdobeSetup
        '
        Me.lblAdobeSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblAdobeSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblAdobeSetup.Location = New System.Drawing.Point(797, 165)
        Me.lblAdobeSetup.Name = "lblAdobeSetup"
        Me.lblAdobeSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblAdobeSetup.TabIndex = 75
        Me.lblAdobeSetup.Text = "ü"
        Me.lblAdobeSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAdobeSetup.Visible = False
        '
        'lblRuntimeSetup
        '
        Me.lblRuntimeSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblRuntimeSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblRuntimeSetup.Location = New System.Drawing.Point(791, 262)
        Me.lblRuntimeSetup.Name = "lblRuntimeSetup"
        Me.lblRuntimeSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblRuntimeSetup.TabIndex = 76
        Me.lblRuntimeSetup.Text = "ü"
        Me.lblRuntimeSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRuntimeSetup.Visible = False
        '
        'lblQPRSetup
        '
        Me.lblQPRSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblQPRSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblQPRSetup.Location = New System.Drawing.Point(797, 366)
        Me.lblQPRSetup.Name = "lblQPRSetup"
        Me.lblQPRSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblQPRSetup.TabIndex = 78
        Me.lblQPRSetup.Text = "ü"
        Me.lblQPRSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQPRSetup.Visible = False
        '
        'lblAdobe5
        '
        Me.lblAdobe5.AutoSize = True
        Me.lblAdobe5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdobe5.ForeColor = System.Drawing.Color.Red
        Me.lblAdobe5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobe5.Location = New System.Drawing.Point(52, 159)
        Me.lblAdobe5.Name = "lblAdobe5"
        Me.lblAdobe5.Size = New System.Drawing.Size(475, 32)
        Me.lblAdobe5.TabIndex = 79
        Me.lblAdobe5.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Das Programm Adobe Reader 5.05d ist nur auf der CD-Version vorhanden!"
        '
        'lblHinweisPfadQPR
        '
        Me.lblHinweisPfadQPR.AutoSize = True
        Me.lblHinweisPfadQPR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisPfadQPR.Location = New System.Drawing.Point(37, 363)
        Me.lblHinweisPfadQPR.Name = "lblHinweisPfadQPR"
        Me.lblHinweisPfadQPR.Size = New System.Drawing.Size(498, 48)
        Me.lblHinweisPfadQPR.TabIndex = 80
        Me.lblHinweisPfadQPR.Text = resources.GetString("lblHinweisPfadQPR.Text")
        '
        'lblBildschirm
        '
        Me.lblBildschirm.AutoSize = True
        Me.lblBildschirm.Location = New System.Drawing.Point(492, 80)
        Me.lblBildschirm.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblBildschirm.Name = "lblBildschirm"
        Me.lblBildschirm.Size = New System.Drawing.Size(59, 13)
        Me.lblBildschirm.TabIndex = 81
        Me.lblBildschirm.Text = "(aktuell ??)"
        '
        'lblWindowsVersion
        '
        Me.lblWindowsVersion.AutoSize = True
        Me.lblWindowsVersion.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblWindowsVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWindowsVersion.Location = New System.Drawing.Point(37, 49)
        Me.lblWindowsVersion.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblWindowsVersion.Name = "lblWindowsVersion"
        Me.lblWindowsVersion.Size = New System.Drawing.Size(365, 16)
        Me.lblWindowsVersion.TabIndex = 53
        Me.lblWindowsVersion.Text = "Microsoft Windows ab Version 7 (32-bit oder 64-bit)"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(842, 576)
        Me.Controls.Add(Me.lblBildschirm)
        Me.Controls.Add(Me.lblHinweisPfadQPR)
        Me.Controls.Add(Me.lblAdobe5)
        Me.Controls.Add(Me.lblQPRSetup)
        Me.Controls.Add(Me.lblRuntimeSetup)
        Me.Controls.Add(Me.lblAdobeSetup)
        Me.Controls.Add(Me.lblAdobeOnline)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.cmdAdobe5)
        Me.Controls.Add(Me.lblAdobe6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdEnd)
        Me.Controls.Add(Me.cmdQPR)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblAccRuntime3)
        Me.Controls.Add(Me.lblTORVILIO)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblAccRuntime2)
        Me.Controls.Add(Me.lblAccRuntime4)
        Me.Controls.Add(Me.lblAccRuntime1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAdobeReader3)
        Me.Controls.Add(Me.lblAdobeReader1)
        Me.Controls.Add(Me.lblWindowsVersion)
        Me.Controls.Add(Me.lblGraphik1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAdobeReader)
        Me.Controls.Add(Me.cmdRuntime)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TORVILIO-QPR installieren"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdEnd As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdQPR As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdAdobeReader As System.Windows.Forms.Button
    Friend WithEvents cmdRuntime As System.Windows.Forms.Button
    Friend WithEvents lblAccRuntime3 As System.Windows.Forms.Label
    Friend WithEvents lblTORVILIO As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAccRuntime2 As System.Windows.Forms.Label
    Friend WithEvents lblAccRuntime4 As System.Windows.Forms.Label
    Friend WithEvents lblAccRuntime1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAdobeReader3 As System.Windows.Forms.Label
    Friend WithEvents lblAdobeReader1 As System.Windows.Forms.Label
    Friend WithEvents lblGraphik1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAdobe6 As System.Windows.Forms.Label
    Friend WithEvents cmdAdobe5 As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblAdobeOnline As System.Windows.Forms.Label
    Friend WithEvents lblAdobeSetup As System.Windows.Forms.Label
    Friend WithEvents lblRuntimeSetup As System.Windows.Forms.Label
    Friend WithEvents lblQPRSetup As System.Windows.Forms.Label
    Friend WithEvents lblAdobe5 As System.Windows.Forms.Label
    Friend WithEvents lblHinweisPfadQPR As System.Windows.Forms.Label
    Friend WithEvents lblBildschirm As System.Windows.Forms.Label
    Friend WithEvents lblWindowsVersion As System.Windows.Forms.Label

End Class
