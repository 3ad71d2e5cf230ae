<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Varcap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Varcap))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.txtY = New System.Windows.Forms.TextBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.txtSeries = New System.Windows.Forms.TextBox()
        Me.txtParallel = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblCs = New System.Windows.Forms.Label()
        Me.lblCp = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(165, 229)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(44, 229)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(140, 11)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(100, 20)
        Me.txtA.TabIndex = 0
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(140, 37)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(100, 20)
        Me.txtB.TabIndex = 1
        '
        'txtX
        '
        Me.txtX.Location = New System.Drawing.Point(140, 77)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(100, 20)
        Me.txtX.TabIndex = 2
        '
        'txtY
        '
        Me.txtY.Location = New System.Drawing.Point(140, 103)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(100, 20)
        Me.txtY.TabIndex = 3
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(21, 14)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(113, 13)
        Me.lblA.TabIndex = 6
        Me.lblA.Text = "Start Capacitance (pF)"
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Location = New System.Drawing.Point(24, 40)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(110, 13)
        Me.lblB.TabIndex = 7
        Me.lblB.Text = "End Capacitance (pF)"
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Location = New System.Drawing.Point(58, 80)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(75, 13)
        Me.lblX.TabIndex = 8
        Me.lblX.Text = "Cvar Start (pF)"
        '
        'lblY
        '
        Me.lblY.AutoSize = True
        Me.lblY.Location = New System.Drawing.Point(61, 103)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(72, 13)
        Me.lblY.TabIndex = 9
        Me.lblY.Text = "Cvar End (pF)"
        '
        'txtSeries
        '
        Me.txtSeries.Location = New System.Drawing.Point(153, 140)
        Me.txtSeries.Name = "txtSeries"
        Me.txtSeries.ReadOnly = True
        Me.txtSeries.Size = New System.Drawing.Size(100, 20)
        Me.txtSeries.TabIndex = 10
        Me.txtSeries.TabStop = False
        '
        'txtParallel
        '
        Me.txtParallel.Location = New System.Drawing.Point(153, 166)
        Me.txtParallel.Name = "txtParallel"
        Me.txtParallel.ReadOnly = True
        Me.txtParallel.Size = New System.Drawing.Size(100, 20)
        Me.txtParallel.TabIndex = 11
        Me.txtParallel.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.caps
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 130)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 93)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'lblCs
        '
        Me.lblCs.AutoSize = True
        Me.lblCs.Location = New System.Drawing.Point(107, 143)
        Me.lblCs.Name = "lblCs"
        Me.lblCs.Size = New System.Drawing.Size(40, 13)
        Me.lblCs.TabIndex = 13
        Me.lblCs.Text = "Cs (pF)"
        '
        'lblCp
        '
        Me.lblCp.AutoSize = True
        Me.lblCp.Location = New System.Drawing.Point(107, 169)
        Me.lblCp.Name = "lblCp"
        Me.lblCp.Size = New System.Drawing.Size(41, 13)
        Me.lblCp.TabIndex = 14
        Me.lblCp.Text = "Cp (pF)"
        '
        'Varcap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 264)
        Me.Controls.Add(Me.lblCp)
        Me.Controls.Add(Me.lblCs)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtParallel)
        Me.Controls.Add(Me.txtSeries)
        Me.Controls.Add(Me.lblY)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Varcap"
        Me.Text = "Variable Capacitor Scaling"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents txtY As System.Windows.Forms.TextBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblY As System.Windows.Forms.Label
    Friend WithEvents txtSeries As System.Windows.Forms.TextBox
    Friend WithEvents txtParallel As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCs As System.Windows.Forms.Label
    Friend WithEvents lblCp As System.Windows.Forms.Label
End Class
