''' <summary>
''' The about window: the program's name and version.
''' </summary>
Public Class about

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelX1.Text = Application.ProductName & vbCrLf & "Version " & Application.ProductVersion
    End Sub
End Class
