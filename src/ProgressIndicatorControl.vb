''' <summary>
''' Drives a ProgressBar either from a timer that sweeps it back and forth, or in counted steps
''' through Increment.
''' </summary>
Public Class ProgressIndicatorControl
    Implements IProgressIndicator

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Restores the defaults: 0 to 100 in steps of 10, rising and oscillating.
    ''' </summary>
    Public Sub Initialize()

        Me.Oscillate = True

        Me.Min = 0
        Me.Max = 100
        Me.StepBy = DEFAULT_STEP
        Me.Direction = IProgressIndicator.EnumProgressDirection.Increasting
        Me.pbIndicator.Value = 0
        ' With 50 ms ticks and a step every second tick, the bar moves every 100 ms, so a full 0
        ' to 100 sweep takes about one second.
        Me.TimerUpdateInterval = 50
        ' Do once every 2 ticks
        Me.m_Ticks = 0
    End Sub

    ' The messsage text to be display to the user.
    Property Message() As String Implements IProgressIndicator.Message
        Get
            Return lblProgressMessage.Text
        End Get
        Set(ByVal Value As String)
            lblProgressMessage.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Load reruns Initialize, so properties set before the control loads are overwritten.
    ''' </summary>
    Private Sub ProgressIndicatorControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Initialize()
    End Sub

#Region " Private variables and constants "

    Dim m_Direction As IProgressIndicator.EnumProgressDirection
    Dim m_Oscillate As Boolean
    Dim m_FastBack As Boolean
    Dim m_Ticks As Integer
    Const DEFAULT_STEP = 10
    ''' <summary>
    ''' Applied on every tick, this moves back 20 per 50 ms, four times the forward rate.
    ''' </summary>
    Const DEFAULT_FAST_BACK_STEP = -20
#End Region

    Private Sub TimerProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerProgress.Tick
        ' If the Fast back property is on, step back fast if going backwards.
        If Me.FastBack And Me.Direction = IProgressIndicator.EnumProgressDirection.Decreasing Then
            Me.StepBy = DEFAULT_FAST_BACK_STEP
            UpdateProgress()
        Else
            ' We're either using fastback on an increasting progress bar OR we're not using fast back at all.  In either case
            If Me.FastBack Then
                ' We're probably moving backwards right now, change to increasting
                Me.StepBy = DEFAULT_STEP
            End If

            'ONLY step every \ticks, so we don't outrun the busy loop
            ' in other words, I only want to update the GUI ever 2nd tick
            Me.m_Ticks += 1
            If Me.m_Ticks >= 2 Then
                Me.m_Ticks = 0
                UpdateProgress()
            End If
        End If

    End Sub

    ''' <summary>
    ''' PerformStep clamps the value to Min..Max, so CheckBounds sees the bound itself rather than
    ''' an overshoot.
    ''' </summary>
    Private Sub UpdateProgress()
        Me.pbIndicator.PerformStep()
        Me.CheckBounds()
    End Sub

#Region " Properties "

    Property Max() As Integer Implements IProgressIndicator.Max
        Get
            Max = pbIndicator.Maximum
        End Get
        Set(ByVal Value As Integer)
            pbIndicator.Maximum = Value
        End Set
    End Property

    Property Min() As Integer Implements IProgressIndicator.Min
        Get
            Min = pbIndicator.Minimum
        End Get
        Set(ByVal Value As Integer)
            pbIndicator.Minimum = Value
        End Set
    End Property

    ' The Percent complete, as a double.
    Property PercentComplete() As Double Implements IProgressIndicator.PercentComplete
        Get
            ' This is the raw bar value, a true percent only while Min is 0 and Max is 100.
            PercentComplete = CDbl(pbIndicator.Value)
        End Get
        Set(ByVal Value As Double)
            ' ProgressBar throws if the rounded value lies outside Min..Max.
            pbIndicator.Value = CType(Value, Integer)
        End Set
    End Property
#End Region

#Region " Control Progress Bar Actions and Properties "
    Sub StartProgress() Implements IProgressIndicator.StartProgress
        Me.TimerProgress.Enabled = True
    End Sub

    Sub StopProgress() Implements IProgressIndicator.StopProgress
        Me.TimerProgress.Enabled = False
    End Sub

    ''' <summary>
    ''' This skips CheckBounds, so the value stops at the bound without wrapping or turning.
    ''' </summary>
    Sub Increment() Implements IProgressIndicator.Increment
        pbIndicator.PerformStep()
    End Sub

    Property Direction() As IProgressIndicator.EnumProgressDirection Implements IProgressIndicator.Direction
        Get
            Return m_Direction
        End Get
        Set(ByVal Value As IProgressIndicator.EnumProgressDirection)
            m_Direction = Value
        End Set

    End Property

    Sub CheckBounds() Implements IProgressIndicator.CheckBounds
        Select Case Direction
            Case IProgressIndicator.EnumProgressDirection.Increasting
                ' When oscillating, the bar turns at the top; otherwise it jumps back to Min and
                ' climbs again.
                If PercentComplete >= Max Then
                    If Me.Oscillate = True Then
                        ToggleDirection()
                        Me.PercentComplete = Max
                    Else
                        Me.PercentComplete = Min
                    End If
                End If
                Exit Select

            Case IProgressIndicator.EnumProgressDirection.Decreasing
                ' The lower turn point is tested against Min.
                If Me.PercentComplete <= Min Then
                    If Me.Oscillate = True Then
                        Me.ToggleDirection()
                        Me.PercentComplete = Min
                    Else
                        Me.PercentComplete = Max
                    End If
                End If
                Exit Select

        End Select

    End Sub

    Sub ToggleDirection() Implements IProgressIndicator.ToggleDirection
        If Direction = IProgressIndicator.EnumProgressDirection.Increasting Then
            Direction = IProgressIndicator.EnumProgressDirection.Decreasing
        Else
            Direction = IProgressIndicator.EnumProgressDirection.Increasting
        End If
        ' The direction and the step sign must flip together, or the bar moves against its stated
        ' direction.
        StepBy = StepBy * -1
    End Sub

    Property StepBy() As Integer Implements IProgressIndicator.StepBy
        Get
            Return pbIndicator.Step
        End Get
        Set(ByVal Value As Integer)
            pbIndicator.Step = Value
        End Set
    End Property

    Property Oscillate() As Boolean Implements IProgressIndicator.Oscillate
        Get
            Return m_Oscillate
        End Get
        Set(ByVal Value As Boolean)
            m_Oscillate = Value
        End Set
    End Property

    Property FastBack() As Boolean Implements IProgressIndicator.FastBack
        Get
            Return m_FastBack
        End Get
        Set(ByVal Value As Boolean)
            m_FastBack = Value
        End Set
    End Property

    ''' <summary>
    ''' The division is floating point and the result is rounded to an integer: 100 / 3 gives a step
    ''' of 33, so three steps reach 99. A count of zero or less leaves the step unchanged.
    ''' </summary>
    Sub SetFiniteCount(ByVal argCount As Integer) Implements IProgressIndicator.SetFiniteCount
        ' Okay, assume this is a count from Me.min to Me.max, and steps
        ' by some constant number of "argCount" between min and max.

        ' Don't divide by zero
        If argCount > 0 Then
            ' Set the stepcount to be a fraction of the whole progress bar.
            Me.StepBy = Math.Max(1, CInt((Max - Min) / argCount))
        End If


    End Sub


#End Region

#Region "  Timer Update Properties and Actions "

    Property TimerUpdateInterval() As Integer Implements IProgressIndicator.TimerUpdateInterval
        Get
            Return TimerProgress.Interval
        End Get
        Set(ByVal Value As Integer)
            TimerProgress.Interval = Value
        End Set
    End Property

#End Region



End Class
