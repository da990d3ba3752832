<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.PictureBoxGraph = New System.Windows.Forms.PictureBox()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.LabelY = New System.Windows.Forms.Label()
        Me.LabelX = New System.Windows.Forms.Label()
        Me.LabelFriction = New System.Windows.Forms.Label()
        Me.LabelEquivalent = New System.Windows.Forms.Label()
        Me.LabelPE = New System.Windows.Forms.Label()
        Me.LabelKE = New System.Windows.Forms.Label()
        Me.LabelKE0 = New System.Windows.Forms.Label()
        Me.LabelYOrigin = New System.Windows.Forms.Label()
        Me.LabelXOrigin = New System.Windows.Forms.Label()
        Me.LabelYaxis = New System.Windows.Forms.Label()
        Me.LabelXaxis = New System.Windows.Forms.Label()
        Me.LabelMu = New System.Windows.Forms.Label()
        Me.LabelY0 = New System.Windows.Forms.Label()
        Me.LabelTime = New System.Windows.Forms.Label()
        Me.Labelg = New System.Windows.Forms.Label()
        Me.LabelMass = New System.Windows.Forms.Label()
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.LabelX0 = New System.Windows.Forms.Label()
        Me.LabelV0 = New System.Windows.Forms.Label()
        Me.LabelInitialX = New System.Windows.Forms.Label()
        Me.UpDownV0 = New System.Windows.Forms.NumericUpDown()
        Me.UpDownX0 = New System.Windows.Forms.NumericUpDown()
        Me.UpDownMu = New System.Windows.Forms.NumericUpDown()
        Me.LabelMassCaption = New System.Windows.Forms.Label()
        Me.LabelgCaption = New System.Windows.Forms.Label()
        Me.UpDowndt = New System.Windows.Forms.NumericUpDown()
        Me.Labeldt = New System.Windows.Forms.Label()
        CType(Me.PictureBoxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownV0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownX0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownMu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDowndt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxGraph
        '
        Me.PictureBoxGraph.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBoxGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBoxGraph.Location = New System.Drawing.Point(42, 18)
        Me.PictureBoxGraph.Name = "PictureBoxGraph"
        Me.PictureBoxGraph.Size = New System.Drawing.Size(1201, 620)
        Me.PictureBoxGraph.TabIndex = 0
        Me.PictureBoxGraph.TabStop = False
        '
        'ButtonStart
        '
        Me.ButtonStart.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonStart.Location = New System.Drawing.Point(399, 666)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(154, 28)
        Me.ButtonStart.TabIndex = 1
        Me.ButtonStart.Text = "Start Simulation"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'ButtonStop
        '
        Me.ButtonStop.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonStop.Location = New System.Drawing.Point(568, 666)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(154, 28)
        Me.ButtonStop.TabIndex = 2
        Me.ButtonStop.Text = "Stop Simulation"
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        Me.ButtonReset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonReset.Location = New System.Drawing.Point(737, 666)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(154, 28)
        Me.ButtonReset.TabIndex = 3
        Me.ButtonReset.Text = "Choose A Different Ramp"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'LabelY
        '
        Me.LabelY.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelY.Location = New System.Drawing.Point(1167, 30)
        Me.LabelY.Name = "LabelY"
        Me.LabelY.Size = New System.Drawing.Size(65, 21)
        Me.LabelY.TabIndex = 14
        Me.LabelY.Text = "Y:"
        Me.LabelY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelX
        '
        Me.LabelX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX.Location = New System.Drawing.Point(1102, 30)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(65, 21)
        Me.LabelX.TabIndex = 13
        Me.LabelX.Text = "X:"
        Me.LabelX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFriction
        '
        Me.LabelFriction.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFriction.Location = New System.Drawing.Point(1012, 119)
        Me.LabelFriction.Name = "LabelFriction"
        Me.LabelFriction.Size = New System.Drawing.Size(220, 23)
        Me.LabelFriction.TabIndex = 18
        Me.LabelFriction.Text = "Work done against Friction:"
        Me.LabelFriction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEquivalent
        '
        Me.LabelEquivalent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEquivalent.Location = New System.Drawing.Point(883, 151)
        Me.LabelEquivalent.Name = "LabelEquivalent"
        Me.LabelEquivalent.Size = New System.Drawing.Size(349, 41)
        Me.LabelEquivalent.TabIndex = 19
        Me.LabelEquivalent.Text = "Work done travelling along equivalent straight line ramp (shown in brown) with sam" & _
            "e coefficient of friction:"
        Me.LabelEquivalent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPE
        '
        Me.LabelPE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPE.Location = New System.Drawing.Point(1012, 96)
        Me.LabelPE.Name = "LabelPE"
        Me.LabelPE.Size = New System.Drawing.Size(220, 23)
        Me.LabelPE.TabIndex = 17
        Me.LabelPE.Text = "Change in Gravitational PE:"
        Me.LabelPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKE
        '
        Me.LabelKE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKE.Location = New System.Drawing.Point(1012, 74)
        Me.LabelKE.Name = "LabelKE"
        Me.LabelKE.Size = New System.Drawing.Size(220, 23)
        Me.LabelKE.TabIndex = 16
        Me.LabelKE.Text = "Kinetic Energy:"
        Me.LabelKE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKE0
        '
        Me.LabelKE0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKE0.Location = New System.Drawing.Point(1012, 51)
        Me.LabelKE0.Name = "LabelKE0"
        Me.LabelKE0.Size = New System.Drawing.Size(220, 23)
        Me.LabelKE0.TabIndex = 15
        Me.LabelKE0.Text = "Initial Kinetic Energy:"
        Me.LabelKE0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelYOrigin
        '
        Me.LabelYOrigin.AutoSize = True
        Me.LabelYOrigin.BackColor = System.Drawing.Color.Transparent
        Me.LabelYOrigin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYOrigin.Location = New System.Drawing.Point(10, 629)
        Me.LabelYOrigin.Name = "LabelYOrigin"
        Me.LabelYOrigin.Size = New System.Drawing.Size(28, 14)
        Me.LabelYOrigin.TabIndex = 22
        Me.LabelYOrigin.Text = "0.00"
        '
        'LabelXOrigin
        '
        Me.LabelXOrigin.AutoSize = True
        Me.LabelXOrigin.BackColor = System.Drawing.Color.Transparent
        Me.LabelXOrigin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXOrigin.Location = New System.Drawing.Point(32, 643)
        Me.LabelXOrigin.Name = "LabelXOrigin"
        Me.LabelXOrigin.Size = New System.Drawing.Size(28, 14)
        Me.LabelXOrigin.TabIndex = 23
        Me.LabelXOrigin.Text = "0.00"
        '
        'LabelYaxis
        '
        Me.LabelYaxis.AutoSize = True
        Me.LabelYaxis.BackColor = System.Drawing.Color.Transparent
        Me.LabelYaxis.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYaxis.Location = New System.Drawing.Point(6, 13)
        Me.LabelYaxis.Name = "LabelYaxis"
        Me.LabelYaxis.Size = New System.Drawing.Size(34, 15)
        Me.LabelYaxis.TabIndex = 20
        Me.LabelYaxis.Text = "Y / m"
        '
        'LabelXaxis
        '
        Me.LabelXaxis.AutoSize = True
        Me.LabelXaxis.BackColor = System.Drawing.Color.Transparent
        Me.LabelXaxis.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXaxis.Location = New System.Drawing.Point(1222, 642)
        Me.LabelXaxis.Name = "LabelXaxis"
        Me.LabelXaxis.Size = New System.Drawing.Size(35, 15)
        Me.LabelXaxis.TabIndex = 25
        Me.LabelXaxis.Text = "X / m"
        '
        'LabelMu
        '
        Me.LabelMu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMu.Location = New System.Drawing.Point(883, 122)
        Me.LabelMu.Name = "LabelMu"
        Me.LabelMu.Size = New System.Drawing.Size(61, 21)
        Me.LabelMu.TabIndex = 10
        Me.LabelMu.Text = "μ:"
        Me.LabelMu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelY0
        '
        Me.LabelY0.BackColor = System.Drawing.Color.Transparent
        Me.LabelY0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelY0.Location = New System.Drawing.Point(10, 229)
        Me.LabelY0.Name = "LabelY0"
        Me.LabelY0.Size = New System.Drawing.Size(28, 14)
        Me.LabelY0.TabIndex = 21
        Me.LabelY0.Text = "2.00"
        Me.LabelY0.Visible = False
        '
        'LabelTime
        '
        Me.LabelTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime.Location = New System.Drawing.Point(1012, 30)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(90, 21)
        Me.LabelTime.TabIndex = 12
        Me.LabelTime.Text = "Time:"
        Me.LabelTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labelg
        '
        Me.Labelg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelg.Location = New System.Drawing.Point(947, 99)
        Me.Labelg.Name = "Labelg"
        Me.Labelg.Size = New System.Drawing.Size(59, 21)
        Me.Labelg.TabIndex = 9
        Me.Labelg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelMass
        '
        Me.LabelMass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMass.Location = New System.Drawing.Point(947, 76)
        Me.LabelMass.Name = "LabelMass"
        Me.LabelMass.Size = New System.Drawing.Size(59, 21)
        Me.LabelMass.TabIndex = 8
        Me.LabelMass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimerClock
        '
        Me.TimerClock.Interval = 1
        '
        'LabelX0
        '
        Me.LabelX0.BackColor = System.Drawing.Color.Transparent
        Me.LabelX0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX0.Location = New System.Drawing.Point(632, 643)
        Me.LabelX0.Name = "LabelX0"
        Me.LabelX0.Size = New System.Drawing.Size(28, 14)
        Me.LabelX0.TabIndex = 24
        Me.LabelX0.Text = "3.00"
        Me.LabelX0.Visible = False
        '
        'LabelV0
        '
        Me.LabelV0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelV0.Location = New System.Drawing.Point(883, 53)
        Me.LabelV0.Name = "LabelV0"
        Me.LabelV0.Size = New System.Drawing.Size(61, 21)
        Me.LabelV0.TabIndex = 6
        Me.LabelV0.Text = "Vo (m/s):"
        Me.LabelV0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInitialX
        '
        Me.LabelInitialX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInitialX.Location = New System.Drawing.Point(883, 30)
        Me.LabelInitialX.Name = "LabelInitialX"
        Me.LabelInitialX.Size = New System.Drawing.Size(61, 21)
        Me.LabelInitialX.TabIndex = 4
        Me.LabelInitialX.Text = "Xo (m):"
        Me.LabelInitialX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpDownV0
        '
        Me.UpDownV0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpDownV0.DecimalPlaces = 2
        Me.UpDownV0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownV0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.UpDownV0.Location = New System.Drawing.Point(947, 53)
        Me.UpDownV0.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.UpDownV0.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147352576})
        Me.UpDownV0.Name = "UpDownV0"
        Me.UpDownV0.Size = New System.Drawing.Size(59, 21)
        Me.UpDownV0.TabIndex = 7
        '
        'UpDownX0
        '
        Me.UpDownX0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpDownX0.DecimalPlaces = 2
        Me.UpDownX0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownX0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.UpDownX0.Location = New System.Drawing.Point(947, 30)
        Me.UpDownX0.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.UpDownX0.Name = "UpDownX0"
        Me.UpDownX0.Size = New System.Drawing.Size(59, 21)
        Me.UpDownX0.TabIndex = 5
        '
        'UpDownMu
        '
        Me.UpDownMu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpDownMu.DecimalPlaces = 3
        Me.UpDownMu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownMu.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.UpDownMu.Location = New System.Drawing.Point(947, 122)
        Me.UpDownMu.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownMu.Name = "UpDownMu"
        Me.UpDownMu.Size = New System.Drawing.Size(59, 21)
        Me.UpDownMu.TabIndex = 11
        '
        'LabelMassCaption
        '
        Me.LabelMassCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMassCaption.Location = New System.Drawing.Point(883, 76)
        Me.LabelMassCaption.Name = "LabelMassCaption"
        Me.LabelMassCaption.Size = New System.Drawing.Size(61, 21)
        Me.LabelMassCaption.TabIndex = 8
        Me.LabelMassCaption.Text = "m (kg):"
        Me.LabelMassCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelgCaption
        '
        Me.LabelgCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelgCaption.Location = New System.Drawing.Point(883, 99)
        Me.LabelgCaption.Name = "LabelgCaption"
        Me.LabelgCaption.Size = New System.Drawing.Size(61, 21)
        Me.LabelgCaption.TabIndex = 9
        Me.LabelgCaption.Text = "g (m/s²):"
        Me.LabelgCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpDowndt
        '
        Me.UpDowndt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpDowndt.DecimalPlaces = 6
        Me.UpDowndt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDowndt.Increment = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.UpDowndt.Location = New System.Drawing.Point(195, 671)
        Me.UpDowndt.Maximum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.UpDowndt.Minimum = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.UpDowndt.Name = "UpDowndt"
        Me.UpDowndt.Size = New System.Drawing.Size(89, 21)
        Me.UpDowndt.TabIndex = 21
        Me.UpDowndt.Value = New Decimal(New Integer() {1, 0, 0, 327680})
        '
        'Labeldt
        '
        Me.Labeldt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeldt.Location = New System.Drawing.Point(149, 670)
        Me.Labeldt.Name = "Labeldt"
        Me.Labeldt.Size = New System.Drawing.Size(40, 21)
        Me.Labeldt.TabIndex = 20
        Me.Labeldt.Text = "dt (s):"
        Me.Labeldt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1268, 710)
        Me.Controls.Add(Me.UpDowndt)
        Me.Controls.Add(Me.Labeldt)
        Me.Controls.Add(Me.LabelgCaption)
        Me.Controls.Add(Me.LabelMassCaption)
        Me.Controls.Add(Me.UpDownMu)
        Me.Controls.Add(Me.UpDownX0)
        Me.Controls.Add(Me.UpDownV0)
        Me.Controls.Add(Me.LabelInitialX)
        Me.Controls.Add(Me.LabelV0)
        Me.Controls.Add(Me.LabelX0)
        Me.Controls.Add(Me.LabelMass)
        Me.Controls.Add(Me.Labelg)
        Me.Controls.Add(Me.LabelTime)
        Me.Controls.Add(Me.LabelY0)
        Me.Controls.Add(Me.LabelMu)
        Me.Controls.Add(Me.LabelXaxis)
        Me.Controls.Add(Me.LabelYaxis)
        Me.Controls.Add(Me.LabelXOrigin)
        Me.Controls.Add(Me.LabelYOrigin)
        Me.Controls.Add(Me.LabelKE0)
        Me.Controls.Add(Me.LabelKE)
        Me.Controls.Add(Me.LabelPE)
        Me.Controls.Add(Me.LabelEquivalent)
        Me.Controls.Add(Me.LabelFriction)
        Me.Controls.Add(Me.LabelX)
        Me.Controls.Add(Me.LabelY)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.PictureBoxGraph)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBoxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownV0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownX0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownMu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDowndt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents LabelY As System.Windows.Forms.Label
    Friend WithEvents LabelX As System.Windows.Forms.Label
    Friend WithEvents LabelFriction As System.Windows.Forms.Label
    Friend WithEvents LabelEquivalent As System.Windows.Forms.Label
    Friend WithEvents LabelPE As System.Windows.Forms.Label
    Friend WithEvents LabelKE As System.Windows.Forms.Label
    Friend WithEvents LabelKE0 As System.Windows.Forms.Label
    Friend WithEvents LabelYOrigin As System.Windows.Forms.Label
    Friend WithEvents LabelXOrigin As System.Windows.Forms.Label
    Friend WithEvents LabelYaxis As System.Windows.Forms.Label
    Friend WithEvents LabelXaxis As System.Windows.Forms.Label
    Friend WithEvents LabelMu As System.Windows.Forms.Label
    Friend WithEvents LabelY0 As System.Windows.Forms.Label
    Friend WithEvents LabelTime As System.Windows.Forms.Label
    Friend WithEvents Labelg As System.Windows.Forms.Label
    Friend WithEvents LabelMass As System.Windows.Forms.Label
    Friend WithEvents TimerClock As System.Windows.Forms.Timer
    Friend WithEvents LabelX0 As System.Windows.Forms.Label
    Friend WithEvents LabelV0 As System.Windows.Forms.Label
    Friend WithEvents LabelInitialX As System.Windows.Forms.Label
    Friend WithEvents UpDownV0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownX0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownMu As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelMassCaption As System.Windows.Forms.Label
    Friend WithEvents LabelgCaption As System.Windows.Forms.Label
    Friend WithEvents UpDowndt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Labeldt As System.Windows.Forms.Label
End Class
