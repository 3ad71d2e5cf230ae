<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Decibel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnCalculate1 = New System.Windows.Forms.Button
        Me.txtOutput1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtInput2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtInput1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCalculate2 = New System.Windows.Forms.Button
        Me.txtOutput2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtInput4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtInput3 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtOutput3 = New System.Windows.Forms.TextBox
        Me.txtInput5 = New System.Windows.Forms.TextBox
        Me.btnCalculate3 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtOutput4 = New System.Windows.Forms.TextBox
        Me.txtInput6 = New System.Windows.Forms.TextBox
        Me.btnCalculate4 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.txtInput8 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnCalculate5 = New System.Windows.Forms.Button
        Me.txtOutput5 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtInput7 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label19 = New System.Windows.Forms.Label
        Me.btnCalculate6 = New System.Windows.Forms.Button
        Me.txtOutput6 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtInput10 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtInput9 = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnCalculate7 = New System.Windows.Forms.Button
        Me.txtOutput7 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtInput12 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtInput11 = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnCalculate8 = New System.Windows.Forms.Button
        Me.txtOutput8 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtInput14 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtInput13 = New System.Windows.Forms.TextBox
        Me.btnBack = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(454, 133)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.btnCalculate1)
        Me.TabPage1.Controls.Add(Me.txtOutput1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtInput2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtInput1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(446, 107)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "V1-V2"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(303, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "dB"
        '
        'btnCalculate1
        '
        Me.btnCalculate1.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate1.Name = "btnCalculate1"
        Me.btnCalculate1.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate1.TabIndex = 3
        Me.btnCalculate1.Text = "Calculate"
        Me.btnCalculate1.UseVisualStyleBackColor = True
        '
        'txtOutput1
        '
        Me.txtOutput1.Location = New System.Drawing.Point(329, 24)
        Me.txtOutput1.Name = "txtOutput1"
        Me.txtOutput1.ReadOnly = True
        Me.txtOutput1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput1.TabIndex = 11
        Me.txtOutput1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "V2"
        '
        'txtInput2
        '
        Me.txtInput2.Location = New System.Drawing.Point(191, 24)
        Me.txtInput2.Name = "txtInput2"
        Me.txtInput2.Size = New System.Drawing.Size(100, 20)
        Me.txtInput2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "V1"
        '
        'txtInput1
        '
        Me.txtInput1.Location = New System.Drawing.Point(43, 24)
        Me.txtInput1.Name = "txtInput1"
        Me.txtInput1.Size = New System.Drawing.Size(100, 20)
        Me.txtInput1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.btnCalculate2)
        Me.TabPage2.Controls.Add(Me.txtOutput2)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtInput4)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.txtInput3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(446, 107)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "P1-P2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(303, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "dB"
        '
        'btnCalculate2
        '
        Me.btnCalculate2.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate2.Name = "btnCalculate2"
        Me.btnCalculate2.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate2.TabIndex = 6
        Me.btnCalculate2.Text = "Calculate"
        Me.btnCalculate2.UseVisualStyleBackColor = True
        '
        'txtOutput2
        '
        Me.txtOutput2.Location = New System.Drawing.Point(329, 24)
        Me.txtOutput2.Name = "txtOutput2"
        Me.txtOutput2.ReadOnly = True
        Me.txtOutput2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput2.TabIndex = 18
        Me.txtOutput2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(165, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "P2"
        '
        'txtInput4
        '
        Me.txtInput4.Location = New System.Drawing.Point(191, 24)
        Me.txtInput4.Name = "txtInput4"
        Me.txtInput4.Size = New System.Drawing.Size(100, 20)
        Me.txtInput4.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "P1"
        '
        'txtInput3
        '
        Me.txtInput3.Location = New System.Drawing.Point(43, 24)
        Me.txtInput3.Name = "txtInput3"
        Me.txtInput3.Size = New System.Drawing.Size(100, 20)
        Me.txtInput3.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.txtOutput3)
        Me.TabPage3.Controls.Add(Me.txtInput5)
        Me.TabPage3.Controls.Add(Me.btnCalculate3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(446, 107)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "dBm->P"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(55, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "dBm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(220, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "P(mW)"
        '
        'txtOutput3
        '
        Me.txtOutput3.Location = New System.Drawing.Point(262, 24)
        Me.txtOutput3.Name = "txtOutput3"
        Me.txtOutput3.ReadOnly = True
        Me.txtOutput3.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput3.TabIndex = 22
        Me.txtOutput3.TabStop = False
        '
        'txtInput5
        '
        Me.txtInput5.Location = New System.Drawing.Point(89, 24)
        Me.txtInput5.Name = "txtInput5"
        Me.txtInput5.Size = New System.Drawing.Size(100, 20)
        Me.txtInput5.TabIndex = 7
        '
        'btnCalculate3
        '
        Me.btnCalculate3.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate3.Name = "btnCalculate3"
        Me.btnCalculate3.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate3.TabIndex = 8
        Me.btnCalculate3.Text = "Calculate"
        Me.btnCalculate3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.txtOutput4)
        Me.TabPage4.Controls.Add(Me.txtInput6)
        Me.TabPage4.Controls.Add(Me.btnCalculate4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(446, 107)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "P->dBm"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(44, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "P(mW)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(228, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "dBm"
        '
        'txtOutput4
        '
        Me.txtOutput4.Location = New System.Drawing.Point(262, 24)
        Me.txtOutput4.Name = "txtOutput4"
        Me.txtOutput4.ReadOnly = True
        Me.txtOutput4.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput4.TabIndex = 26
        Me.txtOutput4.TabStop = False
        '
        'txtInput6
        '
        Me.txtInput6.Location = New System.Drawing.Point(89, 24)
        Me.txtInput6.Name = "txtInput6"
        Me.txtInput6.Size = New System.Drawing.Size(100, 20)
        Me.txtInput6.TabIndex = 9
        '
        'btnCalculate4
        '
        Me.btnCalculate4.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate4.Name = "btnCalculate4"
        Me.btnCalculate4.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate4.TabIndex = 10
        Me.btnCalculate4.Text = "Calculate"
        Me.btnCalculate4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtInput8)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.btnCalculate5)
        Me.TabPage5.Controls.Add(Me.txtOutput5)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.txtInput7)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(446, 107)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "dBm->uV"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtInput8
        '
        Me.txtInput8.Location = New System.Drawing.Point(191, 24)
        Me.txtInput8.Name = "txtInput8"
        Me.txtInput8.Size = New System.Drawing.Size(100, 20)
        Me.txtInput8.TabIndex = 12
        Me.txtInput8.Text = "50"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(303, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "uV"
        '
        'btnCalculate5
        '
        Me.btnCalculate5.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate5.Name = "btnCalculate5"
        Me.btnCalculate5.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate5.TabIndex = 13
        Me.btnCalculate5.Text = "Calculate"
        Me.btnCalculate5.UseVisualStyleBackColor = True
        '
        'txtOutput5
        '
        Me.txtOutput5.Location = New System.Drawing.Point(329, 24)
        Me.txtOutput5.Name = "txtOutput5"
        Me.txtOutput5.ReadOnly = True
        Me.txtOutput5.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput5.TabIndex = 25
        Me.txtOutput5.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(151, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Ohms"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "dBm"
        '
        'txtInput7
        '
        Me.txtInput7.Location = New System.Drawing.Point(43, 24)
        Me.txtInput7.Name = "txtInput7"
        Me.txtInput7.Size = New System.Drawing.Size(100, 20)
        Me.txtInput7.TabIndex = 11
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.btnCalculate6)
        Me.TabPage6.Controls.Add(Me.txtOutput6)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Controls.Add(Me.txtInput10)
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.TabPage6.Controls.Add(Me.txtInput9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(446, 107)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "uV->dBm"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(295, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 13)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "dBm"
        '
        'btnCalculate6
        '
        Me.btnCalculate6.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate6.Name = "btnCalculate6"
        Me.btnCalculate6.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate6.TabIndex = 16
        Me.btnCalculate6.Text = "Calculate"
        Me.btnCalculate6.UseVisualStyleBackColor = True
        '
        'txtOutput6
        '
        Me.txtOutput6.Location = New System.Drawing.Point(329, 24)
        Me.txtOutput6.Name = "txtOutput6"
        Me.txtOutput6.ReadOnly = True
        Me.txtOutput6.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput6.TabIndex = 32
        Me.txtOutput6.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(151, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Ohms"
        '
        'txtInput10
        '
        Me.txtInput10.Location = New System.Drawing.Point(191, 24)
        Me.txtInput10.Name = "txtInput10"
        Me.txtInput10.Size = New System.Drawing.Size(100, 20)
        Me.txtInput10.TabIndex = 15
        Me.txtInput10.Text = "50"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "uV"
        '
        'txtInput9
        '
        Me.txtInput9.Location = New System.Drawing.Point(43, 24)
        Me.txtInput9.Name = "txtInput9"
        Me.txtInput9.Size = New System.Drawing.Size(100, 20)
        Me.txtInput9.TabIndex = 14
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.btnCalculate7)
        Me.TabPage7.Controls.Add(Me.txtOutput7)
        Me.TabPage7.Controls.Add(Me.Label8)
        Me.TabPage7.Controls.Add(Me.txtInput12)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.txtInput11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(446, 107)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "P +/- dB"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(309, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "P"
        '
        'btnCalculate7
        '
        Me.btnCalculate7.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate7.Name = "btnCalculate7"
        Me.btnCalculate7.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate7.TabIndex = 19
        Me.btnCalculate7.Text = "Calculate"
        Me.btnCalculate7.UseVisualStyleBackColor = True
        '
        'txtOutput7
        '
        Me.txtOutput7.Location = New System.Drawing.Point(329, 24)
        Me.txtOutput7.Name = "txtOutput7"
        Me.txtOutput7.ReadOnly = True
        Me.txtOutput7.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput7.TabIndex = 18
        Me.txtOutput7.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(165, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "dB"
        '
        'txtInput12
        '
        Me.txtInput12.Location = New System.Drawing.Point(191, 24)
        Me.txtInput12.Name = "txtInput12"
        Me.txtInput12.Size = New System.Drawing.Size(100, 20)
        Me.txtInput12.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "P"
        '
        'txtInput11
        '
        Me.txtInput11.Location = New System.Drawing.Point(43, 24)
        Me.txtInput11.Name = "txtInput11"
        Me.txtInput11.Size = New System.Drawing.Size(100, 20)
        Me.txtInput11.TabIndex = 17
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label10)
        Me.TabPage8.Controls.Add(Me.btnCalculate8)
        Me.TabPage8.Controls.Add(Me.txtOutput8)
        Me.TabPage8.Controls.Add(Me.Label11)
        Me.TabPage8.Controls.Add(Me.txtInput14)
        Me.TabPage8.Controls.Add(Me.Label12)
        Me.TabPage8.Controls.Add(Me.txtInput13)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(446, 107)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "V +/- dB"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(309, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "V"
        '
        'btnCalculate8
        '
        Me.btnCalculate8.Location = New System.Drawing.Point(184, 60)
        Me.btnCalculate8.Name = "btnCalculate8"
        Me.btnCalculate8.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate8.TabIndex = 22
        Me.btnCalculate8.Text = "Calculate"
        Me.btnCalculate8.UseVisualStyleBackColor = True
        '
        'txtOutput8
        '
        Me.txtOutput8.Location = New System.Drawing.Point(329, 24)
        Me.txtOutput8.Name = "txtOutput8"
        Me.txtOutput8.ReadOnly = True
        Me.txtOutput8.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput8.TabIndex = 18
        Me.txtOutput8.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(165, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "dB"
        '
        'txtInput14
        '
        Me.txtInput14.Location = New System.Drawing.Point(191, 24)
        Me.txtInput14.Name = "txtInput14"
        Me.txtInput14.Size = New System.Drawing.Size(100, 20)
        Me.txtInput14.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(23, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "V"
        '
        'txtInput13
        '
        Me.txtInput13.Location = New System.Drawing.Point(43, 24)
        Me.txtInput13.Name = "txtInput13"
        Me.txtInput13.Size = New System.Drawing.Size(100, 20)
        Me.txtInput13.TabIndex = 20
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(200, 163)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 23
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Decibel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 198)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Decibel"
        Me.Text = "Decibel Conversions"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate1 As System.Windows.Forms.Button
    Friend WithEvents txtOutput1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtInput2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtInput1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate2 As System.Windows.Forms.Button
    Friend WithEvents txtOutput2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtInput4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInput3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtOutput3 As System.Windows.Forms.TextBox
    Friend WithEvents txtInput5 As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate3 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtOutput4 As System.Windows.Forms.TextBox
    Friend WithEvents txtInput6 As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate4 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate7 As System.Windows.Forms.Button
    Friend WithEvents txtOutput7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtInput12 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtInput11 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate8 As System.Windows.Forms.Button
    Friend WithEvents txtOutput8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtInput14 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtInput13 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate5 As System.Windows.Forms.Button
    Friend WithEvents txtOutput5 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtInput7 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate6 As System.Windows.Forms.Button
    Friend WithEvents txtOutput6 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtInput10 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtInput9 As System.Windows.Forms.TextBox
    Friend WithEvents txtInput8 As System.Windows.Forms.TextBox
End Class
