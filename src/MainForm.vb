Public Class MainForm

    ''' <summary>
    ''' Must be 1 to 12. Any other value makes the curve functions raise error 513.
    ''' </summary>
    Private CurveNumber As Integer = 1 '(default)
    Private CurveSteepness As Double = 1.0
    Private CurveIntercept As Double = 2.0

    Private StartPoint As New Point
    Private EndPoint As New Point
    ''' <summary>
    ''' Opened with Graphics.FromImage and disposed within each drawing method. It is not valid
    ''' between calls.
    ''' </summary>
    Private Canvas As Graphics
    ''' <summary>
    ''' Same size as PictureBoxGraph. Row 619 (ScreenHeight + 1) is the last row and holds the X
    ''' axis.
    ''' </summary>
    Private CanvasBitmap As New Bitmap(1201, 620)

    Const decimalplaces As Integer = 2

    Dim X As Double     'X(n)
    Dim Y As Double     'Y(n)
    Dim Xdot As Double  'Xdot(n) 
    Dim clocktime As Double
    Dim nextX As Double     'X(n+1)
    Dim nextXdot As Double  'Xdot(n+1) 
    Dim Work As Double  'Work done against Friction
    Dim KE As Double    'Kinetic Energy
    Dim friction As Double = 0.0
    Dim initialX As Double = 0.0
    Dim initialVelocity As Double = 0.0
    Dim dt As Double = 0.00001
    Const ScreenHeight As Integer = 618
    ''' <summary>
    ''' Pixels per metre. Screen row = 618 - y·200, so y = 2 m maps to row 218. X = 6 m (finalX)
    ''' maps to column 1200, the last column of the bitmap.
    ''' </summary>
    Const ScreenScaleFactor As Double = 200.0
    Const Xmargin As Integer = 0
    Const g As Double = 9.81
    Const mass As Double = 1.0
    Const finalX As Double = 6.0    'm
    Const finalY As Double = 0.0     'm

    Public Sub New()
        ' Initialize all components added to the form in Windows Form Designer.
        InitializeComponent()

        'Set title bar text with application version
        Me.Text = "Newtonian Mechanics Simulation: Point Mass On A Ramp Acting Under Gravity v. " & Application.ProductVersion() & " (c) 2011 Sam Rivers"

        ButtonStop.Enabled = False
        TimerClock.Stop()
        Me.Show() 'show the form before the graph is drawn

        'Draw Graph by default
        ClearGraph()
        DrawAxes()

        ' Each value must lie within the control's Minimum and Maximum, or the assignment throws.
        ' The default dt of 0.00001 lies within 0.000001 to 0.0001.
        SetDefaultOptions()

        ChooseSimulation()
    End Sub
    Private Sub SetDefaultOptions()
        'set default options
        UpDowndt.Value = dt
        UpDownMu.Value = friction
        UpDownX0.Value = initialX
        UpDownV0.Value = initialVelocity
    End Sub

    Private Sub DrawRamp()

        Dim FirstPoint As Point
        Dim SecondPoint As Point
        Dim bottomPoint1 As Point
        Dim bottomPoint2 As Point
        Dim pointList() As Point
        Dim darkSolidBrush As New SolidBrush(Color.DarkGray)
        Dim curveX As Double

        Canvas = Graphics.FromImage(CanvasBitmap)
        Canvas.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        curveX = 0.0
        FirstPoint.X = CInt(Xmargin + curveX * ScreenScaleFactor)
        FirstPoint.Y = CInt(ScreenHeight - (CalculateY(curveX) * ScreenScaleFactor))

        ' 6000 segments. Each fills the strip under the segment down to the axis row, and the left
        ' point is carried forward to the next segment.
        For curveX = 0.001 To finalX Step 0.001
            SecondPoint.X = CInt(Xmargin + curveX * ScreenScaleFactor)
            SecondPoint.Y = CInt(ScreenHeight - (CalculateY(curveX) * ScreenScaleFactor))
            Canvas.DrawLine(Pens.DarkGray, FirstPoint, SecondPoint)
            ' Define point for constructing polygonal path.
            bottomPoint1.X = FirstPoint.X
            bottomPoint1.Y = ScreenHeight + 1
            bottomPoint2.X = SecondPoint.X
            bottomPoint2.Y = ScreenHeight + 1
            pointList = {bottomPoint1, FirstPoint, SecondPoint, bottomPoint2}

            ' Draw polygon to screen.
            Canvas.FillPolygon(darkSolidBrush, pointList, Drawing2D.FillMode.Winding)

            FirstPoint.X = CInt(Xmargin + curveX * ScreenScaleFactor)
            FirstPoint.Y = CInt(ScreenHeight - (CalculateY(curveX) * ScreenScaleFactor))

        Next

        'plot on the picture box
        PictureBoxGraph.Image = CanvasBitmap
        ' Return allocated resources back to Windows.
        Canvas.Dispose()
        darkSolidBrush.Dispose()
    End Sub

    Private Sub ChooseSimulation()
        Dim RampOptionsDialog As New RampOptions(CurveNumber, CurveSteepness, CurveIntercept)
        ' On Cancel the previous ramp settings are kept and the graph is not redrawn. At start-up
        ' this leaves only the axes.
        If RampOptionsDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            'new ramp chosen
            CurveNumber = RampOptionsDialog.RampNumber 'remember the last ramp used
            CurveSteepness = RampOptionsDialog.Steepness 'remember the last steepness used
            CurveIntercept = RampOptionsDialog.Intercept 'remember the last intercept used

            'Draw Graph by default
            ClearGraph()
            DrawRamp()
            DrawAxes()
        End If

        ' The ramp values have already been copied into the fields, so the dialog can be disposed.
        RampOptionsDialog.Dispose()
        RampOptionsDialog = Nothing
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        StartSimulation()
        ButtonStop.Focus()  'Do not let the button get the 'Enter' key
    End Sub

    Public Sub StartSimulation()

        TimerClock.Stop()

        dt = CDbl(UpDowndt.Value) 'read in
        friction = CDbl(UpDownMu.Value) 'read in
        initialX = CDbl(UpDownX0.Value) 'read in
        initialVelocity = CDbl(UpDownV0.Value) 'read in
        UpDownX0.Enabled = False
        UpDownV0.Enabled = False
        UpDownMu.Enabled = False
        UpDowndt.Enabled = False
        ButtonReset.Enabled = False
        ButtonStop.Enabled = True

        ' Wipes the previous path and the brown equivalent ramp, and resets every label before new
        ' values are written.
        ClearGraph()

        'set initial position
        Xdot = CalculateXDot(initialVelocity, initialX) 'Calculate velocity param
        Work = 0.0

        clocktime = 0.0

        'Initial X value
        X = initialX
        ' LabelX0 is shown only for 0.13 ≤ X0 ≤ 5.83. Otherwise it stays hidden, as ClearGraph
        ' left it.
        If initialX <= 5.83 And initialX >= 0.13 Then
            LabelX0.Text = FormatNumber(X, decimalplaces, TriState.True)
            LabelX0.Left = CInt(LabelXOrigin.Left + (X * ScreenScaleFactor))
            LabelX0.Show()
        End If

        'Initial Y value
        Y = CalculateY(X)
        ' LabelY0 is likewise shown only for 0.06 ≤ Y0 ≤ 3.0.
        If Y >= 0.06 And Y <= 3.0 Then
            LabelY0.Text = FormatNumber(Y, decimalplaces, TriState.True)
            LabelY0.Top = CInt((ScreenHeight + 11) - (Y * ScreenScaleFactor))
            LabelY0.Show()
        End If

        StartPoint.X = CInt(Xmargin + X * ScreenScaleFactor)
        StartPoint.Y = CInt((ScreenHeight) - (Y * ScreenScaleFactor))

        'Initial Displays
        LabelX.Text = "X: " & FormatNumber(X, decimalplaces, TriState.True) & " m"
        LabelY.Text = "Y: " & FormatNumber(Y, decimalplaces, TriState.True) & " m"
        'Kinetic Energy
        KE = CalculateKineticEnergy(mass, initialVelocity)
        LabelKE0.Text = "Initial Kinetic Energy: " & FormatNumber(KE, decimalplaces, TriState.True) & " J"
        LabelKE.Text = "Kinetic Energy: " & FormatNumber(KE, decimalplaces, TriState.True) & " J"
        LabelFriction.Text = "Work done against Friction: " & FormatNumber(Work, decimalplaces, TriState.True) & " J"
        LabelTime.Text = "Time: " & FormatNumber(clocktime, decimalplaces, TriState.True) & " s"
        Me.Refresh() ' update any undrawn graphics on the screen

        ' The axes are drawn after the ramp so the grey fill, which reaches the axis row, does not
        ' cover the axis line.
        DrawRamp()
        DrawAxes()

        'test to see if the system does not move
        If (Xdot = 0) And (CalculateNextXdot(X, Xdot, dt, g) = 0) And (CalculateNextX(X, Xdot, dt) = X) Then
            UpdateDataDisplay()
            MsgBox("The particle is not moving. There is no resultant force acting on it." & vbCr & vbCr & "The simulation will now stop.", vbInformation, "Simulation stopped")
            StopSimulation()
            Exit Sub
        End If

        'test to see if the particle does not leave the surface of the ramp at this first step 
        If Double.IsNaN(CalculateNextXdot(X, Xdot, dt, g)) Then
            UpdateDataDisplay()
            MsgBox("The particle is not technically on the surface of the ramp as the ramp is vertical at this point." & vbCr & vbCr & "The simulation will now stop.", vbInformation, "Simulation stopped")
            StopSimulation()
            Exit Sub
        End If

        ' Each tick advances the simulation by 1000 × dt. At the default dt of 0.00001 that is
        ' 0.01 s per tick.
        TimerClock.Interval = 1
        TimerClock.Start()
    End Sub

    'Euler Method, using variable steps for constant acceleration in the Y direction (vertical)

    'Calculate first derivative (velocity) of curve X with respect to time
    Private Function CalculateXDot(ByVal velocity As Double, ByVal Xposition As Double)
        ' Converts the tangential speed into its horizontal component. Example: slope -1 and v = 2
        ' give 2 / sqrt(2) ≈ 1.41.
        CalculateXDot = velocity / (Math.Sqrt((1 + ((CalculateYprime(Xposition)) ^ 2))))
    End Function

    Private Sub TimerClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClock.Tick

        ProcessSimulation()

    End Sub

    Private Sub ProcessSimulation()
        Dim deltaZ As Double        'a height change
        Dim iterationNumber As Integer

        ' Stopped so that no tick fires while the 1000 steps below run.
        TimerClock.Stop()

        Canvas = Graphics.FromImage(CanvasBitmap)
        Canvas.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        'Next Point Calculation using Euler's method 
        '(it is assumed these are relative to the origin at 0,0)

        For iterationNumber = 1 To 1000

            nextX = CalculateNextX(X, Xdot, dt)  'X(n+1)
            nextXdot = CalculateNextXdot(X, Xdot, dt, g)  'Xdot(n+1)
            ' Height change over one step if the particle left the ramp along its tangent and then
            ' fell freely: f'·Xdot·dt - g·dt²/2. If that point lies above the ramp at nextX, the
            ' surface cannot hold the particle.
            deltaZ = (CalculateYprime(X) * Xdot * dt) - (g * (((dt) ^ 2) / 2))
            'Check to see if the particle is leaving the surface here. This is done by calculating how far above the curve it has slides (deltaZ).

            If CalculateY(X) + deltaZ > CalculateY(nextX) Then
                'throw the particle off
                UpdateDataDisplay()
                MsgBox("The particle left the surface of the ramp. It was travelling too fast." & vbCr & vbCr & "The simulation will now stop.", vbInformation, "Simulation stopped")
                Canvas.Dispose()
                StopSimulation()
                Exit Sub
                '*** NOTE to make this more accurate you would need to add the thickness of a ball here ***
            End If

            'test for the end of the calculation (when the particle goes below the ground or leaves the screen) 
            If CalculateY(nextX) < 0 Or (nextXdot < 0 And nextX < 0) Or (nextXdot > 0 And nextX > finalX) Then
                ' Reached when nextX is below ground, or when it has passed X = 0 moving left or
                ' finalX moving right. The step is not applied, so X stays at the last point
                ' drawn.
                UpdateDataDisplay()
                Canvas.Dispose()
                StopSimulation()
                Exit Sub
            End If

            ' Must run before X and Xdot are advanced, because CalculateDeltaWork reads X, Xdot
            ' and nextXdot.
            Work = Work + CalculateDeltaWork() 'find work done against friction
            X = nextX
            Xdot = nextXdot
            Y = CalculateY(X)    'calculated for display purposes only
            clocktime = clocktime + dt

            'calculate end point for the line and draw it
            EndPoint.X = CInt(Xmargin + (X * ScreenScaleFactor))
            EndPoint.Y = CInt(ScreenHeight - (Y * ScreenScaleFactor))

            ' Blue while moving right or at rest, red while moving left.
            If Xdot >= 0 Then 'use appropriate colour pen
                Canvas.DrawLine(Pens.Blue, StartPoint, EndPoint)
            Else
                Canvas.DrawLine(Pens.Red, StartPoint, EndPoint)
            End If

            'prepare for the next line segment
            StartPoint.X = CInt(Xmargin + (X * ScreenScaleFactor))
            StartPoint.Y = CInt(ScreenHeight - (Y * ScreenScaleFactor))

        Next

        UpdateDataDisplay()

        PictureBoxGraph.Image = CanvasBitmap

        ' Return allocated resources back to Windows.
        Canvas.Dispose()

        ' Reached only when no stop condition fired. Every Exit Sub above leaves the timer
        ' stopped.
        TimerClock.Start()
    End Sub

    Private Sub UpdateDataDisplay()
        'display current values
        LabelX.Text = "X: " & FormatNumber(X, decimalplaces, TriState.True) & " m"
        LabelY.Text = "Y: " & FormatNumber(Y, decimalplaces, TriState.True) & " m"
        LabelFriction.Text = "Work done against Friction: " & FormatNumber(Work, decimalplaces, TriState.True) & " J"
        ' This is ½(Xdot² + (Xdot·f')²) = ½v². The mass is not multiplied in, so this matches
        ' CalculateKineticEnergy only while mass is 1.0.
        KE = 0.5 * (((Xdot) ^ 2) + (((Xdot) ^ 2) * ((CalculateYprime(X))) ^ 2))
        LabelKE.Text = "Kinetic Energy: " & FormatNumber(KE, decimalplaces, TriState.True) & " J"
        ' Negative when the particle ends lower than it started.
        Dim deltaPE As Double = (CalculateY(X) - CalculateY(initialX)) * mass * g
        LabelPE.Text = "Change in Gravitational PE: " & FormatNumber(deltaPE, decimalplaces, TriState.True) & " J"
        LabelTime.Text = "Time: " & FormatNumber(clocktime, decimalplaces, TriState.True) & " s"
    End Sub

    'Calculate next X(n+1)
    Private Function CalculateNextX(ByVal CurrentX As Double, ByVal CurrentXdot As Double, ByVal dt As Double) As Double
        CalculateNextX = CurrentX + CurrentXdot * dt
    End Function

    'Calculate next Xdot(n+1)
    Private Function CalculateNextXdot(ByVal CurrentX As Double, ByVal CurrentXdot As Double, ByVal dt As Double, ByVal g As Double) As Double
        ' Euler step for the horizontal velocity on the curve y = f(x): Xdot(n+1) = Xdot - (g +
        ' Xdot² f'') (μ·sign(Xdot) + f') dt / (1 + f'²). Math.Sign returns 0 when Xdot is 0, so
        ' the friction term is zero while the particle is at rest.
        CalculateNextXdot = CurrentXdot - (g + ((CurrentXdot) ^ 2) * CalculateYdoubleprime(CurrentX)) * ((Math.Sign(CurrentXdot) * friction) + CalculateYprime(CurrentX)) * dt / (1 + ((CalculateYprime(CurrentX)) ^ 2))

    End Function

    'use Trapezium rule to estimate the work done against friction.
    Private Function CalculateDeltaWork() As Double
        Dim frictionPower As Double
        Dim nextFrictionPower As Double

        ' For friction coefficient 1 this is the power lost per unit mass, (g + f''·Xdot²)·Xdot:
        ' the normal force per mass times the arc-length rate sqrt(1 + f'²)·Xdot.
        frictionPower = CalculateYdoubleprime(X) * ((Xdot) ^ 3) + g * Xdot
        nextFrictionPower = CalculateYdoubleprime(X) * ((nextXdot) ^ 3) + g * nextXdot

        ' Trapezium rule over one step. Abs keeps every increment non-negative, so Work never
        ' decreases. Example (curve 1, Xdot = 1 at both ends, μ = 0.1, dt = 1e-5): 0.1 × 0.5 ×
        ' 19.62 × 1e-5 = 9.81e-6 J.
        CalculateDeltaWork = mass * friction * 0.5 * (Math.Abs(frictionPower + nextFrictionPower)) * dt
    End Function

    Private Sub ButtonStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStop.Click
        StopSimulation()
        ButtonStart.Focus()  'Do not let the button get the 'Enter' key
    End Sub

    Private Sub StopSimulation()
        Dim GroundPoint As Point
        Dim EquivalentStartPoint As Point
        Dim EquivalentEndPoint As Point
        Dim equivalentFrictionWork As Double

        TimerClock.Stop()

        Canvas = Graphics.FromImage(CanvasBitmap)
        Canvas.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        ButtonStop.Enabled = False
        UpDownX0.Enabled = True
        UpDownV0.Enabled = True
        UpDownMu.Enabled = True
        UpDowndt.Enabled = True

        'Draw equivalent straight line ramp needed for same frictional force - just for pedagogical purposes 
        EquivalentStartPoint.X = CInt(Xmargin + (initialX * ScreenScaleFactor))
        EquivalentStartPoint.Y = CInt(ScreenHeight - (CalculateY(initialX) * ScreenScaleFactor))
        EquivalentEndPoint.X = CInt(Xmargin + (X * ScreenScaleFactor))
        EquivalentEndPoint.Y = CInt(ScreenHeight - (CalculateY(X) * ScreenScaleFactor))
        Canvas.DrawLine(Pens.SaddleBrown, EquivalentStartPoint, EquivalentEndPoint)

        ' Skipped when the start is at pixel column 0, where DrawAxes draws the Y axis.
        If EquivalentStartPoint.X > 0 Then
            GroundPoint.X = EquivalentStartPoint.X
            GroundPoint.Y = ScreenHeight
            Canvas.DrawLine(Pens.SaddleBrown, EquivalentStartPoint, GroundPoint)
        End If

        GroundPoint.X = EquivalentEndPoint.X
        GroundPoint.Y = ScreenHeight
        Canvas.DrawLine(Pens.SaddleBrown, EquivalentEndPoint, GroundPoint)

        'Calculate the work on the equivalent ramp and update its label
        equivalentFrictionWork = g * friction * Math.Abs((X - initialX))
        LabelEquivalent.Text = "Work done travelling along equivalent straight line ramp (shown in brown) with same coefficient of friction: " & FormatNumber(equivalentFrictionWork, decimalplaces, TriState.True) & " J"

        ButtonReset.Enabled = True

        PictureBoxGraph.Image = CanvasBitmap

        ' Return allocated resources back to Windows.
        Canvas.Dispose()

    End Sub

    'Kinetic Energy
    Private Function CalculateKineticEnergy(ByVal m As Double, ByVal v As Double)
        CalculateKineticEnergy = (0.5 * m) * ((v) ^ 2)
    End Function

    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ChooseSimulation()
        ButtonStart.Focus()  'Do not let the button get the 'Enter' key
    End Sub

    Private Sub ClearGraph()

        Canvas = Graphics.FromImage(CanvasBitmap)
        Canvas.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        'Clear the canvas for new use by matching the colour of the picture box
        Canvas.Clear(PictureBoxGraph.BackColor)

        'Set initial values for Label Displays
        LabelX.Text = "X: " & FormatNumber(0, decimalplaces, TriState.True) & " m"
        LabelY.Text = "Y: " & FormatNumber(0, decimalplaces, TriState.True) & " m"
        LabelTime.Text = "Time: " & FormatNumber(0, decimalplaces, TriState.True) & " s"
        LabelMass.Text = FormatNumber(mass, decimalplaces, TriState.True)
        Labelg.Text = FormatNumber(g, decimalplaces, TriState.True)
        LabelFriction.Text = "Work done against Friction: " & FormatNumber(0, decimalplaces, TriState.True) & " J"
        LabelEquivalent.Text = "Work done travelling along equivalent straight line ramp (shown in brown) with same coefficient of friction: " & FormatNumber(0, decimalplaces, TriState.True) & " J"
        LabelPE.Text = "Change in Gravitational PE: " & FormatNumber(0, decimalplaces, TriState.True) & " J"

        LabelKE0.Text = "Initial Kinetic Energy: " & FormatNumber(0, decimalplaces, TriState.True) & " J"
        LabelKE.Text = "Kinetic Energy: " & FormatNumber(0, decimalplaces, TriState.True) & " J"
        LabelX0.Hide()
        LabelY0.Hide()

        PictureBoxGraph.Image = CanvasBitmap

        ' Return allocated resources back to Windows.
        Canvas.Dispose()
    End Sub

    Private Sub DrawAxes()
        Dim point1 As New Point
        Dim point2 As Point
        Dim point3 As Point

        Canvas = Graphics.FromImage(CanvasBitmap)
        Canvas.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        'now draw axes again
        point1.X = 0 + Xmargin
        point1.Y = ScreenHeight + 1
        point2.X = (1200 + Xmargin)
        point2.Y = ScreenHeight + 1
        point3.X = (0 + Xmargin)
        point3.Y = -2

        Canvas.DrawLine(Pens.Black, point1, point2)
        Canvas.DrawLine(Pens.Black, point1, point3)
        PictureBoxGraph.Image = CanvasBitmap
        ' Return allocated resources back to Windows.
        Canvas.Dispose()
    End Sub

    'formula for height of object off the ground, this gives the current height of a hill (only associated with the x value)
    'can only correctly monitor the height in x, the object must never go vertical (don' fall back down the slope and reach a higher x again)
    Private Function CalculateY(ByVal X As Double) As Double
        ' Each case here must have a matching case in CalculateYprime and CalculateYdoubleprime.
        ' The stepping, the lift-off test and the energy displays all use all three.
        Select Case CurveNumber

            Case 1 : CalculateY = (CurveSteepness * ((-X))) + CurveIntercept

            Case 2 : CalculateY = (CurveSteepness * ((2 / 9) * (X ^ 2) - (4 / 3) * (X))) + CurveIntercept

            Case 3 : CalculateY = CurveSteepness * (-(243 / 128) * X + (27 / 32) * (X ^ 2) - (1 / 8) * (X ^ 3)) + CurveIntercept

            Case 4 : CalculateY = CurveSteepness * ((3 / 10) * ((X - 2) ^ 4) - ((X - 2) ^ 2) - (8 / 10)) + CurveIntercept

            Case 5 : CalculateY = CurveSteepness * (Math.Cos(X + (1 / 2)) - 0.88) + CurveIntercept

            Case 6 : CalculateY = CurveSteepness * (2 * Math.Exp(-X) - 2) + CurveIntercept

            Case 7 : CalculateY = CurveSteepness * (((1 / 2) / (X + (1 / 4))) - 2) + CurveIntercept

            Case 8 : CalculateY = CurveSteepness * (-(((1 / 4) * X + 1 / 2) ^ 2) + 1 / 4) + CurveIntercept

            Case 9 : CalculateY = CurveSteepness * (-1 / 4 * ((X - 2) ^ 2) + 1) + CurveIntercept

            Case 10 : CalculateY = CurveSteepness * ((3 / 100) * ((X + 1) ^ 2) - (3 / 100)) + CurveIntercept

            ' The cube root is written as Sign × Abs^(1/3) because a fractional power of a
            ' negative base gives NaN. The ramp is vertical at X = 2.
            Case 11 : CalculateY = CurveSteepness * (-Math.Sign(X - 2) * (Math.Abs(X - 2) ^ (1 / 3)) - (63 / 50)) + CurveIntercept

            Case 12 : CalculateY = CurveSteepness * ((1 / 20) * Math.Cos(6.5 * X + 1 / 4) - (1 / 20)) + CurveIntercept

            ' Any CurveNumber outside 1 to 12 raises error 513.
            Case Else : CalculateY = 0.0
                Err.Raise(513)

        End Select

    End Function

    'formula for height of object off the ground, this gives the first derivative of Y wrt X (only associated with the x value)
    'can only correctly monitor the height in x, the object must never go vertical (don' fall back down the slope and reach a higher x again)
    Private Function CalculateYprime(ByVal X As Double) As Double
        Select Case CurveNumber

            Case 1 : CalculateYprime = (CurveSteepness * ((-1)))

            Case 2 : CalculateYprime = (CurveSteepness * ((4 / 9) * (X) - 4 / 3))

            Case 3 : CalculateYprime = CurveSteepness * (-(243 / 128) + (27 / 16) * X - (3 / 8) * (X ^ 2))

            ' Expanded derivative of case 4 in CalculateY: 1.2(X-2)³ - 2(X-2).
            Case 4 : CalculateYprime = CurveSteepness * (-(56 / 10) + (124 / 10) * X - (72 / 10) * (X ^ 2) + (12 / 10) * (X ^ 3))

            Case 5 : CalculateYprime = CurveSteepness * (-Math.Sin(X + (1 / 2)))

            Case 6 : CalculateYprime = CurveSteepness * (-2 * Math.Exp(-X))

            Case 7 : CalculateYprime = CurveSteepness * (-(1 / 2) / ((X + (1 / 4)) ^ 2))

            Case 8 : CalculateYprime = CurveSteepness * ((-(1 / 8)) * X - 1 / 4)

            Case 9 : CalculateYprime = CurveSteepness * (-1 / 2 * X + 1)

            Case 10 : CalculateYprime = CurveSteepness * ((3 / 50) * X + 3 / 50)

            Case 11 : CalculateYprime = CurveSteepness * (-1 / (3 * (Math.Abs(X - 2) ^ (2 / 3))))

            Case 12 : CalculateYprime = CurveSteepness * (-(13 / 40) * Math.Sin((13 / 2) * X + 1 / 4))

            Case Else : CalculateYprime = 0.0
                Err.Raise(513)

        End Select
    End Function

    'formula for height of object off the ground, this gives the second derivative of Y wrt X (only associated with the x value)
    'can only correctly monitor the height in x, the object must never go vertical (don' fall back down the slope and reach a higher x again)
    Private Function CalculateYdoubleprime(ByVal X As Double) As Double
        Select Case CurveNumber

            Case 1 : CalculateYdoubleprime = 0.0

            Case 2 : CalculateYdoubleprime = (CurveSteepness * (4 / 9))

            Case 3 : CalculateYdoubleprime = CurveSteepness * (27 / 16 - (3 / 4) * X)

            Case 4 : CalculateYdoubleprime = CurveSteepness * ((36 / 10) * (X ^ 2) - (144 / 10) * X + 124 / 10)

            Case 5 : CalculateYdoubleprime = CurveSteepness * (-Math.Cos(X + (1 / 2)))

            Case 6 : CalculateYdoubleprime = CurveSteepness * (2 * Math.Exp(-X))

            Case 7 : CalculateYdoubleprime = CurveSteepness * ((1) / ((X + (1 / 4)) ^ 3))

            Case 8 : CalculateYdoubleprime = CurveSteepness * (-(1 / 8))

            Case 9 : CalculateYdoubleprime = CurveSteepness * (-1 / 2)

            Case 10 : CalculateYdoubleprime = CurveSteepness * (3 / 50)

            Case 11 : CalculateYdoubleprime = CurveSteepness * ((Math.Sign(X - 2) * 2) / (9 * (Math.Abs(X - 2) ^ (5 / 3))))

            Case 12 : CalculateYdoubleprime = CurveSteepness * (-(13 / 40) * (13 / 2) * Math.Cos((13 / 2) * X + 1 / 4))

            Case Else : CalculateYdoubleprime = 0.0
                Err.Raise(513)

        End Select
    End Function
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ToolTip1 As New ToolTip

        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 600
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = False

        ToolTip1.SetToolTip(Labelg, "The gravitational field strength.")
        ToolTip1.SetToolTip(LabelgCaption, "The gravitational field strength.")
        ToolTip1.SetToolTip(LabelMass, "The mass of the particle. This does not affect its motion.")
        ToolTip1.SetToolTip(LabelMassCaption, "The mass of the particle. This does not affect its motion.")
        ToolTip1.SetToolTip(UpDowndt, "Time interval used by the simulation. The smaller the value, the more accurate the simulation, but the slower it will run.")
        ToolTip1.SetToolTip(Labeldt, "Time interval used by the simulation. The smaller the value, the more accurate the simulation, but the slower it will run.")
        ToolTip1.SetToolTip(UpDownMu, "The coefficient of friction between the particle and the ramp (used to calculate both static and kinetic friction).")
        ToolTip1.SetToolTip(LabelMu, "The coefficient of friction between the particle and the ramp (used to calculate both static and kinetic friction).")
        ToolTip1.SetToolTip(UpDownV0, "The initial velocity of the particle. This is in a direction tangential to the ramp.")
        ToolTip1.SetToolTip(LabelV0, "The initial velocity of the particle. This is in a direction tangential to the ramp.")
        ToolTip1.SetToolTip(UpDownX0, "The initial X coordinate of the particle.")
        ToolTip1.SetToolTip(LabelInitialX, "The initial X coordinate of the particle.")
    End Sub
End Class
