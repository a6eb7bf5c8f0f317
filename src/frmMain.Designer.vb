<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.txtR2 = New System.Windows.Forms.TextBox()
        Me.txtR3 = New System.Windows.Forms.TextBox()
        Me.txtR4 = New System.Windows.Forms.TextBox()
        Me.txtR5 = New System.Windows.Forms.TextBox()
        Me.txtR10 = New System.Windows.Forms.TextBox()
        Me.txtR9 = New System.Windows.Forms.TextBox()
        Me.txtR8 = New System.Windows.Forms.TextBox()
        Me.txtR7 = New System.Windows.Forms.TextBox()
        Me.txtR6 = New System.Windows.Forms.TextBox()
        Me.txtR19 = New System.Windows.Forms.TextBox()
        Me.txtR16 = New System.Windows.Forms.TextBox()
        Me.txtR20 = New System.Windows.Forms.TextBox()
        Me.txtR17 = New System.Windows.Forms.TextBox()
        Me.txtR18 = New System.Windows.Forms.TextBox()
        Me.txtR21 = New System.Windows.Forms.TextBox()
        Me.txtR14 = New System.Windows.Forms.TextBox()
        Me.txtR13 = New System.Windows.Forms.TextBox()
        Me.txtR12 = New System.Windows.Forms.TextBox()
        Me.txtR11 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblRgR = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblRgP = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btCp = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btCr = New System.Windows.Forms.Button()
        Me.btCNW1 = New System.Windows.Forms.Button()
        Me.btCNW2 = New System.Windows.Forms.Button()
        Me.btEReihen = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblRgNW1 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtR15 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lblRgNW2 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtR1
        '
        Me.txtR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR1.Location = New System.Drawing.Point(97, 56)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.Size = New System.Drawing.Size(70, 22)
        Me.txtR1.TabIndex = 0
        '
        'txtR2
        '
        Me.txtR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR2.Location = New System.Drawing.Point(97, 84)
        Me.txtR2.Name = "txtR2"
        Me.txtR2.Size = New System.Drawing.Size(70, 22)
        Me.txtR2.TabIndex = 1
        '
        'txtR3
        '
        Me.txtR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR3.Location = New System.Drawing.Point(97, 112)
        Me.txtR3.Name = "txtR3"
        Me.txtR3.Size = New System.Drawing.Size(70, 22)
        Me.txtR3.TabIndex = 2
        '
        'txtR4
        '
        Me.txtR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR4.Location = New System.Drawing.Point(97, 140)
        Me.txtR4.Name = "txtR4"
        Me.txtR4.Size = New System.Drawing.Size(70, 22)
        Me.txtR4.TabIndex = 3
        '
        'txtR5
        '
        Me.txtR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR5.Location = New System.Drawing.Point(97, 168)
        Me.txtR5.Name = "txtR5"
        Me.txtR5.Size = New System.Drawing.Size(70, 22)
        Me.txtR5.TabIndex = 4
        '
        'txtR10
        '
        Me.txtR10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR10.Location = New System.Drawing.Point(651, 56)
        Me.txtR10.Name = "txtR10"
        Me.txtR10.Size = New System.Drawing.Size(70, 22)
        Me.txtR10.TabIndex = 9
        '
        'txtR9
        '
        Me.txtR9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR9.Location = New System.Drawing.Point(559, 56)
        Me.txtR9.Name = "txtR9"
        Me.txtR9.Size = New System.Drawing.Size(70, 22)
        Me.txtR9.TabIndex = 8
        '
        'txtR8
        '
        Me.txtR8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR8.Location = New System.Drawing.Point(467, 56)
        Me.txtR8.Name = "txtR8"
        Me.txtR8.Size = New System.Drawing.Size(70, 22)
        Me.txtR8.TabIndex = 7
        '
        'txtR7
        '
        Me.txtR7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR7.Location = New System.Drawing.Point(375, 56)
        Me.txtR7.Name = "txtR7"
        Me.txtR7.Size = New System.Drawing.Size(70, 22)
        Me.txtR7.TabIndex = 6
        '
        'txtR6
        '
        Me.txtR6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR6.Location = New System.Drawing.Point(283, 56)
        Me.txtR6.Name = "txtR6"
        Me.txtR6.Size = New System.Drawing.Size(70, 22)
        Me.txtR6.TabIndex = 5
        '
        'txtR19
        '
        Me.txtR19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR19.Location = New System.Drawing.Point(525, 431)
        Me.txtR19.Name = "txtR19"
        Me.txtR19.Size = New System.Drawing.Size(70, 22)
        Me.txtR19.TabIndex = 14
        '
        'txtR16
        '
        Me.txtR16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR16.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR16.Location = New System.Drawing.Point(525, 325)
        Me.txtR16.Name = "txtR16"
        Me.txtR16.Size = New System.Drawing.Size(70, 22)
        Me.txtR16.TabIndex = 13
        '
        'txtR20
        '
        Me.txtR20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR20.Location = New System.Drawing.Point(414, 406)
        Me.txtR20.Name = "txtR20"
        Me.txtR20.Size = New System.Drawing.Size(70, 22)
        Me.txtR20.TabIndex = 12
        '
        'txtR17
        '
        Me.txtR17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR17.Location = New System.Drawing.Point(486, 377)
        Me.txtR17.Name = "txtR17"
        Me.txtR17.Size = New System.Drawing.Size(70, 22)
        Me.txtR17.TabIndex = 11
        '
        'txtR18
        '
        Me.txtR18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR18.Location = New System.Drawing.Point(564, 377)
        Me.txtR18.Name = "txtR18"
        Me.txtR18.Size = New System.Drawing.Size(70, 22)
        Me.txtR18.TabIndex = 10
        '
        'txtR21
        '
        Me.txtR21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR21.Location = New System.Drawing.Point(525, 482)
        Me.txtR21.Name = "txtR21"
        Me.txtR21.Size = New System.Drawing.Size(70, 22)
        Me.txtR21.TabIndex = 19
        '
        'txtR14
        '
        Me.txtR14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR14.Location = New System.Drawing.Point(124, 464)
        Me.txtR14.Name = "txtR14"
        Me.txtR14.Size = New System.Drawing.Size(70, 22)
        Me.txtR14.TabIndex = 18
        '
        'txtR13
        '
        Me.txtR13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR13.Location = New System.Drawing.Point(17, 464)
        Me.txtR13.Name = "txtR13"
        Me.txtR13.Size = New System.Drawing.Size(70, 22)
        Me.txtR13.TabIndex = 17
        '
        'txtR12
        '
        Me.txtR12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR12.Location = New System.Drawing.Point(124, 403)
        Me.txtR12.Name = "txtR12"
        Me.txtR12.Size = New System.Drawing.Size(70, 22)
        Me.txtR12.TabIndex = 16
        '
        'txtR11
        '
        Me.txtR11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR11.Location = New System.Drawing.Point(17, 403)
        Me.txtR11.Name = "txtR11"
        Me.txtR11.Size = New System.Drawing.Size(70, 22)
        Me.txtR11.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(55, 444)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 3)
        Me.Label2.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(155, 424)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(3, 40)
        Me.Label5.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(52, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(3, 40)
        Me.Label6.TabIndex = 25
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(260, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(3, 50)
        Me.Label7.TabIndex = 26
        '
        'lblRgR
        '
        Me.lblRgR.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblRgR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRgR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRgR.Location = New System.Drawing.Point(449, 105)
        Me.lblRgR.Name = "lblRgR"
        Me.lblRgR.Size = New System.Drawing.Size(112, 23)
        Me.lblRgR.TabIndex = 30
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(260, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(480, 3)
        Me.Label12.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(737, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(3, 50)
        Me.Label13.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(260, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(480, 3)
        Me.Label14.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(400, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(183, 13)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Rges = R1 + R2 + R3 + R4 + ... + Rn"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(305, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "R1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(395, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "R2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(492, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 13)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "R3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(585, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 13)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "R4"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(671, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "R5"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(488, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "Rges"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(57, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(153, 3)
        Me.Label21.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(57, 94)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(153, 3)
        Me.Label22.TabIndex = 42
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(57, 229)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(153, 3)
        Me.Label23.TabIndex = 43
        '
        'lblRgP
        '
        Me.lblRgP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblRgP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRgP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRgP.Location = New System.Drawing.Point(79, 220)
        Me.lblRgP.Name = "lblRgP"
        Me.lblRgP.Size = New System.Drawing.Size(112, 23)
        Me.lblRgP.TabIndex = 44
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(57, 149)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(153, 3)
        Me.Label25.TabIndex = 46
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(57, 122)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(153, 3)
        Me.Label26.TabIndex = 45
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(57, 178)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(153, 3)
        Me.Label27.TabIndex = 47
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(56, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(3, 165)
        Me.Label28.TabIndex = 48
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(207, 67)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(3, 165)
        Me.Label29.TabIndex = 49
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(70, 165)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 13)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = "R5"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(70, 136)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 13)
        Me.Label31.TabIndex = 53
        Me.Label31.Text = "R4"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(70, 108)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 13)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "R3"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(70, 81)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 13)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "R2"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(70, 54)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 13)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = "R1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(116, 245)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 13)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = "Rges"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 262)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(249, 13)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "1/Rges = 1/R1 + 1/R2 + 1/R3 + 1/R4 + ... + 1/Rn"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(256, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(139, 19)
        Me.Label37.TabIndex = 57
        Me.Label37.Text = "Reihenschaltung"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(51, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(141, 19)
        Me.Label39.TabIndex = 59
        Me.Label39.Text = "Parallelschaltung"
        '
        'btCp
        '
        Me.btCp.BackColor = System.Drawing.Color.Red
        Me.btCp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCp.Location = New System.Drawing.Point(97, 278)
        Me.btCp.Name = "btCp"
        Me.btCp.Size = New System.Drawing.Size(69, 30)
        Me.btCp.TabIndex = 60
        Me.btCp.Text = "Cp"
        Me.ToolTip.SetToolTip(Me.btCp, "Löscht R1 ... R5")
        Me.btCp.UseVisualStyleBackColor = False
        '
        'btCr
        '
        Me.btCr.BackColor = System.Drawing.Color.Red
        Me.btCr.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCr.Location = New System.Drawing.Point(468, 149)
        Me.btCr.Name = "btCr"
        Me.btCr.Size = New System.Drawing.Size(69, 30)
        Me.btCr.TabIndex = 61
        Me.btCr.Text = "Cr"
        Me.ToolTip.SetToolTip(Me.btCr, "Löscht R1 ... R5")
        Me.btCr.UseVisualStyleBackColor = False
        '
        'btCNW1
        '
        Me.btCNW1.BackColor = System.Drawing.Color.Red
        Me.btCNW1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCNW1.Location = New System.Drawing.Point(97, 519)
        Me.btCNW1.Name = "btCNW1"
        Me.btCNW1.Size = New System.Drawing.Size(69, 30)
        Me.btCNW1.TabIndex = 79
        Me.btCNW1.Text = "Cnw1"
        Me.ToolTip.SetToolTip(Me.btCNW1, "Löscht R1 ... R5")
        Me.btCNW1.UseVisualStyleBackColor = False
        '
        'btCNW2
        '
        Me.btCNW2.BackColor = System.Drawing.Color.Red
        Me.btCNW2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCNW2.Location = New System.Drawing.Point(526, 522)
        Me.btCNW2.Name = "btCNW2"
        Me.btCNW2.Size = New System.Drawing.Size(69, 30)
        Me.btCNW2.TabIndex = 80
        Me.btCNW2.Text = "Cnw2"
        Me.ToolTip.SetToolTip(Me.btCNW2, "Löscht R1 ... R6")
        Me.btCNW2.UseVisualStyleBackColor = False
        '
        'btEReihen
        '
        Me.btEReihen.BackColor = System.Drawing.Color.Lime
        Me.btEReihen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEReihen.Location = New System.Drawing.Point(692, 256)
        Me.btEReihen.Name = "btEReihen"
        Me.btEReihen.Size = New System.Drawing.Size(74, 24)
        Me.btEReihen.TabIndex = 167
        Me.btEReihen.Text = "E-Reihen"
        Me.ToolTip.SetToolTip(Me.btEReihen, "Öffnet die Tabellen der E-Reihen E6 bis E192")
        Me.btEReihen.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(52, 485)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(3, 20)
        Me.Label24.TabIndex = 62
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(155, 485)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(3, 20)
        Me.Label40.TabIndex = 63
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(52, 368)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(3, 35)
        Me.Label41.TabIndex = 64
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(212, 367)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(3, 140)
        Me.Label42.TabIndex = 65
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(52, 504)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(260, 3)
        Me.Label43.TabIndex = 66
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(52, 366)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(260, 3)
        Me.Label44.TabIndex = 67
        '
        'lblRgNW1
        '
        Me.lblRgNW1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblRgNW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRgNW1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRgNW1.Location = New System.Drawing.Point(258, 435)
        Me.lblRgNW1.Name = "lblRgNW1"
        Me.lblRgNW1.Size = New System.Drawing.Size(112, 23)
        Me.lblRgNW1.TabIndex = 68
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(312, 366)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(3, 140)
        Me.Label46.TabIndex = 69
        '
        'txtR15
        '
        Me.txtR15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR15.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR15.Location = New System.Drawing.Point(181, 435)
        Me.txtR15.Name = "txtR15"
        Me.txtR15.Size = New System.Drawing.Size(70, 22)
        Me.txtR15.TabIndex = 70
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(324, 420)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(32, 13)
        Me.Label47.TabIndex = 71
        Me.Label47.Text = "Rges"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(218, 420)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(21, 13)
        Me.Label48.TabIndex = 76
        Me.Label48.Text = "R5"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(121, 449)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 13)
        Me.Label49.TabIndex = 75
        Me.Label49.Text = "R4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(14, 447)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 13)
        Me.Label50.TabIndex = 74
        Me.Label50.Text = "R3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(121, 388)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(21, 13)
        Me.Label51.TabIndex = 73
        Me.Label51.Text = "R2"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(14, 388)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(21, 13)
        Me.Label52.TabIndex = 72
        Me.Label52.Text = "R1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(49, 326)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(94, 19)
        Me.Label53.TabIndex = 77
        Me.Label53.Text = "Netzwerk 1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(155, 369)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(3, 35)
        Me.Label1.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(523, 469)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "R6"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(523, 416)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "R4"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(613, 362)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "R3"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(483, 362)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(21, 13)
        Me.Label54.TabIndex = 84
        Me.Label54.Text = "R2"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(523, 309)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(21, 13)
        Me.Label55.TabIndex = 83
        Me.Label55.Text = "R1"
        '
        'lblRgNW2
        '
        Me.lblRgNW2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblRgNW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRgNW2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRgNW2.Location = New System.Drawing.Point(651, 406)
        Me.lblRgNW2.Name = "lblRgNW2"
        Me.lblRgNW2.Size = New System.Drawing.Size(112, 23)
        Me.lblRgNW2.TabIndex = 81
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(717, 391)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(32, 13)
        Me.Label57.TabIndex = 82
        Me.Label57.Text = "Rges"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(411, 391)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(21, 13)
        Me.Label58.TabIndex = 88
        Me.Label58.Text = "R5"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(449, 303)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(260, 3)
        Me.Label59.TabIndex = 89
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(521, 362)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 3)
        Me.Label60.TabIndex = 90
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(522, 413)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 3)
        Me.Label61.TabIndex = 91
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(521, 362)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(3, 54)
        Me.Label62.TabIndex = 92
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(598, 362)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(3, 54)
        Me.Label63.TabIndex = 93
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(558, 306)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(3, 58)
        Me.Label64.TabIndex = 94
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(558, 414)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(3, 105)
        Me.Label65.TabIndex = 160
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(449, 303)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(3, 165)
        Me.Label66.TabIndex = 161
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Location = New System.Drawing.Point(449, 466)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(112, 3)
        Me.Label67.TabIndex = 162
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Location = New System.Drawing.Point(558, 516)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(150, 3)
        Me.Label68.TabIndex = 163
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(706, 306)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(3, 212)
        Me.Label69.TabIndex = 164
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(444, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 19)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "Netzwerk 2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(673, 540)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "© SELVIRIO 2018"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(271, 182)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(464, 61)
        Me.Label38.TabIndex = 168
        Me.Label38.Text = "Bei der Eingabe der Widerstandswerte ist zu beachten dass alle Werte die gleiche " &
    "Größenordnung haben (alle in Ohm oder alle in kOhm oder alle in MOhm)!"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.btEReihen)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblRgNW2)
        Me.Controls.Add(Me.txtR21)
        Me.Controls.Add(Me.txtR19)
        Me.Controls.Add(Me.txtR16)
        Me.Controls.Add(Me.txtR20)
        Me.Controls.Add(Me.txtR17)
        Me.Controls.Add(Me.txtR18)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.btCNW2)
        Me.Controls.Add(Me.btCNW1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.lblRgNW1)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.txtR15)
        Me.Controls.Add(Me.txtR14)
        Me.Controls.Add(Me.txtR13)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.btCr)
        Me.Controls.Add(Me.btCp)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.txtR5)
        Me.Controls.Add(Me.txtR4)
        Me.Controls.Add(Me.txtR3)
        Me.Controls.Add(Me.txtR2)
        Me.Controls.Add(Me.txtR1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lblRgP)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblRgR)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtR7)
        Me.Controls.Add(Me.txtR10)
        Me.Controls.Add(Me.txtR9)
        Me.Controls.Add(Me.txtR8)
        Me.Controls.Add(Me.txtR6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtR12)
        Me.Controls.Add(Me.txtR11)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Widerstandsnetzwerke"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtR1 As TextBox
    Friend WithEvents txtR2 As TextBox
    Friend WithEvents txtR3 As TextBox
    Friend WithEvents txtR4 As TextBox
    Friend WithEvents txtR5 As TextBox
    Friend WithEvents txtR10 As TextBox
    Friend WithEvents txtR9 As TextBox
    Friend WithEvents txtR8 As TextBox
    Friend WithEvents txtR7 As TextBox
    Friend WithEvents txtR6 As TextBox
    Friend WithEvents txtR19 As TextBox
    Friend WithEvents txtR16 As TextBox
    Friend WithEvents txtR20 As TextBox
    Friend WithEvents txtR17 As TextBox
    Friend WithEvents txtR18 As TextBox
    Friend WithEvents txtR21 As TextBox
    Friend WithEvents txtR14 As TextBox
    Friend WithEvents txtR13 As TextBox
    Friend WithEvents txtR12 As TextBox
    Friend WithEvents txtR11 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblRgR As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents lblRgP As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents btCp As Button
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents btCr As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents lblRgNW1 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents txtR15 As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btCNW1 As Button
    Friend WithEvents btCNW2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents lblRgNW2 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents btEReihen As Button
    Friend WithEvents Label38 As Label
End Class
