''' <summary>
''' Tests that StartupNextInstance puts a temp file's text into the form's first control and its
''' file name into the caption, and that a path with no file leaves both unchanged. A second test
''' checks that changing a copied TYPE_ColorData leaves the original's Color_back red and its
''' Color_text empty.
''' </summary>
Public Class NorviRenTests

    <Fact>
    Public Sub Form1_OpensAHandedOnFile_AndIgnoresAPathThatIsNoFile()
        Dim FileName As String = IO.Path.GetTempFileName()
        Dim Lines As String = "line one" & vbLf & "line two"
        IO.File.WriteAllText(FileName, Lines)
        Using f As New Form1()
            f.StartupNextInstance(FileName)
            Assert.Equal(Lines, f.Controls(0).Text)
            Assert.Equal(IO.Path.GetFileName(FileName), f.Text)

            f.StartupNextInstance(FileName & ".missing")
            Assert.Equal(Lines, f.Controls(0).Text)
            Assert.Equal(IO.Path.GetFileName(FileName), f.Text)
        End Using
        IO.File.Delete(FileName)
    End Sub

    <Fact>
    Public Sub TYPE_ColorData_CopiesOnAssignment()
        Dim Original As New TYPE_ColorData
        Original.Color_back = Color.Red
        Dim Copy As TYPE_ColorData = Original
        Copy.Color_back = Color.Blue
        Assert.Equal(Color.Red, Original.Color_back)
        Assert.Equal(Color.Empty, Original.Color_text)
    End Sub

End Class
