<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TankInductance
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
        Me.btnBack = New System.Windows.Forms.Button()
        Me.txtCapacitance = New System.Windows.Forms.TextBox()
        Me.txtStartInductance = New System.Windows.Forms.TextBox()
        Me.txtEndInductance = New System.Windows.Forms.TextBox()
        Me.txtInductanceStep = New System.Windows.Forms.TextBox()
        Me.lblCapacitance = New System.Windows.Forms.Label()
        Me.lblStartInductance = New System.Windows.Forms.Label()
        Me.lblEndInductance = New System.Windows.Forms.Label()
        Me.lblInductanceStep = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(265, 33)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'txtCapacitance
        '
        Me.txtCapacitance.Location = New System.Drawing.Point(127, 8)
        Me.txtCapacitance.Name = "txtCapacitance"
        Me.txtCapacitance.Size = New System.Drawing.Size(100, 20)
        Me.txtCapacitance.TabIndex = 0
        '
        'txtStartInductance
        '
        Me.txtStartInductance.Location = New System.Drawing.Point(127, 34)
        Me.txtStartInductance.Name = "txtStartInductance"
        Me.txtStartInductance.Size = New System.Drawing.Size(100, 20)
        Me.txtStartInductance.TabIndex = 1
        '
        'txtEndInductance
        '
        Me.txtEndInductance.Location = New System.Drawing.Point(127, 60)
        Me.txtEndInductance.Name = "txtEndInductance"
        Me.txtEndInductance.Size = New System.Drawing.Size(100, 20)
        Me.txtEndInductance.TabIndex = 2
        '
        'txtInductanceStep
        '
        Me.txtInductanceStep.Location = New System.Drawing.Point(127, 86)
        Me.txtInductanceStep.Name = "txtInductanceStep"
        Me.txtInductanceStep.Size = New System.Drawing.Size(100, 20)
        Me.txtInductanceStep.TabIndex = 3
        '
        'lblCapacitance
        '
        Me.lblCapacitance.AutoSize = True
        Me.lblCapacitance.Location = New System.Drawing.Point(12, 11)
        Me.lblCapacitance.Name = "lblCapacitance"
        Me.lblCapacitance.Size = New System.Drawing.Size(88, 13)
        Me.lblCapacitance.TabIndex = 5
        Me.lblCapacitance.Text = "Capacitance (pF)"
        '
        'lblStartInductance
        '
        Me.lblStartInductance.AutoSize = True
        Me.lblStartInductance.Location = New System.Drawing.Point(12, 37)
        Me.lblStartInductance.Name = "lblStartInductance"
        Me.lblStartInductance.Size = New System.Drawing.Size(109, 13)
        Me.lblStartInductance.TabIndex = 6
        Me.lblStartInductance.Text = "Start Inductance (uH)"
        '
        'lblEndInductance
        '
        Me.lblEndInductance.AutoSize = True
        Me.lblEndInductance.Location = New System.Drawing.Point(12, 63)
        Me.lblEndInductance.Name = "lblEndInductance"
        Me.lblEndInductance.Size = New System.Drawing.Size(106, 13)
        Me.lblEndInductance.TabIndex = 7
        Me.lblEndInductance.Text = "End Inductance (uH)"
        '
        'lblInductanceStep
        '
        Me.lblInductanceStep.AutoSize = True
        Me.lblInductanceStep.Location = New System.Drawing.Point(12, 89)
        Me.lblInductanceStep.Name = "lblInductanceStep"
        Me.lblInductanceStep.Size = New System.Drawing.Size(109, 13)
        Me.lblInductanceStep.TabIndex = 8
        Me.lblInductanceStep.Text = "Inductance Step (uH)"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(265, 4)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(12, 112)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Size = New System.Drawing.Size(328, 240)
        Me.txtOutput.TabIndex = 10
        Me.txtOutput.TabStop = False
        '
        'TankInductance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 364)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblInductanceStep)
        Me.Controls.Add(Me.lblEndInductance)
        Me.Controls.Add(Me.lblStartInductance)
        Me.Controls.Add(Me.lblCapacitance)
        Me.Controls.Add(Me.txtInductanceStep)
        Me.Controls.Add(Me.txtEndInductance)
        Me.Controls.Add(Me.txtStartInductance)
        Me.Controls.Add(Me.txtCapacitance)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TankInductance"
        Me.Text = "Resonant Frequency vs Inductance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtCapacitance As System.Windows.Forms.TextBox
    Friend WithEvents txtStartInductance As System.Windows.Forms.TextBox
    Friend WithEvents txtEndInductance As System.Windows.Forms.TextBox
    Friend WithEvents txtInductanceStep As System.Windows.Forms.TextBox
    Friend WithEvents lblCapacitance As System.Windows.Forms.Label
    Friend WithEvents lblStartInductance As System.Windows.Forms.Label
    Friend WithEvents lblEndInductance As System.Windows.Forms.Label
    Friend WithEvents lblInductanceStep As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
End Class
