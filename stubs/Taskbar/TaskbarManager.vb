' Stand-in for Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager: the Windows taskbar is a host
' these machines lack, so the progress shown on the launcher's taskbar button is only kept here.
Namespace Microsoft.WindowsAPICodePack.Taskbar
    Public Class TaskbarManager
        Private Shared ReadOnly _instance As New TaskbarManager()
        Private _currentValue As Integer
        Private _maximumValue As Integer

        Public Shared ReadOnly Property Instance As TaskbarManager
            Get
                Return _instance
            End Get
        End Property

        Public Sub SetProgressValue(currentValue As Integer, maximumValue As Integer, windowHandle As IntPtr)
            _currentValue = currentValue
            _maximumValue = maximumValue
        End Sub
    End Class
End Namespace
