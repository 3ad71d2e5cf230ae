<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TurnsInductanceTorroid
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
        Me.txtALValue = New System.Windows.Forms.TextBox()
        Me.lblALValue = New System.Windows.Forms.Label()
        Me.txtTurns = New System.Windows.Forms.TextBox()
        Me.lblTurns = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(265, 33)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'txtALValue
        '
        Me.txtALValue.Location = New System.Drawing.Point(113, 6)
        Me.txtALValue.Name = "txtALValue"
        Me.txtALValue.Size = New System.Drawing.Size(100, 20)
        Me.txtALValue.TabIndex = 0
        '
        'lblALValue
        '
        Me.lblALValue.AutoSize = True
        Me.lblALValue.Location = New System.Drawing.Point(9, 9)
        Me.lblALValue.Name = "lblALValue"
        Me.lblALValue.Size = New System.Drawing.Size(92, 13)
        Me.lblALValue.TabIndex = 3
        Me.lblALValue.Text = "Al Value (uH/100)"
        '
        'txtTurns
        '
        Me.txtTurns.Location = New System.Drawing.Point(113, 32)
        Me.txtTurns.Name = "txtTurns"
        Me.txtTurns.Size = New System.Drawing.Size(100, 20)
        Me.txtTurns.TabIndex = 1
        '
        'lblTurns
        '
        Me.lblTurns.AutoSize = True
        Me.lblTurns.Location = New System.Drawing.Point(9, 35)
        Me.lblTurns.Name = "lblTurns"
        Me.lblTurns.Size = New System.Drawing.Size(44, 13)
        Me.lblTurns.TabIndex = 5
        Me.lblTurns.Text = "# Turns"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(265, 4)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 2
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(12, 86)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Size = New System.Drawing.Size(328, 266)
        Me.txtOutput.TabIndex = 9
        Me.txtOutput.TabStop = False
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(9, 70)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(285, 13)
        Me.lblNotes.TabIndex = 10
        Me.lblNotes.Text = "Assumes that turns are evenly spaced and in a single layer."
        '
        'TurnsInductanceTorroid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 364)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblTurns)
        Me.Controls.Add(Me.txtTurns)
        Me.Controls.Add(Me.lblALValue)
        Me.Controls.Add(Me.txtALValue)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TurnsInductanceTorroid"
        Me.Text = "Turns to Inductance (Torroid)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtALValue As System.Windows.Forms.TextBox
    Friend WithEvents lblALValue As System.Windows.Forms.Label
    Friend WithEvents txtTurns As System.Windows.Forms.TextBox
    Friend WithEvents lblTurns As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label

End Class
