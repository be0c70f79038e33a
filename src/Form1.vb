Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Application.CommandLineArgs.Count > 0 Then
            StartupNextInstance(My.Application.CommandLineArgs(0))
        End If
    End Sub

    ' opens a file named on the command line, of this start or of a second one
    Public Sub StartupNextInstance(ByVal FileName As String)
        If Not IO.File.Exists(FileName) Then Return
        RichTextBox1.Text = IO.File.ReadAllText(FileName)
        Me.Text = IO.Path.GetFileName(FileName)
        Me.Activate()
    End Sub

End Class
