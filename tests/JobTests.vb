Public Class JobTests
    <Fact>
    Public Sub Source_form_stores_the_settings()
        Dim file As String = WriteFile(True, 30)
        Using s As New source()
            s.Show()
            s.TextBox1.Text = file
            s.ComboBox1.SelectedItem = "mitbih"
            s.ComboBox2.SelectedItem = "2"
            s.TextBox2.Text = "250"
            s.TextBox3.Text = "13"
            s.TextBox4.Text = "-20"
            s.TextBox5.Text = "40"
            s.Button1.PerformClick()
        End Using
        Assert.Equal(file, Module1.path)
        Assert.Equal("mitbih", whichsource)
        Assert.Equal("2", channel)
        Assert.Equal(250, p_sampling_frequincy)
        Assert.Equal(13, qrs_sample_lenght)
        Assert.Equal(-20, p_average_min_peak)
        Assert.Equal(40, p_average_max_peak)
        Assert.Equal(30, p_number_of_lines)
    End Sub

    Private Shared Function Detect(ByVal kind As String) As Form1
        UseFile(WriteFile(kind = "mitbih", 700), kind)
        Dim f As New Form1()
        f.Show()
        f.TextBox4.Text = "680"
        f.Button5.PerformClick()
        Return f
    End Function

    <Theory>
    <InlineData("mitbih")>
    <InlineData("simulate")>
    Public Sub QRS_detection_lists_complexes_intervals_rate_and_rhythm(ByVal kind As String)
        Using f As Form1 = Detect(kind)
            Assert.Equal(3, f.ListBox10.Items.Count)
            Assert.Equal(2, f.ListBox4.Items.Count)
            Assert.InRange(CDbl(f.TextBox5.Text), 70, 80)
            Assert.Equal("Normal", f.Textbox9.Text)
        End Using
    End Sub

    Private Shared Function GreenPixels(ByVal image As Drawing.Image) As Integer
        Dim bm As New Drawing.Bitmap(image)
        Dim count As Integer
        For x As Integer = 0 To bm.Width - 1
            For y As Integer = 0 To bm.Height - 1
                If bm.GetPixel(x, y).ToArgb() = Drawing.Color.LightGreen.ToArgb() Then count += 1
            Next
        Next
        Return count
    End Function

    <Fact>
    Public Sub Draw_graph_plots_the_whole_file()
        UseFile(WriteFile(True, 300), "mitbih")
        Using f As New Form1()
            f.Show()
            f.MenuItem2.PerformClick()
            Assert.True(GreenPixels(f.picGraph.Image) > 0)
        End Using
    End Sub

    <Fact>
    Public Sub Button6_plots_the_derivative()
        UseFile(WriteFile(False, 300), "simulate")
        Using f As New Form1()
            f.Show()
            f.TextBox4.Text = "290"
            f.Button6.PerformClick()
            Assert.True(GreenPixels(f.picGraph.Image) > 0)
        End Using
    End Sub
End Class
