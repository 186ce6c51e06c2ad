''' <summary>
''' A form whose button opens the system calculator and tries to pin its window above all others,
''' and whose labels each show another form and hide this one. The calculator's window is found
''' through the started process, so that step only works while that process owns the window.
''' </summary>
Public Class Ungleich0
    Dim p As Process
    ''' <summary>
    ''' Win32 call that sets a window's z-order and, unless flags say otherwise, also its position
    ''' and size.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (
ByVal hWnd As System.IntPtr,
           ByVal hWndInsertAfter As System.IntPtr,
   ByVal X As Integer, ByVal Y As Integer,
  ByVal cx As Integer, ByVal cY As Integer,
   ByVal uFlags As UInt32) As Boolean
    ''' <summary>
    ''' Combined with SWP_NOMOVE, this makes SetWindowPos ignore X, Y, cx and cY, so only the
    ''' z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2

    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click
        ' Each click starts a new process; p then holds only the latest one.
        p = System.Diagnostics.Process.Start("calc.exe")
        ' Where calc.exe only starts the calculator app and exits at once (current Windows), its
        ' process has no window to wait for or to put on top, and waiting on it or asking for its
        ' window throws.
        Try
            ' Waiting until the process is idle gives it time to create its main window before
            ' MainWindowHandle is read.
            p.WaitForInputIdle()
            ' An hWndInsertAfter of -1 is HWND_TOPMOST, which puts the window above every
            ' non-topmost window.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
        End Try
    End Sub
    Dim fehler As Integer, x As Integer, y As Integer, newpoint As New System.Drawing.Point


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Ungleich1.Visible = True
        ' Hiding rather than closing keeps this form and its state, so it can be shown again
        ' later.
        Me.Hide()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Ungleich2.Visible = True
        Me.Hide()

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Ungleich3.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Ungleich5.Visible = True

        Me.Hide()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Ungleich6.Visible = True

        Me.Hide()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Ungleich9.Visible = True

        Me.Hide()
    End Sub


    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        Ungleich11.Visible = True
        Me.Hide()
    End Sub

End Class
