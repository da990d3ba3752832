''' <summary>
''' Form that allows the user to select a sliding surface for Ramp Mode
''' simulations.
''' </summary>
Public Class RampOptions
    Private _RampNumber As Integer
    Private _Steepness As Double
    Private _Intercept As Double

    Public Property RampNumber() As Integer
        Get
            Return _RampNumber
        End Get
        Set(ByVal value As Integer)
            _RampNumber = value
        End Set
    End Property

    Public Property Steepness() As Double
        Get
            Return _Steepness
        End Get
        Set(ByVal value As Double)
            _Steepness = value
        End Set
    End Property

    Public Property Intercept() As Double
        Get
            Return _Intercept
        End Get
        Set(ByVal value As Double)
            _Intercept = value
        End Set
    End Property
    Private Sub Option_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionLinear.CheckedChanged, OptionQuadratic.CheckedChanged, OptionCubic.CheckedChanged, OptionQuartic.CheckedChanged, OptionSine.CheckedChanged, OptionExponential.CheckedChanged, OptionReciprocal.CheckedChanged, OptionInvertedHalfQuadratic.CheckedChanged, OptionInvertedQuadratic.CheckedChanged, OptionHalfQuadratic.CheckedChanged, OptionCubeRoot.CheckedChanged, OptionSineWave.CheckedChanged
        ' Set the RampNumber value based on the RadioButton selected by the user
        Dim ControlIndex As Integer = GroupBoxRampShape.Controls.GetChildIndex(DirectCast(sender, Control))
        ' Designer adds the buttons from Sine Wave down to Linear, so child index 11 gives ramp 1
        ' (Linear) and index 0 gives ramp 12 (Sine Wave), matching each Tag. Reordering the
        ' Controls.Add calls changes this numbering.
        RampNumber = 12 - ControlIndex
    End Sub

    Private Sub NumericUpDownIntercept_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownIntercept.ValueChanged
        ' Late-bound read of the Decimal Value, stored as Double.
        Intercept = sender.value
    End Sub

    Private Sub NumericUpDownSteepness_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSteepness.ValueChanged
        Steepness = sender.value
    End Sub
    ''' <param name="CurrentCurveNumber">The curve number to be set as default</param>
    ''' <param name="CurrentSteepness">The steepness value to be set as default</param>
    ''' <param name="CurrentIntercept">The intercept value to be set as default</param>
    Sub New(ByVal CurrentCurveNumber As Integer, ByVal CurrentSteepness As Double, ByVal CurrentIntercept As Double)
        InitializeComponent()
        RampNumber = CurrentCurveNumber
        Steepness = CurrentSteepness
        Intercept = CurrentIntercept
        ' Throws if the value lies outside the control's range, 0 to 3 for the intercept.
        NumericUpDownIntercept.Value = Intercept
        NumericUpDownSteepness.Value = Steepness
        Dim ControlIndex As Integer
        ' Inverse of the mapping in Option_CheckedChanged: ramp 1 gives index 11, OptionLinear. A
        ' number outside 1 to 12 makes Controls.Item throw.
        ControlIndex = 12 - RampNumber
        Dim RampButton As RadioButton = CType(Me.GroupBoxRampShape.Controls.Item(ControlIndex), RadioButton)
        RampButton.Checked = True
    End Sub
End Class
