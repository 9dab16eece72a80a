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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.lblA = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAdobeReader3 = New System.Windows.Forms.Label()
        Me.lblAdobeReader1 = New System.Windows.Forms.Label()
        Me.lblAdobeOnline = New System.Windows.Forms.Label()
        Me.lblRuntimeSetup = New System.Windows.Forms.Label()
        Me.lblAccRuntime3 = New System.Windows.Forms.Label()
        Me.lblAccRuntime1 = New System.Windows.Forms.Label()
        Me.lblAccRuntime4 = New System.Windows.Forms.Label()
        Me.lblHinweisPfadQPR = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.lblHinweisDRSK = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTORVILIO = New System.Windows.Forms.Label()
        Me.lblDRSKSetup = New System.Windows.Forms.Label()
        Me.cmdDRSK = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdRuntime = New System.Windows.Forms.Button()
        Me.cmdAdobeReader = New System.Windows.Forms.Button()
        Me.lbl32bisAccess = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(12, 9)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(481, 19)
        Me.lblA.TabIndex = 0
        Me.lblA.Text = "A - Systemvoraussetzungen für das Programm TORVILIO-Kanalbau"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(40, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(338, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Falls nicht vorhanden, installieren Sie Adobe Reader aus dem Internet:"
        '
        'lblAdobeReader3
        '
        Me.lblAdobeReader3.AutoSize = True
        Me.lblAdobeReader3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdobeReader3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobeReader3.Location = New System.Drawing.Point(153, 47)
        Me.lblAdobeReader3.Name = "lblAdobeReader3"
        Me.lblAdobeReader3.Size = New System.Drawing.Size(346, 15)
        Me.lblAdobeReader3.TabIndex = 58
        Me.lblAdobeReader3.Text = "- zum Lesen von Hilfedateien des Programms TORVILIO-Kanalbau."
        '
        'lblAdobeReader1
        '
        Me.lblAdobeReader1.AutoSize = True
        Me.lblAdobeReader1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAdobeReader1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAdobeReader1.Location = New System.Drawing.Point(40, 46)
        Me.lblAdobeReader1.Name = "lblAdobeReader1"
        Me.lblAdobeReader1.Size = New System.Drawing.Size(107, 16)
        Me.lblAdobeReader1.TabIndex = 57
        Me.lblAdobeReader1.Text = "Adobe Reader"
        '
        'lblAdobeOnline
        '
        Me.lblAdobeOnline.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblAdobeOnline.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblAdobeOnline.Location = New System.Drawing.Point(756, 34)
        Me.lblAdobeOnline.Name = "lblAdobeOnline"
        Me.lblAdobeOnline.Size = New System.Drawing.Size(39, 45)
        Me.lblAdobeOnline.TabIndex = 76
        Me.lblAdobeOnline.Text = "ü"
        Me.lblAdobeOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAdobeOnline.Visible = False
        '
        'lblRuntimeSetup
        '
        Me.lblRuntimeSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblRuntimeSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblRuntimeSetup.Location = New System.Drawing.Point(756, 148)
        Me.lblRuntimeSetup.Name = "lblRuntimeSetup"
        Me.lblRuntimeSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblRuntimeSetup.TabIndex = 82
        Me.lblRuntimeSetup.Text = "ü"
        Me.lblRuntimeSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRuntimeSetup.Visible = False
        '
        'lblAccRuntime3
        '
        Me.lblAccRuntime3.AutoSize = True
        Me.lblAccRuntime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccRuntime3.ForeColor = System.Drawing.Color.Red
        Me.lblAccRuntime3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime3.Location = New System.Drawing.Point(40, 129)
        Me.lblAccRuntime3.Name = "lblAccRuntime3"
        Me.lblAccRuntime3.Size = New System.Drawing.Size(394, 64)
        Me.lblAccRuntime3.TabIndex = 81
        Me.lblAccRuntime3.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Falls Microsoft Access nicht vorhanden ist, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "downloaden und i" & _
    "nstallieren Sie das Programm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Microsoft 365 Access Runtime"" 32-bit  von Microsoft-Internetseite."
        '
        'lblAccRuntime1
        '
        Me.lblAccRuntime1.AutoSize = True
        Me.lblAccRuntime1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAccRuntime1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime1.Location = New System.Drawing.Point(40, 91)
        Me.lblAccRuntime1.Name = "lblAccRuntime1"
        Me.lblAccRuntime1.Size = New System.Drawing.Size(246, 16)
        Me.lblAccRuntime1.TabIndex = 78
        Me.lblAccRuntime1.Text = "Microsoft Access 2007 oder höher"
        '
        'lblAccRuntime4
        '
        Me.lblAccRuntime4.AutoSize = True
        Me.lblAccRuntime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccRuntime4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAccRuntime4.Location = New System.Drawing.Point(40, 202)
        Me.lblAccRuntime4.Name = "lblAccRuntime4"
        Me.lblAccRuntime4.Size = New System.Drawing.Size(559, 16)
        Me.lblAccRuntime4.TabIndex = 83
        Me.lblAccRuntime4.Text = "Falls Microsoft Access oder Microsoft 365 Access Runtime installiert sind, dann f" & _
    "ahren Sie fort."
        '
        'lblHinweisPfadQPR
        '
        Me.lblHinweisPfadQPR.AutoSize = True
        Me.lblHinweisPfadQPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisPfadQPR.Location = New System.Drawing.Point(40, 332)
        Me.lblHinweisPfadQPR.Name = "lblHinweisPfadQPR"
        Me.lblHinweisPfadQPR.Size = New System.Drawing.Size(503, 45)
        Me.lblHinweisPfadQPR.TabIndex = 95
        Me.lblHinweisPfadQPR.Text = resources.GetString("lblHinweisPfadQPR.Text")
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVersion.Location = New System.Drawing.Point(13, 502)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(243, 14)
        Me.lblVersion.TabIndex = 94
        Me.lblVersion.Text = "TORVILIO-Kanalbau-Start - Version 11.01 / 09.10.2022"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(167, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(309, 80)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Inhaber: Dipl.-Ing. Max Mustermann" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Musterweg 1, 12345 Musterstadt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel.: 01234" & _
    " / 567 89 00, Mobil: 0170 / 000 00 00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "https:\\www.musterfirma.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E-Mail: info@musterfirma" & _
    ".example"
        '
        'cmdEnd
        '
        Me.cmdEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdEnd.ForeColor = System.Drawing.Color.Red
        Me.cmdEnd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdEnd.Location = New System.Drawing.Point(585, 472)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(164, 45)
        Me.cmdEnd.TabIndex = 85
        Me.cmdEnd.Text = "beenden"
        Me.cmdEnd.UseVisualStyleBackColor = True
        '
        'lblHinweisDRSK
        '
        Me.lblHinweisDRSK.AutoSize = True
        Me.lblHinweisDRSK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisDRSK.ForeColor = System.Drawing.Color.Red
        Me.lblHinweisDRSK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHinweisDRSK.Location = New System.Drawing.Point(40, 262)
        Me.lblHinweisDRSK.Name = "lblHinweisDRSK"
        Me.lblHinweisDRSK.Size = New System.Drawing.Size(572, 60)
        Me.lblHinweisDRSK.TabIndex = 88
        Me.lblHinweisDRSK.Text = resources.GetString("lblHinweisDRSK.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(12, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(365, 19)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "B - Installation des Programms TORVILIO-Kanalbau:"
        '
        'lblTORVILIO
        '
        Me.lblTORVILIO.AutoSize = True
        Me.lblTORVILIO.Font = New System.Drawing.Font("President", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTORVILIO.ForeColor = System.Drawing.Color.Blue
        Me.lblTORVILIO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTORVILIO.Location = New System.Drawing.Point(11, 400)
        Me.lblTORVILIO.Name = "lblTORVILIO"
        Me.lblTORVILIO.Size = New System.Drawing.Size(150, 25)
        Me.lblTORVILIO.TabIndex = 86
        Me.lblTORVILIO.Text = "Muster Systeme"
        '
        'lblDRSKSetup
        '
        Me.lblDRSKSetup.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblDRSKSetup.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblDRSKSetup.Location = New System.Drawing.Point(755, 337)
        Me.lblDRSKSetup.Name = "lblDRSKSetup"
        Me.lblDRSKSetup.Size = New System.Drawing.Size(39, 45)
        Me.lblDRSKSetup.TabIndex = 96
        Me.lblDRSKSetup.Text = "ü"
        Me.lblDRSKSetup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDRSKSetup.Visible = False
        '
        'cmdDRSK
        '
        Me.cmdDRSK.AutoSize = True
        Me.cmdDRSK.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDRSK.ForeColor = System.Drawing.Color.Blue
        Me.cmdDRSK.Image = CType(resources.GetObject("cmdDRSK.Image"), System.Drawing.Image)
        Me.cmdDRSK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDRSK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDRSK.Location = New System.Drawing.Point(555, 337)
        Me.cmdDRSK.Name = "cmdDRSK"
        Me.cmdDRSK.Size = New System.Drawing.Size(194, 45)
        Me.cmdDRSK.TabIndex = 84
        Me.cmdDRSK.Text = "  TORVILIO-Kanalbau 11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  installieren"
        Me.cmdDRSK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDRSK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDRSK.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(16, 428)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'cmdRuntime
        '
        Me.cmdRuntime.AutoSize = True
        Me.cmdRuntime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRuntime.Image = CType(resources.GetObject("cmdRuntime.Image"), System.Drawing.Image)
        Me.cmdRuntime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRuntime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdRuntime.Location = New System.Drawing.Point(555, 148)
        Me.cmdRuntime.Name = "cmdRuntime"
        Me.cmdRuntime.Size = New System.Drawing.Size(194, 45)
        Me.cmdRuntime.TabIndex = 77
        Me.cmdRuntime.Text = " Download" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " MS Access Runtime"
        Me.cmdRuntime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRuntime.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdRuntime.UseVisualStyleBackColor = True
        '
        'cmdAdobeReader
        '
        Me.cmdAdobeReader.AutoSize = True
        Me.cmdAdobeReader.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdAdobeReader.Image = CType(resources.GetObject("cmdAdobeReader.Image"), System.Drawing.Image)
        Me.cmdAdobeReader.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAdobeReader.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdAdobeReader.Location = New System.Drawing.Point(585, 34)
        Me.cmdAdobeReader.Name = "cmdAdobeReader"
        Me.cmdAdobeReader.Size = New System.Drawing.Size(164, 45)
        Me.cmdAdobeReader.TabIndex = 75
        Me.cmdAdobeReader.UseVisualStyleBackColor = True
        '
        'lbl32bisAccess
        '
        Me.lbl32bisAccess.AutoSize = True
        Me.lbl32bisAccess.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbl32bisAccess.ForeColor = System.Drawing.Color.Red
        Me.lbl32bisAccess.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl32bisAccess.Location = New System.Drawing.Point(292, 91)
        Me.lbl32bisAccess.Name = "lbl32bisAccess"
        Me.lbl32bisAccess.Size = New System.Drawing.Size(103, 16)
        Me.lbl32bisAccess.TabIndex = 99
        Me.lbl32bisAccess.Text = "32-bit Version"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(40, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(704, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Falls eine frühere Version von Microsoft Access Runtime installiert ist, dann dan" & _
    "n deintallieren Sie es."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(383, 233)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(387, 30)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "ACHTUNG: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Falls vorhanden, die Lizenz-Nr. notieren und aufbewahren!!"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 527)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl32bisAccess)
        Me.Controls.Add(Me.lblDRSKSetup)
        Me.Controls.Add(Me.lblHinweisPfadQPR)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdEnd)
        Me.Controls.Add(Me.cmdDRSK)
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
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TORVILIO-Kanalbau 11 installieren"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAdobeReader3 As System.Windows.Forms.Label
    Friend WithEvents lblAdobeReader1 As System.Windows.Forms.Label
    Friend WithEvents lblAdobeOnline As System.Windows.Forms.Label
    Friend WithEvents cmdAdobeReader As System.Windows.Forms.Button
    Friend WithEvents lblRuntimeSetup As System.Windows.Forms.Label
    Friend WithEvents lblAccRuntime3 As System.Windows.Forms.Label
    Friend WithEvents lblAccRuntime1 As System.Windows.Forms.Label
    Friend WithEvents cmdRuntime As System.Windows.Forms.Button
    Friend WithEvents lblAccRuntime4 As System.Windows.Forms.Label
    Friend WithEvents lblHinweisPfadQPR As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdEnd As System.Windows.Forms.Button
    Friend WithEvents cmdDRSK As System.Windows.Forms.Button
    Friend WithEvents lblHinweisDRSK As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTORVILIO As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDRSKSetup As System.Windows.Forms.Label
    Friend WithEvents lbl32bisAccess As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
