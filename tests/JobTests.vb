''' <summary>
''' Drives the forms end to end through their controls. Each test fills the shared settings, either
''' by clicking through the source form or through UseFile, and writes a synthetic ECG file with
''' WriteFile. It then clicks Form1 buttons or menus and checks its list boxes, text boxes and
''' plotted images. The settings live in shared module variables, so each test sets them before
''' creating Form1. GreenPixels tells whether a trace was drawn by counting light-green pixels.
''' </summary>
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

    ''' <summary>
    ''' The wide R wave, from sample 10, puts the tail of a complex in the next 20-sample window, and
    ''' puts R at the window's edge so the Q and S walks run past it.
    ''' </summary>
    <Theory>
    <InlineData("mitbih", 6, "5", "Q index:63 R peak index:67 S peak index:74 ")>
    <InlineData("simulate", 6, "5", "Q index:63 R peak index:67 S peak index:74 ")>
    <InlineData("mitbih", 10, "10", "Q index:63 R peak index:69 S peak index:75 ")>
    Public Sub QRS_detection_lists_complexes_intervals_rate_and_rhythm(ByVal kind As String, ByVal width As Integer, ByVal first As String, ByVal complex As String)
        UseFile(WriteFile(kind = "mitbih", 700, width), kind)
        Using f As New Form1()
            f.Show()
            ' Captured before the click so that the loop below can check the old images after
            ' Button5 replaces them.
            Dim plots() As Drawing.Image = {f.picGraph.Image, f.original.Image, f.Picdiff.Image, f.picvalue.Image}
            f.TextBox3.Text = first
            f.TextBox4.Text = "680"
            f.Button5.PerformClick()
            ' Each plot releases the image it replaces; a released image has no size.
            For Each replaced As Drawing.Image In plots
                Assert.Throws(Of ArgumentException)(Function() replaced.Width)
            Next
            Assert.StartsWith(complex, CStr(f.ListBox10.Items(0)))
            ' R peaks fall at samples 60, 348 and 636, all below 680, so three complexes and two
            ' R-R intervals are expected.
            Assert.Equal(3, f.ListBox10.Items.Count)
            Assert.Equal(2, f.ListBox4.Items.Count)
            ' Intervals of 288 samples at 360 Hz give 360 × 60 / 288 = 75 bpm, which falls in the
            ' 70 to 80 range and is classed as Normal.
            Assert.InRange(CDbl(f.TextBox5.Text), 70, 80)
            Assert.Equal("Normal", f.Textbox9.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Copies the image into a Bitmap and compares full ARGB values, so only pixels of exactly
    ''' Color.LightGreen count.
    ''' </summary>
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
        ' With 300 lines, the file holds the complex at sample 60 and the start of the next one.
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
            ' Kept below the file's 300 lines, as 680 is kept below 700 in the detection test.
            f.TextBox4.Text = "290"
            f.Button6.PerformClick()
            Assert.True(GreenPixels(f.picGraph.Image) > 0)
        End Using
    End Sub
End Class
