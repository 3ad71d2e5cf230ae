<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImpMatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImpMatch))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblRl = New System.Windows.Forms.Label()
        Me.lblRs = New System.Windows.Forms.Label()
        Me.txtRl = New System.Windows.Forms.TextBox()
        Me.txtRs = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEff = New System.Windows.Forms.Label()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.lblL1R = New System.Windows.Forms.Label()
        Me.lblC2R = New System.Windows.Forms.Label()
        Me.lblC1R = New System.Windows.Forms.Label()
        Me.lblL1 = New System.Windows.Forms.Label()
        Me.lblC2 = New System.Windows.Forms.Label()
        Me.lblC1 = New System.Windows.Forms.Label()
        Me.txtEff = New System.Windows.Forms.TextBox()
        Me.txtBW = New System.Windows.Forms.TextBox()
        Me.txtQ = New System.Windows.Forms.TextBox()
        Me.txtL1R = New System.Windows.Forms.TextBox()
        Me.txtC2R = New System.Windows.Forms.TextBox()
        Me.txtC1R = New System.Windows.Forms.TextBox()
        Me.txtL1 = New System.Windows.Forms.TextBox()
        Me.txtC2 = New System.Windows.Forms.TextBox()
        Me.txtC1 = New System.Windows.Forms.TextBox()
        Me.lblPhaseAngle = New System.Windows.Forms.Label()
        Me.txtPhaseAngle = New System.Windows.Forms.TextBox()
        Me.lblQCoil = New System.Windows.Forms.Label()
        Me.lblFrequency = New System.Windows.Forms.Label()
        Me.lblImpedance = New System.Windows.Forms.Label()
        Me.txtQCoil = New System.Windows.Forms.TextBox()
        Me.txtFrequency = New System.Windows.Forms.TextBox()
        Me.txtR2 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.lblRs2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(255, 345)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 6
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblRl
        '
        Me.lblRl.AutoSize = True
        Me.lblRl.Location = New System.Drawing.Point(240, 255)
        Me.lblRl.Name = "lblRl"
        Me.lblRl.Size = New System.Drawing.Size(53, 13)
        Me.lblRl.TabIndex = 75
        Me.lblRl.Text = "Rl (Ohms)"
        '
        'lblRs
        '
        Me.lblRs.AutoSize = True
        Me.lblRs.Location = New System.Drawing.Point(4, 255)
        Me.lblRs.Name = "lblRs"
        Me.lblRs.Size = New System.Drawing.Size(56, 13)
        Me.lblRs.TabIndex = 74
        Me.lblRs.Text = "Rs (Ohms)"
        '
        'txtRl
        '
        Me.txtRl.Location = New System.Drawing.Point(299, 252)
        Me.txtRl.Name = "txtRl"
        Me.txtRl.ReadOnly = True
        Me.txtRl.Size = New System.Drawing.Size(86, 20)
        Me.txtRl.TabIndex = 73
        Me.txtRl.TabStop = False
        '
        'txtRs
        '
        Me.txtRs.Location = New System.Drawing.Point(66, 252)
        Me.txtRs.Name = "txtRs"
        Me.txtRs.ReadOnly = True
        Me.txtRs.Size = New System.Drawing.Size(88, 20)
        Me.txtRs.TabIndex = 72
        Me.txtRs.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(205, 281)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Bandwidth (MHz)"
        '
        'lblEff
        '
        Me.lblEff.AutoSize = True
        Me.lblEff.Location = New System.Drawing.Point(20, 307)
        Me.lblEff.Name = "lblEff"
        Me.lblEff.Size = New System.Drawing.Size(40, 13)
        Me.lblEff.TabIndex = 69
        Me.lblEff.Text = "Eff. (%)"
        '
        'lblQ
        '
        Me.lblQ.AutoSize = True
        Me.lblQ.Location = New System.Drawing.Point(6, 281)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(54, 13)
        Me.lblQ.TabIndex = 68
        Me.lblQ.Text = "Loaded Q"
        '
        'lblL1R
        '
        Me.lblL1R.AutoSize = True
        Me.lblL1R.Location = New System.Drawing.Point(182, 229)
        Me.lblL1R.Name = "lblL1R"
        Me.lblL1R.Size = New System.Drawing.Size(111, 13)
        Me.lblL1R.TabIndex = 67
        Me.lblL1R.Text = "L1 Reactance (Ohms)"
        '
        'lblC2R
        '
        Me.lblC2R.AutoSize = True
        Me.lblC2R.Location = New System.Drawing.Point(181, 203)
        Me.lblC2R.Name = "lblC2R"
        Me.lblC2R.Size = New System.Drawing.Size(112, 13)
        Me.lblC2R.TabIndex = 66
        Me.lblC2R.Text = "C2 Reactance (Ohms)"
        '
        'lblC1R
        '
        Me.lblC1R.AutoSize = True
        Me.lblC1R.Location = New System.Drawing.Point(181, 177)
        Me.lblC1R.Name = "lblC1R"
        Me.lblC1R.Size = New System.Drawing.Size(112, 13)
        Me.lblC1R.TabIndex = 65
        Me.lblC1R.Text = "C1 Reactance (Ohms)"
        '
        'lblL1
        '
        Me.lblL1.AutoSize = True
        Me.lblL1.Location = New System.Drawing.Point(18, 229)
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Size = New System.Drawing.Size(42, 13)
        Me.lblL1.TabIndex = 64
        Me.lblL1.Text = "L1 (uH)"
        '
        'lblC2
        '
        Me.lblC2.AutoSize = True
        Me.lblC2.Location = New System.Drawing.Point(19, 203)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(41, 13)
        Me.lblC2.TabIndex = 63
        Me.lblC2.Text = "C2 (pF)"
        '
        'lblC1
        '
        Me.lblC1.AutoSize = True
        Me.lblC1.Location = New System.Drawing.Point(19, 177)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(41, 13)
        Me.lblC1.TabIndex = 62
        Me.lblC1.Text = "C1 (pF)"
        '
        'txtEff
        '
        Me.txtEff.Location = New System.Drawing.Point(66, 304)
        Me.txtEff.Name = "txtEff"
        Me.txtEff.ReadOnly = True
        Me.txtEff.Size = New System.Drawing.Size(88, 20)
        Me.txtEff.TabIndex = 60
        Me.txtEff.TabStop = False
        '
        'txtBW
        '
        Me.txtBW.Location = New System.Drawing.Point(299, 278)
        Me.txtBW.Name = "txtBW"
        Me.txtBW.ReadOnly = True
        Me.txtBW.Size = New System.Drawing.Size(86, 20)
        Me.txtBW.TabIndex = 59
        Me.txtBW.TabStop = False
        '
        'txtQ
        '
        Me.txtQ.Location = New System.Drawing.Point(66, 278)
        Me.txtQ.Name = "txtQ"
        Me.txtQ.ReadOnly = True
        Me.txtQ.Size = New System.Drawing.Size(88, 20)
        Me.txtQ.TabIndex = 58
        Me.txtQ.TabStop = False
        '
        'txtL1R
        '
        Me.txtL1R.Location = New System.Drawing.Point(299, 226)
        Me.txtL1R.Name = "txtL1R"
        Me.txtL1R.ReadOnly = True
        Me.txtL1R.Size = New System.Drawing.Size(86, 20)
        Me.txtL1R.TabIndex = 57
        Me.txtL1R.TabStop = False
        '
        'txtC2R
        '
        Me.txtC2R.Location = New System.Drawing.Point(299, 200)
        Me.txtC2R.Name = "txtC2R"
        Me.txtC2R.ReadOnly = True
        Me.txtC2R.Size = New System.Drawing.Size(86, 20)
        Me.txtC2R.TabIndex = 56
        Me.txtC2R.TabStop = False
        '
        'txtC1R
        '
        Me.txtC1R.Location = New System.Drawing.Point(299, 174)
        Me.txtC1R.Name = "txtC1R"
        Me.txtC1R.ReadOnly = True
        Me.txtC1R.Size = New System.Drawing.Size(86, 20)
        Me.txtC1R.TabIndex = 55
        Me.txtC1R.TabStop = False
        '
        'txtL1
        '
        Me.txtL1.Location = New System.Drawing.Point(66, 226)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.ReadOnly = True
        Me.txtL1.Size = New System.Drawing.Size(88, 20)
        Me.txtL1.TabIndex = 54
        Me.txtL1.TabStop = False
        '
        'txtC2
        '
        Me.txtC2.Location = New System.Drawing.Point(66, 200)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.ReadOnly = True
        Me.txtC2.Size = New System.Drawing.Size(88, 20)
        Me.txtC2.TabIndex = 53
        Me.txtC2.TabStop = False
        '
        'txtC1
        '
        Me.txtC1.Location = New System.Drawing.Point(66, 174)
        Me.txtC1.Name = "txtC1"
        Me.txtC1.ReadOnly = True
        Me.txtC1.Size = New System.Drawing.Size(88, 20)
        Me.txtC1.TabIndex = 52
        Me.txtC1.TabStop = False
        '
        'lblPhaseAngle
        '
        Me.lblPhaseAngle.AutoSize = True
        Me.lblPhaseAngle.Location = New System.Drawing.Point(27, 123)
        Me.lblPhaseAngle.Name = "lblPhaseAngle"
        Me.lblPhaseAngle.Size = New System.Drawing.Size(132, 13)
        Me.lblPhaseAngle.TabIndex = 51
        Me.lblPhaseAngle.Text = "Phase Shift [90-180] (Deg)"
        '
        'txtPhaseAngle
        '
        Me.txtPhaseAngle.Location = New System.Drawing.Point(165, 123)
        Me.txtPhaseAngle.Name = "txtPhaseAngle"
        Me.txtPhaseAngle.Size = New System.Drawing.Size(100, 20)
        Me.txtPhaseAngle.TabIndex = 4
        Me.txtPhaseAngle.Text = "90"
        '
        'lblQCoil
        '
        Me.lblQCoil.AutoSize = True
        Me.lblQCoil.Location = New System.Drawing.Point(63, 100)
        Me.lblQCoil.Name = "lblQCoil"
        Me.lblQCoil.Size = New System.Drawing.Size(96, 13)
        Me.lblQCoil.TabIndex = 50
        Me.lblQCoil.Text = "Unloaded Q of Coil"
        '
        'lblFrequency
        '
        Me.lblFrequency.AutoSize = True
        Me.lblFrequency.Location = New System.Drawing.Point(37, 74)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(122, 13)
        Me.lblFrequency.TabIndex = 49
        Me.lblFrequency.Text = "Center Frequency (MHz)"
        '
        'lblImpedance
        '
        Me.lblImpedance.AutoSize = True
        Me.lblImpedance.Location = New System.Drawing.Point(28, 48)
        Me.lblImpedance.Name = "lblImpedance"
        Me.lblImpedance.Size = New System.Drawing.Size(131, 13)
        Me.lblImpedance.TabIndex = 48
        Me.lblImpedance.Text = "Output Resistance (Ohms)"
        '
        'txtQCoil
        '
        Me.txtQCoil.Location = New System.Drawing.Point(165, 97)
        Me.txtQCoil.Name = "txtQCoil"
        Me.txtQCoil.Size = New System.Drawing.Size(100, 20)
        Me.txtQCoil.TabIndex = 3
        Me.txtQCoil.Text = "100"
        '
        'txtFrequency
        '
        Me.txtFrequency.Location = New System.Drawing.Point(165, 71)
        Me.txtFrequency.Name = "txtFrequency"
        Me.txtFrequency.Size = New System.Drawing.Size(100, 20)
        Me.txtFrequency.TabIndex = 2
        '
        'txtR2
        '
        Me.txtR2.Location = New System.Drawing.Point(165, 45)
        Me.txtR2.Name = "txtR2"
        Me.txtR2.Size = New System.Drawing.Size(100, 20)
        Me.txtR2.TabIndex = 1
        Me.txtR2.Text = "50"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(286, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 98)
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(79, 345)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 5
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtR1
        '
        Me.txtR1.Location = New System.Drawing.Point(165, 19)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.Size = New System.Drawing.Size(100, 20)
        Me.txtR1.TabIndex = 0
        '
        'lblRs2
        '
        Me.lblRs2.AutoSize = True
        Me.lblRs2.Location = New System.Drawing.Point(36, 22)
        Me.lblRs2.Name = "lblRs2"
        Me.lblRs2.Size = New System.Drawing.Size(123, 13)
        Me.lblRs2.TabIndex = 78
        Me.lblRs2.Text = "Input Resistance (Ohms)"
        '
        'ImpMatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 377)
        Me.Controls.Add(Me.lblRs2)
        Me.Controls.Add(Me.txtR1)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblRl)
        Me.Controls.Add(Me.lblRs)
        Me.Controls.Add(Me.txtRl)
        Me.Controls.Add(Me.txtRs)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEff)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.lblL1R)
        Me.Controls.Add(Me.lblC2R)
        Me.Controls.Add(Me.lblC1R)
        Me.Controls.Add(Me.lblL1)
        Me.Controls.Add(Me.lblC2)
        Me.Controls.Add(Me.lblC1)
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
        Me.Controls.Add(Me.lblQCoil)
        Me.Controls.Add(Me.lblFrequency)
        Me.Controls.Add(Me.lblImpedance)
        Me.Controls.Add(Me.txtQCoil)
        Me.Controls.Add(Me.txtFrequency)
        Me.Controls.Add(Me.txtR2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImpMatch"
        Me.Text = "Impedance Matching"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblRl As System.Windows.Forms.Label
    Friend WithEvents lblRs As System.Windows.Forms.Label
    Friend WithEvents txtRl As System.Windows.Forms.TextBox
    Friend WithEvents txtRs As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEff As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblL1R As System.Windows.Forms.Label
    Friend WithEvents lblC2R As System.Windows.Forms.Label
    Friend WithEvents lblC1R As System.Windows.Forms.Label
    Friend WithEvents lblL1 As System.Windows.Forms.Label
    Friend WithEvents lblC2 As System.Windows.Forms.Label
    Friend WithEvents lblC1 As System.Windows.Forms.Label
    Friend WithEvents txtEff As System.Windows.Forms.TextBox
    Friend WithEvents txtBW As System.Windows.Forms.TextBox
    Friend WithEvents txtQ As System.Windows.Forms.TextBox
    Friend WithEvents txtL1R As System.Windows.Forms.TextBox
    Friend WithEvents txtC2R As System.Windows.Forms.TextBox
    Friend WithEvents txtC1R As System.Windows.Forms.TextBox
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPhaseAngle As System.Windows.Forms.Label
    Friend WithEvents txtPhaseAngle As System.Windows.Forms.TextBox
    Friend WithEvents lblQCoil As System.Windows.Forms.Label
    Friend WithEvents lblFrequency As System.Windows.Forms.Label
    Friend WithEvents lblImpedance As System.Windows.Forms.Label
    Friend WithEvents txtQCoil As System.Windows.Forms.TextBox
    Friend WithEvents txtFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtR2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRs2 As System.Windows.Forms.Label
End Class
