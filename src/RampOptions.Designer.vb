<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RampOptions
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
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.GroupBoxRampShape = New System.Windows.Forms.GroupBox
        Me.OptionSineWave = New System.Windows.Forms.RadioButton
        Me.OptionCubeRoot = New System.Windows.Forms.RadioButton
        Me.OptionHalfQuadratic = New System.Windows.Forms.RadioButton
        Me.OptionInvertedQuadratic = New System.Windows.Forms.RadioButton
        Me.OptionInvertedHalfQuadratic = New System.Windows.Forms.RadioButton
        Me.OptionReciprocal = New System.Windows.Forms.RadioButton
        Me.OptionExponential = New System.Windows.Forms.RadioButton
        Me.OptionSine = New System.Windows.Forms.RadioButton
        Me.OptionQuartic = New System.Windows.Forms.RadioButton
        Me.OptionCubic = New System.Windows.Forms.RadioButton
        Me.OptionQuadratic = New System.Windows.Forms.RadioButton
        Me.OptionLinear = New System.Windows.Forms.RadioButton
        Me.GroupBoxRampOptions = New System.Windows.Forms.GroupBox
        Me.LabelIntercept = New System.Windows.Forms.Label
        Me.NumericUpDownIntercept = New System.Windows.Forms.NumericUpDown
        Me.LabelSteepness = New System.Windows.Forms.Label
        Me.NumericUpDownSteepness = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxRampShape.SuspendLayout()
        Me.GroupBoxRampOptions.SuspendLayout()
        CType(Me.NumericUpDownIntercept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSteepness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(188, 222)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(79, 25)
        Me.ButtonOK.TabIndex = 20
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(288, 222)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(79, 24)
        Me.ButtonCancel.TabIndex = 21
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'GroupBoxRampShape
        '
        Me.GroupBoxRampShape.Controls.Add(Me.OptionSineWave)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionCubeRoot)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionHalfQuadratic)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionInvertedQuadratic)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionInvertedHalfQuadratic)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionReciprocal)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionExponential)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionSine)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionQuartic)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionCubic)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionQuadratic)
        Me.GroupBoxRampShape.Controls.Add(Me.OptionLinear)
        Me.GroupBoxRampShape.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxRampShape.Name = "GroupBoxRampShape"
        Me.GroupBoxRampShape.Size = New System.Drawing.Size(320, 190)
        Me.GroupBoxRampShape.TabIndex = 2
        Me.GroupBoxRampShape.TabStop = False
        Me.GroupBoxRampShape.Text = "Ramp Shape"
        '
        'OptionSineWave
        '
        Me.OptionSineWave.AutoSize = True
        Me.OptionSineWave.Location = New System.Drawing.Point(152, 147)
        Me.OptionSineWave.Name = "OptionSineWave"
        Me.OptionSineWave.Size = New System.Drawing.Size(78, 17)
        Me.OptionSineWave.TabIndex = 14
        Me.OptionSineWave.Tag = "12"
        Me.OptionSineWave.Text = "Sine Wave"
        Me.OptionSineWave.UseVisualStyleBackColor = True
        '
        'OptionCubeRoot
        '
        Me.OptionCubeRoot.AutoSize = True
        Me.OptionCubeRoot.Location = New System.Drawing.Point(152, 124)
        Me.OptionCubeRoot.Name = "OptionCubeRoot"
        Me.OptionCubeRoot.Size = New System.Drawing.Size(76, 17)
        Me.OptionCubeRoot.TabIndex = 13
        Me.OptionCubeRoot.Tag = "11"
        Me.OptionCubeRoot.Text = "Cube Root"
        Me.OptionCubeRoot.UseVisualStyleBackColor = True
        '
        'OptionHalfQuadratic
        '
        Me.OptionHalfQuadratic.AutoSize = True
        Me.OptionHalfQuadratic.Location = New System.Drawing.Point(152, 101)
        Me.OptionHalfQuadratic.Name = "OptionHalfQuadratic"
        Me.OptionHalfQuadratic.Size = New System.Drawing.Size(93, 17)
        Me.OptionHalfQuadratic.TabIndex = 12
        Me.OptionHalfQuadratic.Tag = "10"
        Me.OptionHalfQuadratic.Text = "Half Quadratic"
        Me.OptionHalfQuadratic.UseVisualStyleBackColor = True
        '
        'OptionInvertedQuadratic
        '
        Me.OptionInvertedQuadratic.AutoSize = True
        Me.OptionInvertedQuadratic.Location = New System.Drawing.Point(152, 78)
        Me.OptionInvertedQuadratic.Name = "OptionInvertedQuadratic"
        Me.OptionInvertedQuadratic.Size = New System.Drawing.Size(113, 17)
        Me.OptionInvertedQuadratic.TabIndex = 11
        Me.OptionInvertedQuadratic.Tag = "9"
        Me.OptionInvertedQuadratic.Text = "Inverted Quadratic"
        Me.OptionInvertedQuadratic.UseVisualStyleBackColor = True
        '
        'OptionInvertedHalfQuadratic
        '
        Me.OptionInvertedHalfQuadratic.AutoSize = True
        Me.OptionInvertedHalfQuadratic.Location = New System.Drawing.Point(152, 55)
        Me.OptionInvertedHalfQuadratic.Name = "OptionInvertedHalfQuadratic"
        Me.OptionInvertedHalfQuadratic.Size = New System.Drawing.Size(135, 17)
        Me.OptionInvertedHalfQuadratic.TabIndex = 10
        Me.OptionInvertedHalfQuadratic.Tag = "8"
        Me.OptionInvertedHalfQuadratic.Text = "Inverted Half Quadratic"
        Me.OptionInvertedHalfQuadratic.UseVisualStyleBackColor = True
        '
        'OptionReciprocal
        '
        Me.OptionReciprocal.AutoSize = True
        Me.OptionReciprocal.Location = New System.Drawing.Point(152, 32)
        Me.OptionReciprocal.Name = "OptionReciprocal"
        Me.OptionReciprocal.Size = New System.Drawing.Size(76, 17)
        Me.OptionReciprocal.TabIndex = 9
        Me.OptionReciprocal.Tag = "7"
        Me.OptionReciprocal.Text = "Reciprocal"
        Me.OptionReciprocal.UseVisualStyleBackColor = True
        '
        'OptionExponential
        '
        Me.OptionExponential.AutoSize = True
        Me.OptionExponential.Location = New System.Drawing.Point(15, 147)
        Me.OptionExponential.Name = "OptionExponential"
        Me.OptionExponential.Size = New System.Drawing.Size(80, 17)
        Me.OptionExponential.TabIndex = 8
        Me.OptionExponential.Tag = "6"
        Me.OptionExponential.Text = "Exponential"
        Me.OptionExponential.UseVisualStyleBackColor = True
        '
        'OptionSine
        '
        Me.OptionSine.AutoSize = True
        Me.OptionSine.Location = New System.Drawing.Point(15, 124)
        Me.OptionSine.Name = "OptionSine"
        Me.OptionSine.Size = New System.Drawing.Size(46, 17)
        Me.OptionSine.TabIndex = 7
        Me.OptionSine.Tag = "5"
        Me.OptionSine.Text = "Sine"
        Me.OptionSine.UseVisualStyleBackColor = True
        '
        'OptionQuartic
        '
        Me.OptionQuartic.AutoSize = True
        Me.OptionQuartic.Location = New System.Drawing.Point(15, 101)
        Me.OptionQuartic.Name = "OptionQuartic"
        Me.OptionQuartic.Size = New System.Drawing.Size(59, 17)
        Me.OptionQuartic.TabIndex = 6
        Me.OptionQuartic.Tag = "4"
        Me.OptionQuartic.Text = "Quartic"
        Me.OptionQuartic.UseVisualStyleBackColor = True
        '
        'OptionCubic
        '
        Me.OptionCubic.AutoSize = True
        Me.OptionCubic.Location = New System.Drawing.Point(15, 78)
        Me.OptionCubic.Name = "OptionCubic"
        Me.OptionCubic.Size = New System.Drawing.Size(52, 17)
        Me.OptionCubic.TabIndex = 5
        Me.OptionCubic.Tag = "3"
        Me.OptionCubic.Text = "Cubic"
        Me.OptionCubic.UseVisualStyleBackColor = True
        '
        'OptionQuadratic
        '
        Me.OptionQuadratic.AutoSize = True
        Me.OptionQuadratic.Location = New System.Drawing.Point(15, 55)
        Me.OptionQuadratic.Name = "OptionQuadratic"
        Me.OptionQuadratic.Size = New System.Drawing.Size(71, 17)
        Me.OptionQuadratic.TabIndex = 4
        Me.OptionQuadratic.Tag = "2"
        Me.OptionQuadratic.Text = "Quadratic"
        Me.OptionQuadratic.UseVisualStyleBackColor = True
        '
        'OptionLinear
        '
        Me.OptionLinear.AutoSize = True
        Me.OptionLinear.Location = New System.Drawing.Point(15, 32)
        Me.OptionLinear.Name = "OptionLinear"
        Me.OptionLinear.Size = New System.Drawing.Size(54, 17)
        Me.OptionLinear.TabIndex = 3
        Me.OptionLinear.Tag = "1"
        Me.OptionLinear.Text = "Linear"
        Me.OptionLinear.UseVisualStyleBackColor = True
        '
        'GroupBoxRampOptions
        '
        Me.GroupBoxRampOptions.Controls.Add(Me.LabelIntercept)
        Me.GroupBoxRampOptions.Controls.Add(Me.NumericUpDownIntercept)
        Me.GroupBoxRampOptions.Controls.Add(Me.LabelSteepness)
        Me.GroupBoxRampOptions.Controls.Add(Me.NumericUpDownSteepness)
        Me.GroupBoxRampOptions.Location = New System.Drawing.Point(347, 12)
        Me.GroupBoxRampOptions.Name = "GroupBoxRampOptions"
        Me.GroupBoxRampOptions.Size = New System.Drawing.Size(194, 190)
        Me.GroupBoxRampOptions.TabIndex = 15
        Me.GroupBoxRampOptions.TabStop = False
        Me.GroupBoxRampOptions.Text = "Ramp Options"
        '
        'LabelIntercept
        '
        Me.LabelIntercept.AutoSize = True
        Me.LabelIntercept.Location = New System.Drawing.Point(18, 62)
        Me.LabelIntercept.Name = "LabelIntercept"
        Me.LabelIntercept.Size = New System.Drawing.Size(79, 13)
        Me.LabelIntercept.TabIndex = 18
        Me.LabelIntercept.Text = "Y-Intercept (m):"
        '
        'NumericUpDownIntercept
        '
        Me.NumericUpDownIntercept.DecimalPlaces = 2
        Me.NumericUpDownIntercept.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownIntercept.Location = New System.Drawing.Point(112, 60)
        Me.NumericUpDownIntercept.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownIntercept.Name = "NumericUpDownIntercept"
        Me.NumericUpDownIntercept.Size = New System.Drawing.Size(67, 20)
        Me.NumericUpDownIntercept.TabIndex = 19
        '
        'LabelSteepness
        '
        Me.LabelSteepness.AutoSize = True
        Me.LabelSteepness.Location = New System.Drawing.Point(18, 36)
        Me.LabelSteepness.Name = "LabelSteepness"
        Me.LabelSteepness.Size = New System.Drawing.Size(60, 13)
        Me.LabelSteepness.TabIndex = 16
        Me.LabelSteepness.Text = "Steepness:"
        '
        'NumericUpDownSteepness
        '
        Me.NumericUpDownSteepness.DecimalPlaces = 2
        Me.NumericUpDownSteepness.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownSteepness.Location = New System.Drawing.Point(112, 34)
        Me.NumericUpDownSteepness.Name = "NumericUpDownSteepness"
        Me.NumericUpDownSteepness.Size = New System.Drawing.Size(67, 20)
        Me.NumericUpDownSteepness.TabIndex = 17
        '
        'RampOptions
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(557, 259)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBoxRampOptions)
        Me.Controls.Add(Me.GroupBoxRampShape)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RampOptions"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select a ramp for the simulation"
        Me.GroupBoxRampShape.ResumeLayout(False)
        Me.GroupBoxRampShape.PerformLayout()
        Me.GroupBoxRampOptions.ResumeLayout(False)
        Me.GroupBoxRampOptions.PerformLayout()
        CType(Me.NumericUpDownIntercept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSteepness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBoxRampShape As System.Windows.Forms.GroupBox
    Friend WithEvents OptionLinear As System.Windows.Forms.RadioButton
    Friend WithEvents OptionSineWave As System.Windows.Forms.RadioButton
    Friend WithEvents OptionCubeRoot As System.Windows.Forms.RadioButton
    Friend WithEvents OptionHalfQuadratic As System.Windows.Forms.RadioButton
    Friend WithEvents OptionInvertedQuadratic As System.Windows.Forms.RadioButton
    Friend WithEvents OptionInvertedHalfQuadratic As System.Windows.Forms.RadioButton
    Friend WithEvents OptionReciprocal As System.Windows.Forms.RadioButton
    Friend WithEvents OptionExponential As System.Windows.Forms.RadioButton
    Friend WithEvents OptionSine As System.Windows.Forms.RadioButton
    Friend WithEvents OptionQuartic As System.Windows.Forms.RadioButton
    Friend WithEvents OptionCubic As System.Windows.Forms.RadioButton
    Friend WithEvents OptionQuadratic As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxRampOptions As System.Windows.Forms.GroupBox
    Friend WithEvents LabelIntercept As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownIntercept As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSteepness As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSteepness As System.Windows.Forms.NumericUpDown
End Class
