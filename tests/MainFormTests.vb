''' <summary>
''' Drives MainForm and its RampOptions dialog as a user does. A timer answers each modal window
''' as it opens: a ramp dialog with the next queued answer, a "Simulation stopped" message box by
''' counting and closing it.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Each ramp dialog that opens takes the next answer from the front of this queue. If a dialog
    ''' opens while the queue is empty, Dequeue throws inside the tick handler.
    ''' </summary>
    Private ReadOnly RampAnswers As New Queue(Of Action(Of RampOptions))
    ''' <summary>
    ''' A Windows Forms timer ticks only while a message loop runs on this thread. That happens
    ''' inside a modal dialog's ShowDialog loop or inside Pump's DoEvents loop.
    ''' </summary>
    Private ReadOnly Answerer As New Timer With {.Interval = 20}
    ''' <summary>
    ''' Counts the "Simulation stopped" windows that the timer has closed, so tests can assert how
    ''' many appeared.
    ''' </summary>
    Private StopMessages As Integer
    Private Main As MainForm

    Public Sub New()
        ' The timer starts here, before any MainForm exists, so it is already ticking when a
        ' dialog opens during the MainForm constructor.
        AddHandler Answerer.Tick, AddressOf AnswerOpenDialog
        Answerer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is disposed before the form, so no tick can reach a disposed form.
        Answerer.Dispose()
        If Main IsNot Nothing Then Main.Dispose()
    End Sub

    ''' <summary>
    ''' Handles at most one window per tick. Exit For stops the enumeration right after an answer or
    ''' Close changes Application.OpenForms.
    ''' </summary>
    Private Sub AnswerOpenDialog(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If TypeOf f Is RampOptions Then
                ' The queued action clicks a button, which ends the dialog's modal loop.
                RampAnswers.Dequeue()(DirectCast(f, RampOptions))
                Exit For
            ElseIf f.Text = "Simulation stopped" Then
                StopMessages += 1
                f.Close()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>OK on the named ramp option with this steepness and intercept.</summary>
    Private Shared Function Choose(ByVal ramp As String, Optional ByVal steepness As Decimal = 1, Optional ByVal intercept As Decimal = 2) As Action(Of RampOptions)
        ' The radio button is looked up by its control Name. An unknown name gives Nothing, and
        ' setting Checked on it throws.
        Return Sub(d)
                   DirectCast(d.GroupBoxRampShape.Controls(ramp), RadioButton).Checked = True
                   d.NumericUpDownSteepness.Value = steepness
                   d.NumericUpDownIntercept.Value = intercept
                   d.ButtonOK.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The answer is enqueued first because the assertions in the tests show the ramp dialog is
    ''' answered while New MainForm() runs.
    ''' </summary>
    Private Sub Open(ByVal firstAnswer As Action(Of RampOptions))
        RampAnswers.Enqueue(firstAnswer)
        Main = New MainForm()
    End Sub

    ''' <summary>Clicks Start and lets TimerClock run until the simulation stops.</summary>
    Private Sub Run(ByVal x0 As Decimal, ByVal v0 As Decimal, ByVal mu As Decimal)
        Main.UpDownX0.Value = x0
        Main.UpDownV0.Value = v0
        Main.UpDownMu.Value = mu
        Main.ButtonStart.PerformClick()
        ' A disabled Stop button marks the end of the run, whether the ramp end was reached or a
        ' stop message appeared.
        Pump(Function() Not Main.ButtonStop.Enabled)
    End Sub

    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        ' The 60-second limit ends a hung wait, so the following assertions fail instead of
        ' blocking the test.
        Dim limit As Date = Now.AddSeconds(60)
        Do Until done() OrElse Now > limit
            ' DoEvents lets both TimerClock and Answerer tick on this thread.
            Application.DoEvents()
        Loop
    End Sub

    Private Function Pixel(ByVal column As Integer, ByVal row As Integer) As Integer
        ' Column is x and row is y in the graph image. Colours are compared as ARGB integers.
        Return DirectCast(Main.PictureBoxGraph.Image, Bitmap).GetPixel(column, row).ToArgb()
    End Function

    <Fact>
    Public Sub StartOpensTheRampDialogAndCancelDrawsAxesOnlyKeepingTheDefaults()
        Open(Sub(d) d.ButtonCancel.PerformClick())

        ' An empty queue shows the dialog was shown and answered during construction.
        Assert.Empty(RampAnswers)
        Assert.Equal("Newtonian Mechanics Simulation: Point Mass On A Ramp Acting Under Gravity v. 1.0.0 (c) 2011 Sam Rivers", Main.Text)
        ' After Cancel, (300, 560) is still background while (300, 619) is black, so only the axes
        ' were drawn.
        Assert.Equal(Color.Gainsboro.ToArgb(), Pixel(300, 560))
        Assert.Equal(Color.Black.ToArgb(), Pixel(300, 619))

        Dim reopened As String = Nothing
        RampAnswers.Enqueue(Sub(d)
                                ' Concatenating Boolean and Decimal values gives text such as
                                ' "True 1 2": the linear option checked, steepness 1, intercept 2.
                                reopened = d.OptionLinear.Checked & " " & d.NumericUpDownSteepness.Value & " " & d.NumericUpDownIntercept.Value
                                d.ButtonCancel.PerformClick()
                            End Sub)
        Main.ButtonReset.PerformClick()
        Assert.Equal("True 1 2", reopened)
    End Sub

    <Fact>
    Public Sub OkDrawsTheChosenRampFilledUnderTheCurveOnly()
        Open(Choose("OptionQuadratic"))

        ' Points under the chosen curve are DarkGray. The points at (300, 480) and (600, 600) stay
        ' Gainsboro.
        Assert.Equal(Color.DarkGray.ToArgb(), Pixel(300, 560))
        Assert.Equal(Color.Gainsboro.ToArgb(), Pixel(300, 480))
        Assert.Equal(Color.Gainsboro.ToArgb(), Pixel(600, 600))
    End Sub

    <Fact>
    Public Sub RampOptionsMapsItsTwelveOptionsToRampNumbersBothWays()
        For ramp As Integer = 1 To 12
            Dim tag As String = ramp.ToString()
            Using opened As New RampOptions(ramp, 1, 2)
                Assert.Equal(tag, Options(opened).Single(Function(o) o.Checked).Tag)
            End Using
            ' Opening with the mirrored number 13 - ramp checks a different option before picking.
            ' For example, ramp 1 opens with 12, then Tag "1" is checked and RampNumber must
            ' return 1.
            Using picked As New RampOptions(13 - ramp, 1, 2)
                ' Single throws if no option, or more than one option, carries this Tag.
                Options(picked).Single(Function(o) o.Tag = tag).Checked = True
                Assert.Equal(ramp, picked.RampNumber)
            End Using
        Next
    End Sub

    Private Shared Function Options(ByVal d As RampOptions) As IEnumerable(Of RadioButton)
        Return d.GroupBoxRampShape.Controls.OfType(Of RadioButton)()
    End Function

    <Fact>
    Public Sub StartRunsTheQuadraticRampToTheEndConservingEnergy()
        Open(Choose("OptionQuadratic"))
        Run(0, 0, 0)

        ' Starting at rest with no friction, the run reaches X 6.00 and Y 2.00 with no stop
        ' message.
        Assert.Equal("X: 6.00 m", Main.LabelX.Text)
        Assert.Equal("Y: 2.00 m", Main.LabelY.Text)
        Assert.Equal(0, StopMessages)
    End Sub

    <Fact>
    Public Sub StartOnALinearRampWithFrictionCountsTheWorkDone()
        Open(Choose("OptionLinear"))
        Run(0, 0, 0.3D)

        Assert.Equal("X: 2.00 m", Main.LabelX.Text)
        ' The figures balance: 19.62 J of potential energy lost minus 5.89 J of friction work
        ' leaves 13.73 J of kinetic energy.
        Assert.Equal("Work done against Friction: 5.89 J", Main.LabelFriction.Text)
        Assert.EndsWith("coefficient of friction: 5.89 J", Main.LabelEquivalent.Text)
        Assert.Equal("Kinetic Energy: 13.73 J", Main.LabelKE.Text)
        Assert.Equal("Change in Gravitational PE: -19.62 J", Main.LabelPE.Text)
    End Sub

    ' Not moving, leaving the surface, and a vertical ramp.
    <Theory>
    <InlineData("OptionInvertedQuadratic", 0, "Kinetic Energy: 0.00 J")>
    <InlineData("OptionInvertedQuadratic", 9, "Kinetic Energy: 40.50 J")>
    <InlineData("OptionCubeRoot", 0, "Kinetic Energy: NaN J")>
    Public Sub StartStopsWithAMessageWhereTheParticleCannotSlide(ByVal ramp As String, ByVal v0 As Decimal, ByVal kineticEnergy As String)
        Open(Choose(ramp))
        ' Each case starts at X 2 with no friction, and X stays at 2.00 once the stop message is
        ' closed.
        Run(2, v0, 0)

        Assert.Equal(1, StopMessages)
        Assert.Equal("X: 2.00 m", Main.LabelX.Text)
        Assert.Equal(kineticEnergy, Main.LabelKE.Text)
        ' The inputs and Reset are enabled again after the stop.
        Assert.True(Main.UpDownX0.Enabled And Main.UpDownV0.Enabled And Main.UpDownMu.Enabled And Main.UpDowndt.Enabled And Main.ButtonReset.Enabled)
    End Sub

    <Fact>
    Public Sub StopSimulationFreezesTheRunAndWritesTheEquivalentWork()
        Open(Choose("OptionLinear"))
        Main.UpDownMu.Value = 0.3D
        Main.ButtonStart.PerformClick()
        ' The second word of "X: n m" is parsed, so Stop is clicked once the particle has moved at
        ' least 1 m.
        Pump(Function() CDbl(Main.LabelX.Text.Split(" "c)(1)) >= 1)
        Main.ButtonStop.PerformClick()
        Dim stoppedAt As String = Main.LabelX.Text
        Dim later As Date = Now.AddSeconds(0.3)
        ' The test keeps pumping for 0.3 s so that any further clock tick would still change
        ' LabelX.
        Pump(Function() Now > later)

        Assert.False(Main.TimerClock.Enabled)
        Assert.Equal(stoppedAt, Main.LabelX.Text)
        Assert.True(Main.UpDownX0.Enabled And Main.UpDownV0.Enabled And Main.UpDownMu.Enabled And Main.UpDowndt.Enabled And Main.ButtonReset.Enabled)
        Assert.DoesNotContain(": 0.00 J", Main.LabelEquivalent.Text)
    End Sub

    <Fact>
    Public Sub ChooseADifferentRampReopensWithTheLastChoiceAndRedraws()
        ' A steepness of 0.5 and intercept of 1.5 fill the point (900, 560).
        Open(Choose("OptionQuadratic", 0.5D, 1.5D))
        Assert.Equal(Color.DarkGray.ToArgb(), Pixel(900, 560))

        Dim reopened As String = Nothing
        RampAnswers.Enqueue(Sub(d)
                                reopened = d.OptionQuadratic.Checked & " " & d.NumericUpDownSteepness.Value & " " & d.NumericUpDownIntercept.Value
                                ' The reopened dialog is read first, then linear is picked with
                                ' the same steepness and intercept.
                                Choose("OptionLinear", 0.5D, 1.5D)(d)
                            End Sub)
        Main.ButtonReset.PerformClick()

        Assert.Equal("True 0.5 1.5", reopened)
        ' After the redraw, (900, 560) is background again while (300, 560) is filled.
        Assert.Equal(Color.Gainsboro.ToArgb(), Pixel(900, 560))
        Assert.Equal(Color.DarkGray.ToArgb(), Pixel(300, 560))
    End Sub
End Class
