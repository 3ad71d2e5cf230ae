<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuForm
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
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.btnCapacitorsInductorsResistors = New System.Windows.Forms.Button()
        Me.btnCoax = New System.Windows.Forms.Button()
        Me.btnDecibel = New System.Windows.Forms.Button()
        Me.btnImpMatch = New System.Windows.Forms.Button()
        Me.btnInductiveReactance = New System.Windows.Forms.Button()
        Me.btnReactanceCapacitance = New System.Windows.Forms.Button()
        Me.btnTXOutput = New System.Windows.Forms.Button()
        Me.btnTankCapacitance = New System.Windows.Forms.Button()
        Me.btnTankInductance = New System.Windows.Forms.Button()
        Me.btnTurnsInductanceAircore = New System.Windows.Forms.Button()
        Me.btnTurnsInductanceTorroid = New System.Windows.Forms.Button()
        Me.btnVarcap = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(12, 12)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(300, 23)
        Me.btnAbout.TabIndex = 0
        Me.btnAbout.Text = "About && Help"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'btnCapacitorsInductorsResistors
        '
        Me.btnCapacitorsInductorsResistors.Location = New System.Drawing.Point(12, 41)
        Me.btnCapacitorsInductorsResistors.Name = "btnCapacitorsInductorsResistors"
        Me.btnCapacitorsInductorsResistors.Size = New System.Drawing.Size(300, 23)
        Me.btnCapacitorsInductorsResistors.TabIndex = 1
        Me.btnCapacitorsInductorsResistors.Text = "Resistors Capacitors Inductors - Series && Parallel"
        Me.btnCapacitorsInductorsResistors.UseVisualStyleBackColor = True
        '
        'btnCoax
        '
        Me.btnCoax.Location = New System.Drawing.Point(12, 70)
        Me.btnCoax.Name = "btnCoax"
        Me.btnCoax.Size = New System.Drawing.Size(300, 23)
        Me.btnCoax.TabIndex = 2
        Me.btnCoax.Text = "Coax Stub Notch && Pass"
        Me.btnCoax.UseVisualStyleBackColor = True
        '
        'btnDecibel
        '
        Me.btnDecibel.Location = New System.Drawing.Point(12, 99)
        Me.btnDecibel.Name = "btnDecibel"
        Me.btnDecibel.Size = New System.Drawing.Size(300, 23)
        Me.btnDecibel.TabIndex = 3
        Me.btnDecibel.Text = "Decibel Conversions"
        Me.btnDecibel.UseVisualStyleBackColor = True
        '
        'btnImpMatch
        '
        Me.btnImpMatch.Location = New System.Drawing.Point(12, 128)
        Me.btnImpMatch.Name = "btnImpMatch"
        Me.btnImpMatch.Size = New System.Drawing.Size(300, 23)
        Me.btnImpMatch.TabIndex = 4
        Me.btnImpMatch.Text = "Impedance Matching"
        Me.btnImpMatch.UseVisualStyleBackColor = True
        '
        'btnInductiveReactance
        '
        Me.btnInductiveReactance.Location = New System.Drawing.Point(12, 157)
        Me.btnInductiveReactance.Name = "btnInductiveReactance"
        Me.btnInductiveReactance.Size = New System.Drawing.Size(300, 23)
        Me.btnInductiveReactance.TabIndex = 5
        Me.btnInductiveReactance.Text = "Inductive Reactance @ Frequency"
        Me.btnInductiveReactance.UseVisualStyleBackColor = True
        '
        'btnReactanceCapacitance
        '
        Me.btnReactanceCapacitance.Location = New System.Drawing.Point(12, 186)
        Me.btnReactanceCapacitance.Name = "btnReactanceCapacitance"
        Me.btnReactanceCapacitance.Size = New System.Drawing.Size(300, 23)
        Me.btnReactanceCapacitance.TabIndex = 6
        Me.btnReactanceCapacitance.Text = "Capacitive Reactance @ Frequency"
        Me.btnReactanceCapacitance.UseVisualStyleBackColor = True
        '
        'btnTXOutput
        '
        Me.btnTXOutput.Location = New System.Drawing.Point(12, 215)
        Me.btnTXOutput.Name = "btnTXOutput"
        Me.btnTXOutput.Size = New System.Drawing.Size(300, 23)
        Me.btnTXOutput.TabIndex = 7
        Me.btnTXOutput.Text = "Transmitter Output Matching"
        Me.btnTXOutput.UseVisualStyleBackColor = True
        '
        'btnTankCapacitance
        '
        Me.btnTankCapacitance.Location = New System.Drawing.Point(12, 244)
        Me.btnTankCapacitance.Name = "btnTankCapacitance"
        Me.btnTankCapacitance.Size = New System.Drawing.Size(300, 23)
        Me.btnTankCapacitance.TabIndex = 8
        Me.btnTankCapacitance.Text = "Resonant Frequency vs Capacitance"
        Me.btnTankCapacitance.UseVisualStyleBackColor = True
        '
        'btnTankInductance
        '
        Me.btnTankInductance.Location = New System.Drawing.Point(12, 273)
        Me.btnTankInductance.Name = "btnTankInductance"
        Me.btnTankInductance.Size = New System.Drawing.Size(300, 23)
        Me.btnTankInductance.TabIndex = 9
        Me.btnTankInductance.Text = "Resonant Frequency vs Inductance"
        Me.btnTankInductance.UseVisualStyleBackColor = True
        '
        'btnTurnsInductanceAircore
        '
        Me.btnTurnsInductanceAircore.Location = New System.Drawing.Point(12, 302)
        Me.btnTurnsInductanceAircore.Name = "btnTurnsInductanceAircore"
        Me.btnTurnsInductanceAircore.Size = New System.Drawing.Size(300, 23)
        Me.btnTurnsInductanceAircore.TabIndex = 10
        Me.btnTurnsInductanceAircore.Text = "Turns to Inductance (Air Core)"
        Me.btnTurnsInductanceAircore.UseVisualStyleBackColor = True
        '
        'btnTurnsInductanceTorroid
        '
        Me.btnTurnsInductanceTorroid.Location = New System.Drawing.Point(12, 331)
        Me.btnTurnsInductanceTorroid.Name = "btnTurnsInductanceTorroid"
        Me.btnTurnsInductanceTorroid.Size = New System.Drawing.Size(300, 23)
        Me.btnTurnsInductanceTorroid.TabIndex = 11
        Me.btnTurnsInductanceTorroid.Text = "Turns to Inductance (Torroid)"
        Me.btnTurnsInductanceTorroid.UseVisualStyleBackColor = True
        '
        'btnVarcap
        '
        Me.btnVarcap.Location = New System.Drawing.Point(12, 360)
        Me.btnVarcap.Name = "btnVarcap"
        Me.btnVarcap.Size = New System.Drawing.Size(300, 23)
        Me.btnVarcap.TabIndex = 12
        Me.btnVarcap.Text = "Variable Capacitor Scaling"
        Me.btnVarcap.UseVisualStyleBackColor = True
        '
        'MainMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 395)
        Me.Controls.Add(Me.btnVarcap)
        Me.Controls.Add(Me.btnTurnsInductanceTorroid)
        Me.Controls.Add(Me.btnTurnsInductanceAircore)
        Me.Controls.Add(Me.btnTankInductance)
        Me.Controls.Add(Me.btnTankCapacitance)
        Me.Controls.Add(Me.btnTXOutput)
        Me.Controls.Add(Me.btnReactanceCapacitance)
        Me.Controls.Add(Me.btnInductiveReactance)
        Me.Controls.Add(Me.btnImpMatch)
        Me.Controls.Add(Me.btnDecibel)
        Me.Controls.Add(Me.btnCoax)
        Me.Controls.Add(Me.btnCapacitorsInductorsResistors)
        Me.Controls.Add(Me.btnAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "MainMenuForm"
        Me.Text = "RF Circuit Assistant"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnCapacitorsInductorsResistors As System.Windows.Forms.Button
    Friend WithEvents btnCoax As System.Windows.Forms.Button
    Friend WithEvents btnDecibel As System.Windows.Forms.Button
    Friend WithEvents btnImpMatch As System.Windows.Forms.Button
    Friend WithEvents btnInductiveReactance As System.Windows.Forms.Button
    Friend WithEvents btnReactanceCapacitance As System.Windows.Forms.Button
    Friend WithEvents btnTXOutput As System.Windows.Forms.Button
    Friend WithEvents btnTankCapacitance As System.Windows.Forms.Button
    Friend WithEvents btnTankInductance As System.Windows.Forms.Button
    Friend WithEvents btnTurnsInductanceAircore As System.Windows.Forms.Button
    Friend WithEvents btnTurnsInductanceTorroid As System.Windows.Forms.Button
    Friend WithEvents btnVarcap As System.Windows.Forms.Button
End Class
