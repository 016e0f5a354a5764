''' <summary>
''' MainForm's wizard tab control (TabControl1). The designer sets only what TabControl already
''' has, so nothing is added to it.
''' </summary>
Public Class CustomTabControl
    Inherits TabControl
End Class
