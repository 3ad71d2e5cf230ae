<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TurnsInductanceAircore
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
        Me.txtCoilDiameter = New System.Windows.Forms.TextBox()
        Me.lblCoilDiameter = New System.Windows.Forms.Label()
        Me.txtWireWidth = New System.Windows.Forms.TextBox()
        Me.lblWireWidth = New System.Windows.Forms.Label()
        Me.txtTurns = New System.Windows.Forms.TextBox()
        Me.lblTurns = New System.Windows.Forms.Label()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(265, 33)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'txtCoilDiameter
        '
        Me.txtCoilDiameter.Location = New System.Drawing.Point(112, 6)
        Me.txtCoilDiameter.Name = "txtCoilDiameter"
        Me.txtCoilDiameter.Size = New System.Drawing.Size(100, 20)
        Me.txtCoilDiameter.TabIndex = 0
        '
        'lblCoilDiameter
        '
        Me.lblCoilDiameter.AutoSize = True
        Me.lblCoilDiameter.Location = New System.Drawing.Point(12, 9)
        Me.lblCoilDiameter.Name = "lblCoilDiameter"
        Me.lblCoilDiameter.Size = New System.Drawing.Size(94, 13)
        Me.lblCoilDiameter.TabIndex = 2
        Me.lblCoilDiameter.Text = "Coil Diameter (mm)"
        '
        'txtWireWidth
        '
        Me.txtWireWidth.Location = New System.Drawing.Point(112, 32)
        Me.txtWireWidth.Name = "txtWireWidth"
        Me.txtWireWidth.Size = New System.Drawing.Size(100, 20)
        Me.txtWireWidth.TabIndex = 1
        '
        'lblWireWidth
        '
        Me.lblWireWidth.AutoSize = True
        Me.lblWireWidth.Location = New System.Drawing.Point(12, 35)
        Me.lblWireWidth.Name = "lblWireWidth"
        Me.lblWireWidth.Size = New System.Drawing.Size(85, 13)
        Me.lblWireWidth.TabIndex = 4
        Me.lblWireWidth.Text = "Wire Width (mm)"
        '
        'txtTurns
        '
        Me.txtTurns.Location = New System.Drawing.Point(112, 58)
        Me.txtTurns.Name = "txtTurns"
        Me.txtTurns.Size = New System.Drawing.Size(100, 20)
        Me.txtTurns.TabIndex = 2
        '
        'lblTurns
        '
        Me.lblTurns.AutoSize = True
        Me.lblTurns.Location = New System.Drawing.Point(12, 61)
        Me.lblTurns.Name = "lblTurns"
        Me.lblTurns.Size = New System.Drawing.Size(44, 13)
        Me.lblTurns.TabIndex = 6
        Me.lblTurns.Text = "# Turns"
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(12, 97)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Size = New System.Drawing.Size(328, 255)
        Me.txtOutput.TabIndex = 7
        Me.txtOutput.TabStop = False
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(265, 4)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 3
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(9, 81)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(255, 13)
        Me.lblNotes.TabIndex = 9
        Me.lblNotes.Text = "Assumes that turns are close wound in a single layer."
        '
        'TurnsInductanceAircore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 364)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.lblTurns)
        Me.Controls.Add(Me.txtTurns)
        Me.Controls.Add(Me.lblWireWidth)
        Me.Controls.Add(Me.txtWireWidth)
        Me.Controls.Add(Me.lblCoilDiameter)
        Me.Controls.Add(Me.txtCoilDiameter)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TurnsInductanceAircore"
        Me.Text = "Turns to Inductance (Air Core)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtCoilDiameter As System.Windows.Forms.TextBox
    Friend WithEvents lblCoilDiameter As System.Windows.Forms.Label
    Friend WithEvents txtWireWidth As System.Windows.Forms.TextBox
    Friend WithEvents lblWireWidth As System.Windows.Forms.Label
    Friend WithEvents txtTurns As System.Windows.Forms.TextBox
    Friend WithEvents lblTurns As System.Windows.Forms.Label
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblNotes As System.Windows.Forms.Label
End Class
