<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Coax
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
        Me.txtFrequency = New System.Windows.Forms.TextBox()
        Me.txtVelocityFactor = New System.Windows.Forms.TextBox()
        Me.lblFrequency = New System.Windows.Forms.Label()
        Me.lblVelocityFactor = New System.Windows.Forms.Label()
        Me.txtStubLength = New System.Windows.Forms.TextBox()
        Me.lblStubLength = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtFrequency
        '
        Me.txtFrequency.Location = New System.Drawing.Point(118, 6)
        Me.txtFrequency.Name = "txtFrequency"
        Me.txtFrequency.Size = New System.Drawing.Size(100, 20)
        Me.txtFrequency.TabIndex = 0
        '
        'txtVelocityFactor
        '
        Me.txtVelocityFactor.Location = New System.Drawing.Point(118, 32)
        Me.txtVelocityFactor.Name = "txtVelocityFactor"
        Me.txtVelocityFactor.Size = New System.Drawing.Size(100, 20)
        Me.txtVelocityFactor.TabIndex = 1
        '
        'lblFrequency
        '
        Me.lblFrequency.AutoSize = True
        Me.lblFrequency.Location = New System.Drawing.Point(12, 9)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(88, 13)
        Me.lblFrequency.TabIndex = 2
        Me.lblFrequency.Text = "Frequency (MHz)"
        '
        'lblVelocityFactor
        '
        Me.lblVelocityFactor.AutoSize = True
        Me.lblVelocityFactor.Location = New System.Drawing.Point(12, 35)
        Me.lblVelocityFactor.Name = "lblVelocityFactor"
        Me.lblVelocityFactor.Size = New System.Drawing.Size(77, 13)
        Me.lblVelocityFactor.TabIndex = 3
        Me.lblVelocityFactor.Text = "Velocity Factor"
        '
        'txtStubLength
        '
        Me.txtStubLength.Location = New System.Drawing.Point(118, 58)
        Me.txtStubLength.Name = "txtStubLength"
        Me.txtStubLength.ReadOnly = True
        Me.txtStubLength.Size = New System.Drawing.Size(100, 20)
        Me.txtStubLength.TabIndex = 4
        Me.txtStubLength.TabStop = False
        '
        'lblStubLength
        '
        Me.lblStubLength.AutoSize = True
        Me.lblStubLength.Location = New System.Drawing.Point(12, 61)
        Me.lblStubLength.Name = "lblStubLength"
        Me.lblStubLength.Size = New System.Drawing.Size(88, 13)
        Me.lblStubLength.TabIndex = 5
        Me.lblStubLength.Text = "Stub Length (cm)"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(12, 122)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 2
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(160, 122)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(13, 96)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(214, 13)
        Me.lblNote.TabIndex = 8
        Me.lblNote.Text = "Open Stub = Notch      Shorted Stub = Pass"
        '
        'Coax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(247, 157)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblStubLength)
        Me.Controls.Add(Me.txtStubLength)
        Me.Controls.Add(Me.lblVelocityFactor)
        Me.Controls.Add(Me.lblFrequency)
        Me.Controls.Add(Me.txtVelocityFactor)
        Me.Controls.Add(Me.txtFrequency)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Coax"
        Me.Text = "Coax Stub Notch & Pass"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtVelocityFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblFrequency As System.Windows.Forms.Label
    Friend WithEvents lblVelocityFactor As System.Windows.Forms.Label
    Friend WithEvents txtStubLength As System.Windows.Forms.TextBox
    Friend WithEvents lblStubLength As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
End Class
