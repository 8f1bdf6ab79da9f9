' Captures whichever window is in the foreground when an instance is created. It exposes that
' handle through IWin32Window, so it can be passed wherever an owner window is accepted.
Imports System.Runtime.InteropServices

Public Class OutlookWindow
    Implements IWin32Window


    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function GetForegroundWindow() As IntPtr
    End Function

    Private ReadOnly _windowHandle As IntPtr

    Public ReadOnly Property Handle() As IntPtr Implements IWin32Window.Handle
        Get
            Return _windowHandle
        End Get
    End Property

    ''' <summary>
    ''' Constructor - captures the current foreground window when created.
    ''' </summary>
    Public Sub New()
        Try
            ' If the call throws, the exception is swallowed and the handle keeps its default
            ' IntPtr.Zero.
            _windowHandle = GetForegroundWindow()
        Catch
        End Try
    End Sub

End Class
