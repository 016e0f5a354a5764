Public Interface IProgressIndicator
    Enum EnumProgressDirection
        Increasting
        Decreasing
    End Enum

    ''' <summary>
    ''' Min and Max are the ends of the range at which Oscillate bounces and FastBack jumps.
    ''' </summary>
    Property Min As Integer
    Property Max As Integer

    ' Oscillation causes watch to bounce back and forth when it hits an end of range.
    Property Oscillate As Boolean

    ' If Oscillate is true, and watch is in the number adding phase, the increasing of the number
    ' can be jumped to the max value and then continue decreasing the number.
    Property FastBack As Boolean

    Property PercentComplete As Double

    Property Direction As EnumProgressDirection


    Property StepBy As Integer

    Property TimerUpdateInterval() As Integer
    Property Message As String

    Sub StartProgress()
    Sub StopProgress()
    Sub Increment()
    Sub SetFiniteCount(ByVal argCount As Integer)
    Sub CheckBounds()

    ''' <summary>
    ''' This flips Direction between the two EnumProgressDirection values.
    ''' </summary>
    Sub ToggleDirection()
End Interface
