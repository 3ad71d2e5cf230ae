<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TXOutput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TXOutput))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtPower = New System.Windows.Forms.TextBox()
        Me.txtVoltage = New System.Windows.Forms.TextBox()
        Me.txtImpedance = New System.Windows.Forms.TextBox()
        Me.txtFrequency = New System.Windows.Forms.TextBox()
        Me.txtQCoil = New System.Windows.Forms.TextBox()
        Me.lblPower = New System.Windows.Forms.Label()
        Me.lblVoltage = New System.Windows.Forms.Label()
        Me.lblImpedance = New System.Windows.Forms.Label()
        Me.lblFrequency = New System.Windows.Forms.Label()
        Me.lblQCoil = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtPhaseAngle = New System.Windows.Forms.TextBox()
        Me.lblPhaseAngle = New System.Windows.Forms.Label()
        Me.txtC1 = New System.Windows.Forms.TextBox()
        Me.txtC2 = New System.Windows.Forms.TextBox()
        Me.txtL1 = New System.Windows.Forms.TextBox()
        Me.txtC1R = New System.Windows.Forms.TextBox()
        Me.txtC2R = New System.Windows.Forms.TextBox()
        Me.txtL1R = New System.Windows.Forms.TextBox()
        Me.txtQ = New System.Windows.Forms.TextBox()
        Me.txtBW = New System.Windows.Forms.TextBox()
        Me.txtEff = New System.Windows.Forms.TextBox()
        Me.txtPd = New System.Windows.Forms.TextBox()
        Me.lblC1 = New System.Windows.Forms.Label()
        Me.lblC2 = New System.Windows.Forms.Label()
        Me.lblL1 = New System.Windows.Forms.Label()
        Me.lblC1R = New System.Windows.Forms.Label()
        Me.lblC2R = New System.Windows.Forms.Label()
        Me.lblL1R = New System.Windows.Forms.Label()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.lblEff = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPd = New System.Windows.Forms.Label()
        Me.txtRs = New System.Windows.Forms.TextBox()
        Me.txtRl = New System.Windows.Forms.TextBox()
        Me.lblRs = New System.Windows.Forms.Label()
        Me.lblRl = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(301, 367)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 7
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(301, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 98)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'txtPower
        '
        Me.txtPower.Location = New System.Drawing.Point(180, 8)
        Me.txtPower.Name = "txtPower"
        Me.txtPower.Size = New System.Drawing.Size(100, 20)
        Me.txtPower.TabIndex = 0
        '
        'txtVoltage
        '
        Me.txtVoltage.Location = New System.Drawing.Point(180, 34)
        Me.txtVoltage.Name = "txtVoltage"
        Me.txtVoltage.Size = New System.Drawing.Size(100, 20)
        Me.txtVoltage.TabIndex = 1
        '
        'txtImpedance
        '
        Me.txtImpedance.Location = New System.Drawing.Point(180, 60)
        Me.txtImpedance.Name = "txtImpedance"
        Me.txtImpedance.Size = New System.Drawing.Size(100, 20)
        Me.txtImpedance.TabIndex = 2
        Me.txtImpedance.Text = "50"
        '
        'txtFrequency
        '
        Me.txtFrequency.Location = New System.Drawing.Point(180, 86)
        Me.txtFrequency.Name = "txtFrequency"
        Me.txtFrequency.Size = New System.Drawing.Size(100, 20)
        Me.txtFrequency.TabIndex = 3
        '
        'txtQCoil
        '
        Me.txtQCoil.Location = New System.Drawing.Point(180, 112)
        Me.txtQCoil.Name = "txtQCoil"
        Me.txtQCoil.Size = New System.Drawing.Size(100, 20)
        Me.txtQCoil.TabIndex = 4
        Me.txtQCoil.Text = "100"
        '
        'lblPower
        '
        Me.lblPower.AutoSize = True
        Me.lblPower.Location = New System.Drawing.Point(65, 11)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(109, 13)
        Me.lblPower.TabIndex = 7
        Me.lblPower.Text = "TX Output Power (W)"
        '
        'lblVoltage
        '
        Me.lblVoltage.AutoSize = True
        Me.lblVoltage.Location = New System.Drawing.Point(0, 37)
        Me.lblVoltage.Name = "lblVoltage"
        Me.lblVoltage.Size = New System.Drawing.Size(174, 13)
        Me.lblVoltage.TabIndex = 8
        Me.lblVoltage.Text = "Collector or Plate Voltage Swing (V)"
        '
        'lblImpedance
        '
        Me.lblImpedance.AutoSize = True
        Me.lblImpedance.Location = New System.Drawing.Point(26, 63)
        Me.lblImpedance.Name = "lblImpedance"
        Me.lblImpedance.Size = New System.Drawing.Size(148, 13)
        Me.lblImpedance.TabIndex = 9
        Me.lblImpedance.Text = "TX Output Resistance (Ohms)"
        '
        'lblFrequency
        '
        Me.lblFrequency.AutoSize = True
        Me.lblFrequency.Location = New System.Drawing.Point(35, 89)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(139, 13)
        Me.lblFrequency.TabIndex = 10
        Me.lblFrequency.Text = "TX Center Frequency (MHz)"
        '
        'lblQCoil
        '
        Me.lblQCoil.AutoSize = True
        Me.lblQCoil.Location = New System.Drawing.Point(78, 115)
        Me.lblQCoil.Name = "lblQCoil"
        Me.lblQCoil.Size = New System.Drawing.Size(96, 13)
        Me.lblQCoil.TabIndex = 11
        Me.lblQCoil.Text = "Unloaded Q of Coil"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(68, 367)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtPhaseAngle
        '
        Me.txtPhaseAngle.Location = New System.Drawing.Point(180, 138)
        Me.txtPhaseAngle.Name = "txtPhaseAngle"
        Me.txtPhaseAngle.Size = New System.Drawing.Size(100, 20)
        Me.txtPhaseAngle.TabIndex = 5
        Me.txtPhaseAngle.Text = "90"
        '
        'lblPhaseAngle
        '
        Me.lblPhaseAngle.AutoSize = True
        Me.lblPhaseAngle.Location = New System.Drawing.Point(42, 141)
        Me.lblPhaseAngle.Name = "lblPhaseAngle"
        Me.lblPhaseAngle.Size = New System.Drawing.Size(132, 13)
        Me.lblPhaseAngle.TabIndex = 14
        Me.lblPhaseAngle.Text = "Phase Shift [90-180] (Deg)"
        '
        'txtC1
        '
        Me.txtC1.Location = New System.Drawing.Point(81, 189)
        Me.txtC1.Name = "txtC1"
        Me.txtC1.ReadOnly = True
        Me.txtC1.Size = New System.Drawing.Size(88, 20)
        Me.txtC1.TabIndex = 15
        Me.txtC1.TabStop = False
        '
        'txtC2
        '
        Me.txtC2.Location = New System.Drawing.Point(81, 215)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.ReadOnly = True
        Me.txtC2.Size = New System.Drawing.Size(88, 20)
        Me.txtC2.TabIndex = 16
        Me.txtC2.TabStop = False
        '
        'txtL1
        '
        Me.txtL1.Location = New System.Drawing.Point(81, 241)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.ReadOnly = True
        Me.txtL1.Size = New System.Drawing.Size(88, 20)
        Me.txtL1.TabIndex = 17
        Me.txtL1.TabStop = False
        '
        'txtC1R
        '
        Me.txtC1R.Location = New System.Drawing.Point(314, 189)
        Me.txtC1R.Name = "txtC1R"
        Me.txtC1R.ReadOnly = True
        Me.txtC1R.Size = New System.Drawing.Size(86, 20)
        Me.txtC1R.TabIndex = 18
        Me.txtC1R.TabStop = False
        '
        'txtC2R
        '
        Me.txtC2R.Location = New System.Drawing.Point(314, 215)
        Me.txtC2R.Name = "txtC2R"
        Me.txtC2R.ReadOnly = True
        Me.txtC2R.Size = New System.Drawing.Size(86, 20)
        Me.txtC2R.TabIndex = 19
        Me.txtC2R.TabStop = False
        '
        'txtL1R
        '
        Me.txtL1R.Location = New System.Drawing.Point(314, 241)
        Me.txtL1R.Name = "txtL1R"
        Me.txtL1R.ReadOnly = True
        Me.txtL1R.Size = New System.Drawing.Size(86, 20)
        Me.txtL1R.TabIndex = 20
        Me.txtL1R.TabStop = False
        '
        'txtQ
        '
        Me.txtQ.Location = New System.Drawing.Point(81, 293)
        Me.txtQ.Name = "txtQ"
        Me.txtQ.ReadOnly = True
        Me.txtQ.Size = New System.Drawing.Size(88, 20)
        Me.txtQ.TabIndex = 21
        Me.txtQ.TabStop = False
        '
        'txtBW
        '
        Me.txtBW.Location = New System.Drawing.Point(314, 293)
        Me.txtBW.Name = "txtBW"
        Me.txtBW.ReadOnly = True
        Me.txtBW.Size = New System.Drawing.Size(86, 20)
        Me.txtBW.TabIndex = 22
        Me.txtBW.TabStop = False
        '
        'txtEff
        '
        Me.txtEff.Location = New System.Drawing.Point(81, 319)
        Me.txtEff.Name = "txtEff"
        Me.txtEff.ReadOnly = True
        Me.txtEff.Size = New System.Drawing.Size(88, 20)
        Me.txtEff.TabIndex = 23
        Me.txtEff.TabStop = False
        '
        'txtPd
        '
        Me.txtPd.Location = New System.Drawing.Point(314, 319)
        Me.txtPd.Name = "txtPd"
        Me.txtPd.ReadOnly = True
        Me.txtPd.Size = New System.Drawing.Size(86, 20)
        Me.txtPd.TabIndex = 24
        Me.txtPd.TabStop = False
        '
        'lblC1
        '
        Me.lblC1.AutoSize = True
        Me.lblC1.Location = New System.Drawing.Point(34, 192)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(41, 13)
        Me.lblC1.TabIndex = 25
        Me.lblC1.Text = "C1 (pF)"
        '
        'lblC2
        '
        Me.lblC2.AutoSize = True
        Me.lblC2.Location = New System.Drawing.Point(34, 218)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(41, 13)
        Me.lblC2.TabIndex = 26
        Me.lblC2.Text = "C2 (pF)"
        '
        'lblL1
        '
        Me.lblL1.AutoSize = True
        Me.lblL1.Location = New System.Drawing.Point(33, 244)
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Size = New System.Drawing.Size(42, 13)
        Me.lblL1.TabIndex = 27
        Me.lblL1.Text = "L1 (uH)"
        '
        'lblC1R
        '
        Me.lblC1R.AutoSize = True
        Me.lblC1R.Location = New System.Drawing.Point(196, 192)
        Me.lblC1R.Name = "lblC1R"
        Me.lblC1R.Size = New System.Drawing.Size(112, 13)
        Me.lblC1R.TabIndex = 28
        Me.lblC1R.Text = "C1 Reactance (Ohms)"
        '
        'lblC2R
        '
        Me.lblC2R.AutoSize = True
        Me.lblC2R.Location = New System.Drawing.Point(196, 218)
        Me.lblC2R.Name = "lblC2R"
        Me.lblC2R.Size = New System.Drawing.Size(112, 13)
        Me.lblC2R.TabIndex = 29
        Me.lblC2R.Text = "C2 Reactance (Ohms)"
        '
        'lblL1R
        '
        Me.lblL1R.AutoSize = True
        Me.lblL1R.Location = New System.Drawing.Point(197, 244)
        Me.lblL1R.Name = "lblL1R"
        Me.lblL1R.Size = New System.Drawing.Size(111, 13)
        Me.lblL1R.TabIndex = 30
        Me.lblL1R.Text = "L1 Reactance (Ohms)"
        '
        'lblQ
        '
        Me.lblQ.AutoSize = True
        Me.lblQ.Location = New System.Drawing.Point(21, 296)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(54, 13)
        Me.lblQ.TabIndex = 31
        Me.lblQ.Text = "Loaded Q"
        '
        'lblEff
        '
        Me.lblEff.AutoSize = True
        Me.lblEff.Location = New System.Drawing.Point(35, 322)
        Me.lblEff.Name = "lblEff"
        Me.lblEff.Size = New System.Drawing.Size(40, 13)
        Me.lblEff.TabIndex = 32
        Me.lblEff.Text = "Eff. (%)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(220, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Bandwidth (MHz)"
        '
        'lblPd
        '
        Me.lblPd.AutoSize = True
        Me.lblPd.Location = New System.Drawing.Point(197, 322)
        Me.lblPd.Name = "lblPd"
        Me.lblPd.Size = New System.Drawing.Size(111, 13)
        Me.lblPd.TabIndex = 34
        Me.lblPd.Text = "Power Lost in Coil (W)"
        '
        'txtRs
        '
        Me.txtRs.Location = New System.Drawing.Point(81, 267)
        Me.txtRs.Name = "txtRs"
        Me.txtRs.ReadOnly = True
        Me.txtRs.Size = New System.Drawing.Size(88, 20)
        Me.txtRs.TabIndex = 35
        Me.txtRs.TabStop = False
        '
        'txtRl
        '
        Me.txtRl.Location = New System.Drawing.Point(314, 267)
        Me.txtRl.Name = "txtRl"
        Me.txtRl.ReadOnly = True
        Me.txtRl.Size = New System.Drawing.Size(86, 20)
        Me.txtRl.TabIndex = 36
        Me.txtRl.TabStop = False
        '
        'lblRs
        '
        Me.lblRs.AutoSize = True
        Me.lblRs.Location = New System.Drawing.Point(19, 270)
        Me.lblRs.Name = "lblRs"
        Me.lblRs.Size = New System.Drawing.Size(56, 13)
        Me.lblRs.TabIndex = 37
        Me.lblRs.Text = "Rs (Ohms)"
        '
        'lblRl
        '
        Me.lblRl.AutoSize = True
        Me.lblRl.Location = New System.Drawing.Point(255, 270)
        Me.lblRl.Name = "lblRl"
        Me.lblRl.Size = New System.Drawing.Size(53, 13)
        Me.lblRl.TabIndex = 38
        Me.lblRl.Text = "Rl (Ohms)"
        '
        'TXOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 402)
        Me.Controls.Add(Me.lblRl)
        Me.Controls.Add(Me.lblRs)
        Me.Controls.Add(Me.txtRl)
        Me.Controls.Add(Me.txtRs)
        Me.Controls.Add(Me.lblPd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEff)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.lblL1R)
        Me.Controls.Add(Me.lblC2R)
        Me.Controls.Add(Me.lblC1R)
        Me.Controls.Add(Me.lblL1)
        Me.Controls.Add(Me.lblC2)
        Me.Controls.Add(Me.lblC1)
        Me.Controls.Add(Me.txtPd)
        Me.Controls.Add(Me.txtEff)
        Me.Controls.Add(Me.txtBW)
        Me.Controls.Add(Me.txtQ)
        Me.Controls.Add(Me.txtL1R)
        Me.Controls.Add(Me.txtC2R)
        Me.Controls.Add(Me.txtC1R)
        Me.Controls.Add(Me.txtL1)
        Me.Controls.Add(Me.txtC2)
        Me.Controls.Add(Me.txtC1)
        Me.Controls.Add(Me.lblPhaseAngle)
        Me.Controls.Add(Me.txtPhaseAngle)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblQCoil)
        Me.Controls.Add(Me.lblFrequency)
        Me.Controls.Add(Me.lblImpedance)
        Me.Controls.Add(Me.lblVoltage)
        Me.Controls.Add(Me.lblPower)
        Me.Controls.Add(Me.txtQCoil)
        Me.Controls.Add(Me.txtFrequency)
        Me.Controls.Add(Me.txtImpedance)
        Me.Controls.Add(Me.txtVoltage)
        Me.Controls.Add(Me.txtPower)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TXOutput"
        Me.Text = "Transmitter Output Matching"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtPower As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltage As System.Windows.Forms.TextBox
    Friend WithEvents txtImpedance As System.Windows.Forms.TextBox
    Friend WithEvents txtFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtQCoil As System.Windows.Forms.TextBox
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents lblVoltage As System.Windows.Forms.Label
    Friend WithEvents lblImpedance As System.Windows.Forms.Label
    Friend WithEvents lblFrequency As System.Windows.Forms.Label
    Friend WithEvents lblQCoil As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtPhaseAngle As System.Windows.Forms.TextBox
    Friend WithEvents lblPhaseAngle As System.Windows.Forms.Label
    Friend WithEvents txtC1 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1R As System.Windows.Forms.TextBox
    Friend WithEvents txtC2R As System.Windows.Forms.TextBox
    Friend WithEvents txtL1R As System.Windows.Forms.TextBox
    Friend WithEvents txtQ As System.Windows.Forms.TextBox
    Friend WithEvents txtBW As System.Windows.Forms.TextBox
    Friend WithEvents txtEff As System.Windows.Forms.TextBox
    Friend WithEvents txtPd As System.Windows.Forms.TextBox
    Friend WithEvents lblC1 As System.Windows.Forms.Label
    Friend WithEvents lblC2 As System.Windows.Forms.Label
    Friend WithEvents lblL1 As System.Windows.Forms.Label
    Friend WithEvents lblC1R As System.Windows.Forms.Label
    Friend WithEvents lblC2R As System.Windows.Forms.Label
    Friend WithEvents lblL1R As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblEff As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPd As System.Windows.Forms.Label
    Friend WithEvents txtRs As System.Windows.Forms.TextBox
    Friend WithEvents txtRl As System.Windows.Forms.TextBox
    Friend WithEvents lblRs As System.Windows.Forms.Label
    Friend WithEvents lblRl As System.Windows.Forms.Label
End Class
