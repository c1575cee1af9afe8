Imports System
Imports System.Diagnostics
Imports System.Media
Imports System.Runtime.InteropServices

Public Class Bruch00

    Private p As Process

    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
   Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, _
                                       ByVal hWndInsertAfter As IntPtr, _
                                       ByVal X As Integer, _
                                       ByVal Y As Integer, _
                                       ByVal cx As Integer, _
                                       ByVal cy As Integer, _
                                       ByVal uFlags As UInteger) As Boolean
    End Function
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click


        p?.Dispose()
        p = Process.Start("calc.exe")

        ' Waits until the calculator accepts input, so MainWindowHandle is set before SetWindowPos
        ' uses it. A launcher that hands the calculator on and has already exited has no input to
        ' wait for; its MainWindowHandle is then zero and SetWindowPos changes nothing.
        Try
            p.WaitForInputIdle()
        Catch ex As InvalidOperationException
        End Try

        ' -1 is HWND_TOPMOST; with SWP_NOMOVE and SWP_NOSIZE the zero position and size are
        ' ignored, so only the z-order changes.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)

    End Sub



    Dim fehler As Integer

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Bruch0.Visible = True
        ' Hide rather than Close keeps this form alive so it can be shown again.
        Me.Hide()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Bruch02.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Bruch04.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Bruch06.Visible = True
        Me.Hide()
    End Sub
End Class
