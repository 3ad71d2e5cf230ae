<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InductiveReactance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InductiveReactance))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.txtFrequency = New System.Windows.Forms.TextBox()
        Me.txtStartInductance = New System.Windows.Forms.TextBox()
        Me.txtEndInductance = New System.Windows.Forms.TextBox()
        Me.txtInductanceStep = New System.Windows.Forms.TextBox()
        Me.lblFrequency = New System.Windows.Forms.Label()
        Me.lblStartInductance = New System.Windows.Forms.Label()
        Me.lblEndInductance = New System.Windows.Forms.Label()
        Me.lblInductanceStep = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnBack
        '
        resources.ApplyResources(Me.btnBack, "btnBack")
        Me.btnBack.Name = "btnBack"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'txtFrequency
        '
        resources.ApplyResources(Me.txtFrequency, "txtFrequency")
        Me.txtFrequency.Name = "txtFrequency"
        '
        'txtStartInductance
        '
        resources.ApplyResources(Me.txtStartInductance, "txtStartInductance")
        Me.txtStartInductance.Name = "txtStartInductance"
        '
        'txtEndInductance
        '
        resources.ApplyResources(Me.txtEndInductance, "txtEndInductance")
        Me.txtEndInductance.Name = "txtEndInductance"
        '
        'txtInductanceStep
        '
        resources.ApplyResources(Me.txtInductanceStep, "txtInductanceStep")
        Me.txtInductanceStep.Name = "txtInductanceStep"
        '
        'lblFrequency
        '
        resources.ApplyResources(Me.lblFrequency, "lblFrequency")
        Me.lblFrequency.Name = "lblFrequency"
        '
        'lblStartInductance
        '
        resources.ApplyResources(Me.lblStartInductance, "lblStartInductance")
        Me.lblStartInductance.Name = "lblStartInductance"
        '
        'lblEndInductance
        '
        resources.ApplyResources(Me.lblEndInductance, "lblEndInductance")
        Me.lblEndInductance.Name = "lblEndInductance"
        '
        'lblInductanceStep
        '
        resources.ApplyResources(Me.lblInductanceStep, "lblInductanceStep")
        Me.lblInductanceStep.Name = "lblInductanceStep"
        '
        'btnCalculate
        '
        resources.ApplyResources(Me.btnCalculate, "btnCalculate")
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtOutput
        '
        resources.ApplyResources(Me.txtOutput, "txtOutput")
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.TabStop = False
        '
        'InductiveReactance
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblInductanceStep)
        Me.Controls.Add(Me.lblEndInductance)
        Me.Controls.Add(Me.lblStartInductance)
        Me.Controls.Add(Me.lblFrequency)
        Me.Controls.Add(Me.txtInductanceStep)
        Me.Controls.Add(Me.txtEndInductance)
        Me.Controls.Add(Me.txtStartInductance)
        Me.Controls.Add(Me.txtFrequency)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InductiveReactance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtStartInductance As System.Windows.Forms.TextBox
    Friend WithEvents txtEndInductance As System.Windows.Forms.TextBox
    Friend WithEvents txtInductanceStep As System.Windows.Forms.TextBox
    Friend WithEvents lblFrequency As System.Windows.Forms.Label
    Friend WithEvents lblStartInductance As System.Windows.Forms.Label
    Friend WithEvents lblEndInductance As System.Windows.Forms.Label
    Friend WithEvents lblInductanceStep As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
End Class
