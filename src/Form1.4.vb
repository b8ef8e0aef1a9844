Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Public WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl

    ''' <summary>
    ''' Opens a file dialog, stores the chosen path in FilePath, then calls ReadFile.
    ''' </summary>
    Private Sub ButtonItem1Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem1.Click
        Dim O As New OpenFileDialog
        O.Title = "Open Skyrim .exs Save"
        ' ShowDialog blocks until the dialog closes, so FileName below is read only after the user
        ' has finished choosing.
        O.ShowDialog()
        FilePath = O.FileName
        ReadFile()
    End Sub

End Class
