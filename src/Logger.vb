' Sends messages from anywhere in the program to one shared log4net logger named after this type,
' with one static wrapper per level; Err writes at log4net's Error level.
Imports System.Reflection
Imports log4net
Imports log4net.Layout
Imports log4net.Appender
Imports log4net.Repository

Public Class Logger
    ''' <summary>
    ''' Resolved once for the class, so every wrapper shares this logger and its configured level
    ''' and appenders.
    ''' </summary>
    Private Shared ReadOnly stdall As ILog = LogManager.GetLogger(MethodBase.GetCurrentMethod().DeclaringType)

    Public Shared Sub Debug(ByVal msg As Object)
        stdall.Debug(msg)
    End Sub

    Public Shared Sub Info(ByVal msg As Object)
        stdall.Info(msg)
    End Sub

    Public Shared Sub Warn(ByVal msg As Object)
        stdall.Warn(msg)
    End Sub

    Public Shared Sub Err(ByVal msg As Object)
        stdall.Error(msg)
    End Sub

    Public Shared Sub Fatal(ByVal msg As Object)
        stdall.Fatal(msg)
    End Sub

End Class
