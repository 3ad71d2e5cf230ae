<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CapacitorsInductorsResistors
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnClear1 = New System.Windows.Forms.Button()
        Me.txtOutput1 = New System.Windows.Forms.TextBox()
        Me.btnParallel1 = New System.Windows.Forms.Button()
        Me.btnSeries1 = New System.Windows.Forms.Button()
        Me.txtInput1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnClear2 = New System.Windows.Forms.Button()
        Me.txtOutput2 = New System.Windows.Forms.TextBox()
        Me.btnParallel2 = New System.Windows.Forms.Button()
        Me.btnSeries2 = New System.Windows.Forms.Button()
        Me.txtInput2 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClear3 = New System.Windows.Forms.Button()
        Me.txtOutput3 = New System.Windows.Forms.TextBox()
        Me.btnParallel3 = New System.Windows.Forms.Button()
        Me.btnSeries3 = New System.Windows.Forms.Button()
        Me.txtInput3 = New System.Windows.Forms.TextBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(422, 164)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.btnClear1)
        Me.TabPage1.Controls.Add(Me.txtOutput1)
        Me.TabPage1.Controls.Add(Me.btnParallel1)
        Me.TabPage1.Controls.Add(Me.btnSeries1)
        Me.TabPage1.Controls.Add(Me.txtInput1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(414, 138)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Resistors"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(340, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Total"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(38, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Input"
        '
        'btnClear1
        '
        Me.btnClear1.Location = New System.Drawing.Point(169, 82)
        Me.btnClear1.Name = "btnClear1"
        Me.btnClear1.Size = New System.Drawing.Size(75, 23)
        Me.btnClear1.TabIndex = 3
        Me.btnClear1.Text = "Clear"
        Me.btnClear1.UseVisualStyleBackColor = True
        '
        'txtOutput1
        '
        Me.txtOutput1.Location = New System.Drawing.Point(304, 39)
        Me.txtOutput1.Name = "txtOutput1"
        Me.txtOutput1.ReadOnly = True
        Me.txtOutput1.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput1.TabIndex = 3
        Me.txtOutput1.TabStop = False
        '
        'btnParallel1
        '
        Me.btnParallel1.Location = New System.Drawing.Point(215, 36)
        Me.btnParallel1.Name = "btnParallel1"
        Me.btnParallel1.Size = New System.Drawing.Size(83, 23)
        Me.btnParallel1.TabIndex = 2
        Me.btnParallel1.Text = "Add in Parallel"
        Me.btnParallel1.UseVisualStyleBackColor = True
        '
        'btnSeries1
        '
        Me.btnSeries1.Location = New System.Drawing.Point(112, 36)
        Me.btnSeries1.Name = "btnSeries1"
        Me.btnSeries1.Size = New System.Drawing.Size(97, 23)
        Me.btnSeries1.TabIndex = 1
        Me.btnSeries1.Text = "Add in Series"
        Me.btnSeries1.UseVisualStyleBackColor = True
        '
        'txtInput1
        '
        Me.txtInput1.Location = New System.Drawing.Point(6, 38)
        Me.txtInput1.Name = "txtInput1"
        Me.txtInput1.Size = New System.Drawing.Size(100, 20)
        Me.txtInput1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.btnClear2)
        Me.TabPage2.Controls.Add(Me.txtOutput2)
        Me.TabPage2.Controls.Add(Me.btnParallel2)
        Me.TabPage2.Controls.Add(Me.btnSeries2)
        Me.TabPage2.Controls.Add(Me.txtInput2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(414, 138)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Capacitors"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(340, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Total"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Input"
        '
        'btnClear2
        '
        Me.btnClear2.Location = New System.Drawing.Point(169, 82)
        Me.btnClear2.Name = "btnClear2"
        Me.btnClear2.Size = New System.Drawing.Size(75, 23)
        Me.btnClear2.TabIndex = 7
        Me.btnClear2.Text = "Clear"
        Me.btnClear2.UseVisualStyleBackColor = True
        '
        'txtOutput2
        '
        Me.txtOutput2.Location = New System.Drawing.Point(304, 39)
        Me.txtOutput2.Name = "txtOutput2"
        Me.txtOutput2.ReadOnly = True
        Me.txtOutput2.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput2.TabIndex = 8
        Me.txtOutput2.TabStop = False
        '
        'btnParallel2
        '
        Me.btnParallel2.Location = New System.Drawing.Point(215, 36)
        Me.btnParallel2.Name = "btnParallel2"
        Me.btnParallel2.Size = New System.Drawing.Size(83, 23)
        Me.btnParallel2.TabIndex = 6
        Me.btnParallel2.Text = "Add in Parallel"
        Me.btnParallel2.UseVisualStyleBackColor = True
        '
        'btnSeries2
        '
        Me.btnSeries2.Location = New System.Drawing.Point(112, 36)
        Me.btnSeries2.Name = "btnSeries2"
        Me.btnSeries2.Size = New System.Drawing.Size(97, 23)
        Me.btnSeries2.TabIndex = 5
        Me.btnSeries2.Text = "Add in Series"
        Me.btnSeries2.UseVisualStyleBackColor = True
        '
        'txtInput2
        '
        Me.txtInput2.Location = New System.Drawing.Point(6, 38)
        Me.txtInput2.Name = "txtInput2"
        Me.txtInput2.Size = New System.Drawing.Size(100, 20)
        Me.txtInput2.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.btnClear3)
        Me.TabPage3.Controls.Add(Me.txtOutput3)
        Me.TabPage3.Controls.Add(Me.btnParallel3)
        Me.TabPage3.Controls.Add(Me.btnSeries3)
        Me.TabPage3.Controls.Add(Me.txtInput3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(414, 138)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Inductors"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(340, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Input"
        '
        'btnClear3
        '
        Me.btnClear3.Location = New System.Drawing.Point(169, 82)
        Me.btnClear3.Name = "btnClear3"
        Me.btnClear3.Size = New System.Drawing.Size(75, 23)
        Me.btnClear3.TabIndex = 11
        Me.btnClear3.Text = "Clear"
        Me.btnClear3.UseVisualStyleBackColor = True
        '
        'txtOutput3
        '
        Me.txtOutput3.Location = New System.Drawing.Point(304, 39)
        Me.txtOutput3.Name = "txtOutput3"
        Me.txtOutput3.ReadOnly = True
        Me.txtOutput3.Size = New System.Drawing.Size(100, 20)
        Me.txtOutput3.TabIndex = 8
        Me.txtOutput3.TabStop = False
        '
        'btnParallel3
        '
        Me.btnParallel3.Location = New System.Drawing.Point(215, 36)
        Me.btnParallel3.Name = "btnParallel3"
        Me.btnParallel3.Size = New System.Drawing.Size(83, 23)
        Me.btnParallel3.TabIndex = 10
        Me.btnParallel3.Text = "Add in Parallel"
        Me.btnParallel3.UseVisualStyleBackColor = True
        '
        'btnSeries3
        '
        Me.btnSeries3.Location = New System.Drawing.Point(112, 36)
        Me.btnSeries3.Name = "btnSeries3"
        Me.btnSeries3.Size = New System.Drawing.Size(97, 23)
        Me.btnSeries3.TabIndex = 9
        Me.btnSeries3.Text = "Add in Series"
        Me.btnSeries3.UseVisualStyleBackColor = True
        '
        'txtInput3
        '
        Me.txtInput3.Location = New System.Drawing.Point(6, 38)
        Me.txtInput3.Name = "txtInput3"
        Me.txtInput3.Size = New System.Drawing.Size(100, 20)
        Me.txtInput3.TabIndex = 8
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(185, 192)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 12
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'CapacitorsInductorsResistors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 225)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CapacitorsInductorsResistors"
        Me.Text = "Resistors Capacitors Inductors - Series & Parallel"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtInput1 As System.Windows.Forms.TextBox
    Friend WithEvents btnClear1 As System.Windows.Forms.Button
    Friend WithEvents txtOutput1 As System.Windows.Forms.TextBox
    Friend WithEvents btnParallel1 As System.Windows.Forms.Button
    Friend WithEvents btnSeries1 As System.Windows.Forms.Button
    Friend WithEvents btnClear2 As System.Windows.Forms.Button
    Friend WithEvents txtOutput2 As System.Windows.Forms.TextBox
    Friend WithEvents btnParallel2 As System.Windows.Forms.Button
    Friend WithEvents btnSeries2 As System.Windows.Forms.Button
    Friend WithEvents txtInput2 As System.Windows.Forms.TextBox
    Friend WithEvents btnClear3 As System.Windows.Forms.Button
    Friend WithEvents txtOutput3 As System.Windows.Forms.TextBox
    Friend WithEvents btnParallel3 As System.Windows.Forms.Button
    Friend WithEvents btnSeries3 As System.Windows.Forms.Button
    Friend WithEvents txtInput3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
