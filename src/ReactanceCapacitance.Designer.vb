<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReactanceCapacitance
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
        Me.txtFrequency = New System.Windows.Forms.TextBox()
        Me.txtStartCapacitance = New System.Windows.Forms.TextBox()
        Me.txtEndCapacitance = New System.Windows.Forms.TextBox()
        Me.txtCapacitanceStep = New System.Windows.Forms.TextBox()
        Me.lblFrequency = New System.Windows.Forms.Label()
        Me.lblStartCapacitance = New System.Windows.Forms.Label()
        Me.lblEndCapacitance = New System.Windows.Forms.Label()
        Me.lblCapacitanceStep = New System.Windows.Forms.Label()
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
        'txtFrequency
        '
        Me.txtFrequency.Location = New System.Drawing.Point(138, 7)
        Me.txtFrequency.Name = "txtFrequency"
        Me.txtFrequency.Size = New System.Drawing.Size(100, 20)
        Me.txtFrequency.TabIndex = 0
        '
        'txtStartCapacitance
        '
        Me.txtStartCapacitance.Location = New System.Drawing.Point(138, 33)
        Me.txtStartCapacitance.Name = "txtStartCapacitance"
        Me.txtStartCapacitance.Size = New System.Drawing.Size(100, 20)
        Me.txtStartCapacitance.TabIndex = 1
        '
        'txtEndCapacitance
        '
        Me.txtEndCapacitance.Location = New System.Drawing.Point(138, 59)
        Me.txtEndCapacitance.Name = "txtEndCapacitance"
        Me.txtEndCapacitance.Size = New System.Drawing.Size(100, 20)
        Me.txtEndCapacitance.TabIndex = 2
        '
        'txtCapacitanceStep
        '
        Me.txtCapacitanceStep.Location = New System.Drawing.Point(138, 85)
        Me.txtCapacitanceStep.Name = "txtCapacitanceStep"
        Me.txtCapacitanceStep.Size = New System.Drawing.Size(100, 20)
        Me.txtCapacitanceStep.TabIndex = 3
        '
        'lblFrequency
        '
        Me.lblFrequency.AutoSize = True
        Me.lblFrequency.Location = New System.Drawing.Point(15, 10)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(88, 13)
        Me.lblFrequency.TabIndex = 5
        Me.lblFrequency.Text = "Frequency (MHz)"
        '
        'lblStartCapacitance
        '
        Me.lblStartCapacitance.AutoSize = True
        Me.lblStartCapacitance.Location = New System.Drawing.Point(15, 36)
        Me.lblStartCapacitance.Name = "lblStartCapacitance"
        Me.lblStartCapacitance.Size = New System.Drawing.Size(113, 13)
        Me.lblStartCapacitance.TabIndex = 6
        Me.lblStartCapacitance.Text = "Start Capacitance (pF)"
        '
        'lblEndCapacitance
        '
        Me.lblEndCapacitance.AutoSize = True
        Me.lblEndCapacitance.Location = New System.Drawing.Point(15, 62)
        Me.lblEndCapacitance.Name = "lblEndCapacitance"
        Me.lblEndCapacitance.Size = New System.Drawing.Size(110, 13)
        Me.lblEndCapacitance.TabIndex = 7
        Me.lblEndCapacitance.Text = "End Capacitance (pF)"
        '
        'lblCapacitanceStep
        '
        Me.lblCapacitanceStep.AutoSize = True
        Me.lblCapacitanceStep.Location = New System.Drawing.Point(15, 88)
        Me.lblCapacitanceStep.Name = "lblCapacitanceStep"
        Me.lblCapacitanceStep.Size = New System.Drawing.Size(113, 13)
        Me.lblCapacitanceStep.TabIndex = 8
        Me.lblCapacitanceStep.Text = "Capacitance Step (pF)"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(265, 5)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(12, 111)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Size = New System.Drawing.Size(328, 241)
        Me.txtOutput.TabIndex = 10
        Me.txtOutput.TabStop = False
        '
        'ReactanceCapacitance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 364)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblCapacitanceStep)
        Me.Controls.Add(Me.lblEndCapacitance)
        Me.Controls.Add(Me.lblStartCapacitance)
        Me.Controls.Add(Me.lblFrequency)
        Me.Controls.Add(Me.txtCapacitanceStep)
        Me.Controls.Add(Me.txtEndCapacitance)
        Me.Controls.Add(Me.txtStartCapacitance)
        Me.Controls.Add(Me.txtFrequency)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReactanceCapacitance"
        Me.Text = "Capacitive Reactance @ Frequency"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtStartCapacitance As System.Windows.Forms.TextBox
    Friend WithEvents txtEndCapacitance As System.Windows.Forms.TextBox
    Friend WithEvents txtCapacitanceStep As System.Windows.Forms.TextBox
    Friend WithEvents lblFrequency As System.Windows.Forms.Label
    Friend WithEvents lblStartCapacitance As System.Windows.Forms.Label
    Friend WithEvents lblEndCapacitance As System.Windows.Forms.Label
    Friend WithEvents lblCapacitanceStep As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
End Class
