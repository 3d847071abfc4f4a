' Stand-in for Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager: the Windows taskbar is a host
' these machines lack, so the progress meant for the launcher's taskbar button goes nowhere.
Namespace Microsoft.WindowsAPICodePack.Taskbar
    Public Class TaskbarManager
        Private Shared ReadOnly _instance As New TaskbarManager()

        Public Shared ReadOnly Property Instance As TaskbarManager
            Get
                Return _instance
            End Get
        End Property

        Public Sub SetProgressValue(currentValue As Integer, maximumValue As Integer, windowHandle As IntPtr)
        End Sub
    End Class
End Namespace
