<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub Form1_is_created_from_its_resources_and_shown()
        Using f As New Form1()
            f.Show()
            Assert.Equal("0", f.Label4.Text)
            Assert.Equal(60, CInt(f.TextBox7.Text))
            Assert.Equal(100, CInt(f.TextBox8.Text))
            Assert.True(f.Button5.Visible)
            ' The original plot already holds an 800 by 400 image before any file is loaded.
            Assert.Equal(New Drawing.Size(800, 400), f.original.Image.Size)
        End Using
    End Sub
End Class
