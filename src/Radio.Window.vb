' Trims the program's memory, rescales a panel when the Radio form is resized, and closes the
' other forms when this one closes. FlushMemory stands alone; the other two methods run from the
' form's Resize and FormClosing events.
Imports System.IO.IsolatedStorage
Imports System.Runtime.InteropServices
Imports System.Security.Permissions


Partial Public Class Radio
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Clear Memory"
    Public Sub FlushMemory()
        Try
            ' Collecting and then waiting for finalizers lets objects that finalizers release be
            ' freed before the working set is trimmed.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                Using current As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
                    ' Passing -1 for both sizes asks Windows to remove as many pages as it can
                    ' from the working set.
                    SetProcessWorkingSetSize(current.Handle, -1, -1)
                    ' Every process with this program's name is trimmed the same way.
                    For Each proc As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName(current.ProcessName)
                        SetProcessWorkingSetSize(proc.Handle, -1, -1)
                        proc.Dispose()
                    Next
                End Using
            End If
        Catch ex As Exception
            ' Any failure, such as being refused a handle to another process, is ignored and the
            ' method simply returns.
            Return
        End Try
    End Sub
#End Region


    Private Sub Radio_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim ratio As Double ' variable scalling multiplicator          
        ' The ratio is relative to the last width, so a form going from 800 to 1000 gives 1.25 and
        ' a 400-wide Panel2 becomes 500, while its height stays at Panel2Height.
        ratio = Me.Size.Width / PrevFormWidth
        Panel2.Size = New Size(CInt(Panel2.Size.Width * ratio), Panel2Height)
        ' Stored so that the next resize scales from this width rather than from an earlier one.
        PrevFormWidth = Me.Size.Width
    End Sub


    Private Sub Radio_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Errors from closing the other forms are swallowed so that the Radio form still closes.
        Try

            ' close all open forms
            about.Close()
            Form1.Close()
            mini.Close()


        Catch ex As Exception

        End Try

    End Sub

End Class
