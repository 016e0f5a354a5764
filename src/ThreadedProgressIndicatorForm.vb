Imports System.Threading

''' <summary>
''' A small window with ProgressIndicatorControl sweeping while the caller's UI thread is busy, as
''' OpenFile_Click uses it: set Title and Message, Display, do the work, Close. Display runs the
''' window on a thread of its own with its own message loop, because the calling thread pumps no
''' messages until its work is done; Close may be called from any thread and ends that loop.
''' </summary>
Public Class ThreadedProgressIndicatorForm
    Private m_Thread As Thread
    ' Set once the window is up, so that Close always finds a window to close.
    Private m_Shown As New ManualResetEvent(False)

    Public Property Title() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Set from another thread while the window is up, the text is passed to the window's thread.
    ''' </summary>
    Public Property Message() As String
        Get
            Return ProgressIndicatorControl1.Message
        End Get
        Set(ByVal value As String)
            If Me.InvokeRequired Then
                Me.Invoke(New Action(Of String)(Sub(v) ProgressIndicatorControl1.Message = v), value)
            Else
                ProgressIndicatorControl1.Message = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns once the window is shown on its own thread.
    ''' </summary>
    Public Sub Display()
        m_Thread = New Thread(AddressOf RunWindow)
        ' A background thread does not keep the program alive if Close is never reached.
        m_Thread.IsBackground = True
        m_Thread.SetApartmentState(ApartmentState.STA)
        m_Thread.Start()
        m_Shown.WaitOne()
    End Sub

    Private Sub RunWindow()
        Application.Run(Me)
    End Sub

    ''' <summary>
    ''' The timer starts here, on the window's thread, whose message loop drives it.
    ''' </summary>
    Private Sub ThreadedProgressIndicatorForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ProgressIndicatorControl1.StartProgress()
        m_Shown.Set()
    End Sub

    ''' <summary>
    ''' Closes the window on its own thread, which ends its message loop and the thread.
    ''' </summary>
    Public Shadows Sub Close()
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf Close))
        Else
            ProgressIndicatorControl1.StopProgress()
            MyBase.Close()
        End If
    End Sub
End Class
