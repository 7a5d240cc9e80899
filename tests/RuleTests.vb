''' <summary>
''' Checks Form1's calculation methods one at a time on a shown form. Before each call, the test
''' sets the shared module settings that the method reads. Shown builds and displays a Form1, which
''' each test disposes with Using.
''' </summary>
Public Class RuleTests
    Private Shared Function Shown() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The cases sit on and just past each limit: 60 and 100 count as Normal, 59 and 101 fall
    ''' outside that range, and a rate of 4 is Asystole.
    ''' </summary>
    <Theory>
    <InlineData(60, "Normal")>
    <InlineData(100, "Normal")>
    <InlineData(59, "Sinus Bradycardia")>
    <InlineData(101, "Sinus Tachycardia")>
    <InlineData(4, "Asystole")>
    Public Sub Rhythm_is_classified_by_the_inclusive_limits(ByVal rate As Double, ByVal rhythm As String)
        Using f As Form1 = Shown()
            Assert.Equal(rhythm, f.rhytm_check(rate))
        End Using
    End Sub

    <Fact>
    Public Sub Heart_rate_comes_from_the_interval_and_sampling_frequency()
        p_sampling_frequincy = 360
        Using f As Form1 = Shown()
            ' 288 samples at 360 Hz span 0.8 s, so 60 / 0.8 gives 75 bpm, compared to nine decimal
            ' places.
            Assert.Equal(75.0, f.findbpm(288), 9)
        End Using
    End Sub

    ''' <summary>Six lines, so that readfile's bound (p_number_of_lines - 1) reaches line 5.</summary>
    Private Shared Function FiveSamples() As String
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"0.0", "0.0", "0.0", "1.0", "2.0", "0.0"})
        UseFile(file, "simulate")
        Return file
    End Function

    <Fact>
    Public Sub Derivative_uses_the_five_point_formula_on_decimal_point_samples()
        FiveSamples()
        Using f As Form1 = Shown()
            Assert.Equal(0.5, f.differentiate(5), 9)
        End Using
    End Sub

    <Fact>
    Public Sub Readfile_returns_nothing_at_and_past_its_bound()
        Dim file As String = FiveSamples()
        Using f As Form1 = Shown()
            ' Index 5 yields the fifth line, 2.0, while index 6 yields Nothing.
            Assert.Equal("2.0", f.readfile(file, 0, 5))
            Assert.Null(f.readfile(file, 0, 6))
        End Using
    End Sub

    <Fact>
    Public Sub MitBih_channels_are_read_from_their_fixed_columns()
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"       1  0.250  -0.100", "       2  0.000   0.000"})
        UseFile(file, "mitbih")
        Using f As Form1 = Shown()
            ' Column 1 holds 0.250 and column 2 holds -0.100; NewValue returns 250 and -100, and
            ' getrealvalue returns -0.1, so NewValue scales the column value by 1000.
            Assert.Equal(250, f.NewValue(1))
            channel = "2"
            Assert.Equal(-100, f.NewValue(1))
            Assert.Equal(-0.1, f.getrealvalue(1), 9)
        End Using
    End Sub
End Class
