' Wraps a raw window handle as an IWin32Window so it can be given as a dialog owner, as Install
' does with the msiexec window handle.
Imports System.Windows.Forms

Public Class WindowWrapper
    Implements IWin32Window

    Public Sub New(ByVal hwnd As IntPtr)
        Try
            _windowHandle = hwnd
        Catch
        End Try
    End Sub

    Public ReadOnly Property Handle As IntPtr Implements IWin32Window.Handle
        Get
            Return _windowHandle
        End Get
    End Property

    Private ReadOnly _windowHandle As IntPtr
End Class
