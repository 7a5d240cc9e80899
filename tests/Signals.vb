Imports System.Globalization

''' <summary>
''' Writes synthetic ECG files: a 1.5 mV R wave of the given width and a 0.3 mV S wave every 288
''' samples (75 bpm at 360 Hz), first at sample 60, on a flat baseline.
''' </summary>
Module Signals
    Function Sample(ByVal n As Integer, ByVal width As Integer) As Double
        Dim d As Integer = (n - 60 + 144) Mod 288 - 144
        Return 1.5 * Math.Exp(-(d / width) ^ 2) - 0.3 * Math.Exp(-((d - 2 * width) / 4) ^ 2)
    End Function

    Function WriteFile(ByVal mitbih As Boolean, ByVal lines As Integer, Optional ByVal width As Integer = 6) As String
        Dim file As String = Path.GetTempFileName()
        Using w As New StreamWriter(file)
            For n As Integer = 1 To lines
                If mitbih Then
                    w.WriteLine(String.Format(CultureInfo.InvariantCulture, "{0,8}{1,7:0.000} {2,7:0.000}", n, Sample(n, width), 0))
                Else
                    w.WriteLine(Sample(n, width).ToString("0.000", CultureInfo.InvariantCulture))
                End If
            Next
        End Using
        Return file
    End Function

    ''' <summary>Stores the settings as the source form does.</summary>
    Sub UseFile(ByVal file As String, ByVal kind As String)
        Module1.path = file
        whichsource = kind
        channel = "1"
        p_sampling_frequincy = 360
        qrs_sample_lenght = 15
        p_average_min_peak = -100
        p_average_max_peak = 100
        p_number_of_lines = IO.File.ReadAllLines(file).Length
    End Sub
End Module
