Option Strict Off
Option Explicit On
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form Specific Code"
#Region "Instance Data"

    ' Max height and width of our window (set in the form load event)
    Dim wid As Integer
    Dim hgt As Integer
    ''' <summary>
    ''' Set in Form1_Load to 800 by 400; used by the original and differentiated plots.
    ''' </summary>
    Dim wido As Integer
    Dim hgto As Integer
    ''' <summary>
    ''' Status strip size, 700 by 50.
    ''' </summary>
    Dim widw As Integer
    Dim hgtw As Integer

    ''' <summary>
    ''' Running sum of squared derivative values over the current 20-sample window; the caller
    ''' clears it after qrsdet3 has seen the 20th sample.
    ''' </summary>
    Dim total As Double

    ''' <summary>
    ''' Sums of squared values around the R peak, each compared with 50000 to accept a QRS. Both
    ''' paths clear them every 20 samples.
    ''' </summary>
    Dim backtotal As Double
    Dim forwardtotal As Double
    ''' <summary>
    ''' Index of the last accepted S point; the next S must lie more than qrs_sample_lenght samples
    ''' beyond it. It is not reset between runs.
    ''' </summary>
    Dim sindex As Integer
    ''' <summary>
    ''' Counts samples from 1 to 20. qrsdet3 acts on a window only when this equals 20, so the reset
    ''' must come after that call, not before.
    ''' </summary>
    Dim kackere As Integer
    Dim howmanyqrs As Integer
    ''' <summary>
    ''' Squared derivative by sample index, filled around a candidate peak; it must be sized past
    ''' the last sample plus qrs_sample_lenght.
    ''' </summary>
    Dim verikayit() As Double
    Dim signal_file() As String
    Dim carp As Double
    Dim bol As Double
    Dim realvalue As Double
    Dim hbr As Double
    Dim possibble_rhytm_problem As String
    Dim sampling_frequincy As Integer

    Dim signal() As String

    Dim number_of_lines As Integer

    ''' <summary>
    ''' Last y of each plot, set as side effects by normalize, normalizeoriginal and normalizediff.
    ''' </summary>
    Dim m_Y, m_Y2, m_Y3 As Integer
    Dim the_value As String
    Dim the_Value_Original As String
    Dim the_Value_Diff As String

    ''' <summary>
    ''' Per-sample marker for the red trace; traceline sets detected QRS spans to -50.
    ''' </summary>
    Dim createsignal() As Integer

    ' Bitmap object for our entire image
    Dim bm As Bitmap
    Dim bm2 As Bitmap
    Dim bm3 As Bitmap
    Dim bm5 As Bitmap
    ' Graphics object connected to our bitmap
    Dim gr, gr2, gr3, gr5 As Graphics

    Friend WithEvents picvalue As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Textbox9 As System.Windows.Forms.TextBox
    Friend WithEvents original As System.Windows.Forms.PictureBox
    Friend WithEvents picGraph As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents Picdiff As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox

#End Region

    '------------------------------------------------------------------------------------
    '- OnLoad - Form
    '------------------------------------------------------------------------------------

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        backtotal = 0

        wid = 400
        hgt = 300
        ' Instantiate the bitmap object and associated graphics object
        bm = New Bitmap(wid, hgt)
        gr = Graphics.FromImage(bm)
        ' Set the background color to black
        gr.Clear(Color.Black)
        ' Assign this to the picture box on our form
        picGraph.Image = bm

        wido = 800
        hgto = 400
        ' Instantiate the bitmap object and associated graphics object
        bm2 = New Bitmap(wido, hgto)
        gr2 = Graphics.FromImage(bm2)
        ' Set the background color to black
        gr2.Clear(Color.Black)
        ' Assign this to the picture box on our form
        original.Image = bm2

        bm3 = New Bitmap(wid, hgt)
        gr3 = Graphics.FromImage(bm3)
        gr3.Clear(Color.Black)
        Picdiff.Image = bm3

        widw = 700
        hgtw = 50
        bm5 = New Bitmap(widw, hgtw)
        gr5 = Graphics.FromImage(bm5)
        gr5.Clear(Color.Red)
        picvalue.Image = bm5

    End Sub

    ''' <summary>
    ''' Plots every sample of the file. Each NewValue call reopens and rescans the file, so the cost
    ''' grows with the square of its length.
    ''' </summary>
    Private Sub DrawGraph()
        Dim g As Integer
        ' Set old Y-Coord
        Dim old_y_coord As Integer = m_Y
        For g = 1 To p_number_of_lines - 1
            NewValue(g)
            ' normalize sets bol and m_Y as side effects; PlotValue reads both.
            normalize(CInt(the_value))
            PlotValue(g, bol, the_value, old_y_coord, m_Y)
            old_y_coord = m_Y
        Next
    End Sub

    Function normalize(ByVal the_value As Integer) As Double
        ' Net scale: simulate divides the input by 100 and mitbih by 10, each rounded. For
        ' example, mitbih 250 gives 25, plotted at y -25 because screen y grows downward.
        carp = CDbl(Replace(the_value, ".", ",")) * 100000
        If whichsource = "simulate" Then
            bol = Math.Round(carp / 10000000)
        End If
        If whichsource = "mitbih" Then
            bol = Math.Round(carp / 1000000)
        End If
        m_Y = CInt(bol) * -1
        Return m_Y
    End Function

    Function normalizeoriginal(ByVal the_value As Integer) As Double
        carp = CDbl(Replace(the_value, ".", ",")) * 100000
        If whichsource = "simulate" Then
            bol = Math.Round(carp / 10000000)
        End If
        If whichsource = "mitbih" Then
            bol = Math.Round(carp / 1000000)
        End If
        m_Y2 = CInt(bol) * -1
        Return m_Y2
    End Function

    ''' <summary>
    ''' Ten times the scale of normalize: simulate divides by 10 and mitbih keeps the value. For
    ''' example, mitbih 37 plots at -37.
    ''' </summary>
    Function normalizediff(ByVal the_value As Integer) As Double
        carp = CDbl(Replace(the_value, ".", ",")) * 100000
        If whichsource = "simulate" Then
            bol = Math.Round(carp / 1000000)
        End If
        If whichsource = "mitbih" Then
            bol = Math.Round(carp / 100000)
        End If
        m_Y3 = CInt(bol) * -1
        Return m_Y3
    End Function

    ''' <summary>
    ''' MIT-BIH lines are fixed-width: channel 1 is characters 9 to 15 and channel 2 is characters
    ''' 17 to 23.
    ''' </summary>
    Function NewValue(ByVal which_line As Integer) As Integer
        Dim carp As String

        If whichsource = "simulate" Then
            the_value = readfile(path, number_of_lines, which_line)
            m_Y = CInt(the_value)
        End If
        If whichsource = "mitbih" Then
            the_value = readfile(path, number_of_lines, which_line)

            If channel = "1" Then
                carp = Mid(the_value, 9, 7)
            End If
            If channel = "2" Then
                carp = Mid(the_value, 17, 7)
            End If
            the_value = carp
            m_Y = CInt(the_value)

        End If
        Return m_Y
    End Function

    Function getrealvalue(ByVal which_line As Integer) As Double
        Dim carp As String
        If whichsource = "simulate" Then
            ' Dots become commas before CDbl, which parses with the current culture; this matches
            ' cultures that use a comma as the decimal separator.
            the_value = Replace(readfile(path, number_of_lines, which_line), ".", ",")
            realvalue = CDbl(the_value)
        End If

        If whichsource = "mitbih" Then
            the_value = readfile(path, number_of_lines, which_line)
            If channel = "1" Then
                carp = Mid(the_value, 9, 7)
            End If
            If channel = "2" Then
                carp = Mid(the_value, 17, 7)
            End If
            the_value = Replace(carp, ".", ",")
            realvalue = CDbl(the_value)

        End If
        Return realvalue
    End Function

    ''' <summary>
    ''' Redraws the status strip for one sample. Both peak checks run; when both match, the maximum
    ''' message wins because it is set last.
    ''' </summary>
    Private Sub writeValue(ByVal i As Integer, ByVal bol As Double, ByVal the_value As String, ByVal old_y As Integer, ByVal new_y As Integer)

        Dim bm5 As New Bitmap(widw, hgtw)
        Dim txt As String
        Dim font7 As New Font("Verdana", 7)
        Dim font8 As New Font("Verdana", 8)
        Dim gr5 As Graphics = Graphics.FromImage(bm5)
        gr5.Clear(Color.Red)
        txt = ""
        If bol <= p_average_min_peak Then
            txt = "Detected minimum peak"
        End If
        If CInt(bol) >= p_average_max_peak Then
            txt = "Detected maximum peak"
        End If

        Dim w As String = " Sample:" & i & " Sample Value:" & Trim(the_value) & " Round Value:" & bol & " Coordinate x1:" & wid - 2 & " Coordinate y1:" & old_y + 25 & " Coordinate x2:" & wid - 1 & " Coordinate y2:" & new_y + 25
        gr5.DrawString(w, font7, Brushes.White, 8, 5)
        gr5.DrawString(txt, font8, Brushes.Red, 9, 20)
        gr5.DrawString(txt, font8, Brushes.Red, 9, 20)
        gr5.Dispose()
        font7.Dispose()
        font8.Dispose()

        Dim old_image As Image = picvalue.Image
        picvalue.Image = bm5
        old_image.Dispose()
        picvalue.Update()
    End Sub

    ''' <summary>
    ''' Scrolling plot: the previous image is copied one pixel left and the new segment is drawn in
    ''' the last two columns. Adding 200 puts zero at y 200 of the 300-pixel bitmap.
    ''' </summary>
    Private Sub PlotValue(ByVal i As Integer, ByVal bol As Double, ByVal the_value As String, ByVal old_y As Integer, ByVal new_y As Integer)
        ' Create a new bitmap
        Dim bm As New Bitmap(wid, hgt)
        Dim gr As Graphics = Graphics.FromImage(bm)
        Dim graphv As Integer = 200
        gr.Clear(Color.Black)
        ' Graph new chart data
        gr.DrawImage(picGraph.Image, -1, 0)
        gr.DrawLine(Pens.LightGreen, wid - 2, old_y + graphv, wid - 1, new_y + graphv)
        gr.Dispose()
        ' Assign this to the picture box, then release the image it replaces
        Dim old_image As Image = picGraph.Image
        picGraph.Image = bm
        old_image.Dispose()
        ' Force a re-draw of the the picture box
        picGraph.Update()
    End Sub

    ''' <summary>
    ''' Same scrolling scheme around y 200. The red trace sits at 350 plus createsignal(i), so
    ''' samples marked by traceline draw at 300.
    ''' </summary>
    Private Sub PlotOriginalSignal(ByVal i As Integer, ByVal bol As Double, ByVal the_value_original As String, ByVal old_y As Integer, ByVal new_y As Integer)
        ' Create a new bitmap
        Dim bm2 As New Bitmap(wido, hgto)
        Dim gr As Graphics = Graphics.FromImage(bm2)
        Dim yer As Integer = 200
        gr.Clear(Color.Black)
        ' Graph new chart data
        gr.DrawImage(original.Image, -1, 0)
        gr.DrawLine(Pens.LightGreen, wido - 2, old_y + yer, wido - 1, new_y + yer)
        gr.DrawLine(Pens.Red, wido - 2, createsignal(i) + 350, wido - 1, createsignal(i) + 350)
        gr.Dispose()
        ' Assign this to the picture box, then release the image it replaces
        Dim old_image As Image = original.Image
        original.Image = bm2
        old_image.Dispose()
        ' Force a re-draw of the the picture box
        original.Update()
    End Sub

    Private Sub PlotDiffSignal(ByVal i As Integer, ByVal bol As Double, ByVal the_value_diff As String, ByVal old_y As Integer, ByVal new_y As Integer)
        ' Create a new bitmap
        Dim bm3 As New Bitmap(wido, hgto)
        Dim gr As Graphics = Graphics.FromImage(bm3)
        ' Baseline at y 120.
        Dim yer As Integer = 120
        gr.Clear(Color.Black)
        ' Graph new chart data
        gr.DrawImage(Picdiff.Image, -1, 0)
        gr.DrawLine(Pens.LightGreen, wido - 2, old_y + yer, wido - 1, new_y + yer)
        gr.Dispose()
        ' Assign this to the picture box, then release the image it replaces
        Dim old_image As Image = Picdiff.Image
        Picdiff.Image = bm3
        old_image.Dispose()
        ' Force a re-draw of the the picture box
        Picdiff.Update()
    End Sub

    ''' <summary>
    ''' Counts lines up to the first empty line or end of file, since ReadLine returns Nothing at
    ''' the end and Len of Nothing is 0. A blank line stops the count early.
    ''' </summary>
    Private Sub countfile(ByVal path As String)
        Dim i As Integer
        Dim Objreader As IO.StreamReader
        Objreader = IO.File.OpenText(path)
        Do While Len(Objreader.ReadLine) <> 0
            i = i + 1
        Loop
        Objreader.Close()
        number_of_lines = i
    End Sub

    ''' <summary>
    ''' Reads sequentially to whichline on every call. The loop bound is p_number_of_lines - 1, so a
    ''' whichline below 1, or at or past that bound, returns Nothing.
    ''' </summary>
    Function readfile(ByVal path As String, ByVal num As Integer, ByVal whichline As Integer) As String

        Dim i As Integer
        i = 1
        Dim oText, xText As String
        Dim Objreader As IO.StreamReader
        Objreader = IO.File.OpenText(path)
        For i = 1 To p_number_of_lines - 1
            If i <> whichline Then
                xText = Objreader.ReadLine()
            End If
            If (i = whichline) Then
                oText = Objreader.ReadLine()
                Exit For
            End If
        Next i
        Objreader.Close()
        Return oText
    End Function

    ''' <summary>
    ''' CInt rounds half to even: 3700 lines at 360 Hz is 10.28, stored as 10.
    ''' </summary>
    Private Sub howmanyseconds(ByVal num_of_lines As Integer)
        sampling_frequincy = p_sampling_frequincy
        p_how_many_seconds = CInt(num_of_lines / sampling_frequincy)
    End Sub

    ''' <summary>
    ''' Fills signal_file and signal from index 1; both arrays must hold p_number_of_lines elements.
    ''' The return value is always Nothing.
    ''' </summary>
    Function readall(ByVal path As String, ByVal num As Integer) As String
        Dim t As Integer
        Dim carp As Double
        Dim carp_for_miltimeter As Double
        t = 1
        Dim Objreader As IO.StreamReader
        Dim oText As String
        Objreader = IO.File.OpenText(path)
        For t = 1 To p_number_of_lines - 1
            signal_file(t) = Objreader.ReadLine()
            If whichsource = "simulate" Then
                ' The scaled value is the sample times 100, rounded: 0.237 becomes 24.
                carp = (CDbl(Replace(signal_file(t), ".", ",")) * 100000)
                carp_for_miltimeter = Math.Round(carp / 1000)
            End If
            If whichsource = "mitbih" Then
                If channel = "1" Then
                    signal_file(t) = Mid(signal_file(t), 9, 7)
                End If
                If channel = "2" Then
                    signal_file(t) = Mid(signal_file(t), 17, 7)
                End If
                carp = (CDbl(Replace(signal_file(t), ".", ",")) * 100000)
                carp_for_miltimeter = Math.Round(carp / 1000)
            End If

            signal(t) = carp_for_miltimeter
        Next
        Objreader.Close()
        Return oText
    End Function

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        DrawGraph()
    End Sub

    ''' <summary>
    ''' Converts samples to seconds, then to beats per minute: 288 samples at 360 Hz is 0.8 s, which
    ''' is 75 bpm. A zero interval yields positive infinity.
    ''' </summary>
    Public Function findbpm(ByVal rrinterval As Integer) As Double
        Return 60 / (rrinterval / p_sampling_frequincy)
    End Function

    Public Function findrtorinterval(ByVal bas As Integer, ByVal son As Integer) As Integer
        Dim carp As Integer
        carp = son - bas
        ListBox4.Items.Add("R to R interval between " & bas & " and " & son & ": " & carp)
        ListBox4.Refresh()
        Return carp
    End Function

    ''' <summary>
    ''' Limits come from TextBox7 and TextBox8 and are inclusive; non-numeric text makes CInt throw.
    ''' The asystole test runs last, so it overrides bradycardia below 5 bpm.
    ''' </summary>
    Public Function rhytm_check(ByVal hbr As Double) As String
        Dim good_min_hbr As Integer
        Dim good_max_hbr As Integer
        good_min_hbr = CInt(TextBox7.Text)
        good_max_hbr = CInt(TextBox8.Text)
        If hbr >= good_min_hbr And hbr <= good_max_hbr Then
            possibble_rhytm_problem = "Normal"
        End If
        If hbr < good_min_hbr Then
            possibble_rhytm_problem = "Sinus Bradycardia"
        End If
        If hbr > good_max_hbr Then
            possibble_rhytm_problem = "Sinus Tachycardia"
        End If
        If hbr < 5 Then
            possibble_rhytm_problem = "Asystole"
        End If
        Return possibble_rhytm_problem
    End Function

    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim source_form As New source

        source_form.Show()
    End Sub

    ''' <summary>
    ''' Processes samples TextBox3 to TextBox4 inclusive. Both branches do the same work per sample.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim o As Integer
        Dim the_Sign As Double
        Dim the_Sign_Normalized As Double
        Dim the_Sign2 As Double
        ' Starting from the stored y values lets a second run continue the lines from where the
        ' last one stopped.
        Dim old_y_coord As Integer = m_Y
        Dim old_y_coord_Original As Integer = m_Y2
        Dim old_y_coord_Diff As Integer = m_Y3
        Dim new_y_coord As Integer
        ReDim Preserve verikayit(p_number_of_lines + qrs_sample_lenght + 1)
        ReDim Preserve createsignal(p_number_of_lines + qrs_sample_lenght + 1)
        If whichsource = "mitbih" Then
            For o = CInt(TextBox3.Text) To CInt(TextBox4.Text)
                new_y_coord = NewValue(o)
                ' The derivative is scaled by 1000 and then squared: 0.05 becomes 50, then 2500.
                the_Sign = differentiate(o) * 1000
                the_Sign2 = square(the_Sign)
                ListBox3.Items.Add(CStr(the_Sign2))
                ListBox3.Refresh()
                ' normalize must precede writeValue and PlotValue, which read the bol and m_Y it
                ' sets.
                the_Sign_Normalized = normalize(CInt(the_Sign2))
                the_value = CStr(the_Sign_Normalized)
                kackere = kackere + 1
                ' Must run before the reset below, because qrsdet3 only averages and searches when
                ' kackere is 20.
                qrsdet3(the_Sign2, o)
                If kackere = 20 Then

                    ListBox3.Items.Clear()
                    ListBox3.Refresh()
                    kackere = 0
                    backtotal = 0
                    forwardtotal = 0
                    total = 0
                End If
                writeValue(o, bol, the_value, old_y_coord, m_Y)
                PlotValue(o, bol, the_value, old_y_coord, m_Y)
                old_y_coord = m_Y
                the_Value_Original = CStr(normalizeoriginal(new_y_coord))
                PlotOriginalSignal(o, bol, the_Value_Original, old_y_coord_Original, m_Y2)
                old_y_coord_Original = m_Y2

                the_Value_Diff = CStr(normalizediff(CInt(the_Sign)))
                PlotDiffSignal(o, bol, the_Value_Diff, old_y_coord_Diff, m_Y3)
                old_y_coord_Diff = m_Y3


            Next
        End If

        If whichsource = "simulate" Then
            For o = CInt(TextBox3.Text) To CInt(TextBox4.Text)
                new_y_coord = NewValue(o)
                the_Sign = differentiate(o) * 1000
                the_Sign2 = square(the_Sign)
                ListBox3.Items.Add(CStr(the_Sign2))
                ListBox3.Refresh()
                the_Sign_Normalized = normalize(CInt(the_Sign2))
                the_value = CStr(the_Sign_Normalized)

                kackere = kackere + 1
                qrsdet3(the_Sign2, o)
                If kackere = 20 Then
                    kackere = 0
                    backtotal = 0
                    forwardtotal = 0
                    total = 0
                    ListBox3.Items.Clear()
                    ListBox3.Refresh()

                End If
                writeValue(o, bol, the_value, old_y_coord, m_Y)
                PlotValue(o, bol, the_value, old_y_coord, m_Y)
                old_y_coord = m_Y

                the_Value_Original = CStr(normalizeoriginal(new_y_coord))
                PlotOriginalSignal(o, bol, the_Value_Original, old_y_coord_Original, m_Y2)
                old_y_coord_Original = m_Y2

                the_Value_Diff = CStr(normalizediff(CInt(the_Sign)))
                PlotDiffSignal(o, bol, the_Value_Diff, old_y_coord_Diff, m_Y3)
                old_y_coord_Diff = m_Y3

            Next
        End If

        ' Clears the R-peak list and count so the next run's first interval is not measured
        ' against this run's last peak.
        ListBox8.Items.Clear()
        ListBox9.Items.Clear()
        Label4.Text = "0"
        howmanyqrs = 0
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim o As Integer
        Dim old_y_coord As Integer = m_Y
        Dim the_Sign As Double
        ' Plots only the scaled derivative, without squaring or detection.
        For o = CInt(TextBox3.Text) To CInt(TextBox4.Text)
            the_Sign = differentiate(o) * 1000
            the_Sign = normalize(CInt(the_Sign))
            the_value = CStr(the_Sign)
            PlotValue(o, bol, the_value, old_y_coord, m_Y)
            old_y_coord = m_Y
        Next
    End Sub


    ''' <summary>
    ''' Squaring drops the sign, so falling and rising slopes count alike.
    ''' </summary>
    Function square(ByVal value As Double) As Double
        Return value * value
    End Function

    ''' <summary>
    ''' Five-point derivative 0.1 * (2x[n] + x[n-1] - x[n-3] - 2x[n-4]); for example, samples 0, 0,
    ''' 0, 1, 2 ending at n give 0.5. whichline - 4 must be at least 1, and each call rereads the
    ''' file five times.
    ''' </summary>
    Function differentiate(ByVal whichline As Integer) As Double

        Dim t As Integer
        Dim ust As Double
        Dim real_signal(50000) As Double
        t = 5

        real_signal(t) = getrealvalue(whichline)
        real_signal(t - 1) = getrealvalue(whichline - 1)
        real_signal(t - 2) = getrealvalue(whichline - 2)
        real_signal(t - 3) = getrealvalue(whichline - 3)
        real_signal(t - 4) = getrealvalue(whichline - 4)

        ust = (((2 * real_signal(t)) + (real_signal(t - 1))) - (real_signal(t - 3)) - (2 * real_signal(t - 4)))
        Return 0.1 * ust
    End Function

    ''' <summary>
    ''' Runs on every sample but searches only on the 20th, when the mean of the window's 20 squared
    ''' values exceeds 3000. average_value is local, so it is 0 on other samples.
    ''' </summary>
    Public Function qrsdet3(ByVal value_after_diffandsquare As Double, ByVal check As Integer) As Array
        Dim back_index, forward_index As Integer
        Dim the_q_pick, the_s_pick As Integer
        Dim above_threshold As String
        Dim rpeak_val As Double
        Dim rpeak_ind As Integer
        Dim i As Integer
        Dim qrsarray As Array
        Dim chtrigger As String
        Dim rtor_interval As Integer
        Dim qrslenght_value As Double
        Dim i_half As Integer
        Dim average_value As Double
        ' CInt rounds half to even: a length of 15 gives 8 on each side, and 13 gives 6.
        i_half = CInt(qrs_sample_lenght / 2)
        chtrigger = "no"
        above_threshold = "no"
        rpeak_val = -500
        ListBox2.Items.Add(value_after_diffandsquare)
        ListBox2.Refresh()
        ListBox5.Items.Add(CStr(check))
        ListBox5.Refresh()
        ' The window lists are cleared after the 20th value has been added, so they restart empty.
        If kackere = 20 Then
            ListBox6.Items.Clear()
            ListBox7.Items.Clear()
            ListBox2.Items.Clear()
            ListBox5.Items.Clear()
        End If
        Dim forupdownAverage(25) As Double
        total = total + value_after_diffandsquare
        If kackere = 20 Then
            average_value = total / 20
            TextBox10.Text = CStr(average_value)
            TextBox10.Refresh()
        End If

        If average_value > 3000 Then
            above_threshold = "yes"

            ' Recomputes the squared derivative for each sample within i_half of the current one
            ' and keeps the first largest value as the R peak.
            For i = check - i_half To check + i_half
                Dim k As Double
                k = square(differentiate(i) * 1000)
                verikayit(i) = k
                ListBox6.Items.Add(CStr(k))
                ListBox6.Refresh()
                ListBox7.Items.Add(CStr(i))
                ListBox7.Refresh()
                If k > rpeak_val Then
                    rpeak_val = k
                    rpeak_ind = i
                End If

                ' backtotal also gathers every window value here, before the Q walk below adds
                ' more.
                backtotal = backtotal + k

            Next
        End If
        If above_threshold = "yes" Then
            ' The walks below read up to i_half + 1 samples either side of R, which can lie past the
            ' window above, so those values are computed here too.
            For i = rpeak_ind - i_half - 1 To rpeak_ind + i_half + 1
                verikayit(i) = square(differentiate(i) * 1000)
            Next
            ' Walks back from R; the_q_pick ends at the lowest index where the value still rises
            ' toward the next sample.
            For back_index = rpeak_ind To rpeak_ind - i_half Step -1
                If verikayit(back_index - 1) < verikayit(back_index) Then
                    the_q_pick = back_index
                    backtotal = backtotal + verikayit(back_index)

                End If
            Next

            ' Walks forward; the_s_pick ends at the highest index whose next value is lower.
            For forward_index = rpeak_ind To rpeak_ind + i_half
                If verikayit(forward_index + 1) < verikayit(forward_index) Then
                    the_s_pick = forward_index
                    forwardtotal = forwardtotal + verikayit(forward_index)
                End If
            Next
            TextBox12.Text = CStr(backtotal)
            TextBox15.Text = CStr(forwardtotal)
            TextBox12.Refresh()
            TextBox15.Refresh()
            ' Both sums must exceed 50000, and S must lie more than qrs_sample_lenght past the
            ' previous S, so one complex is not counted twice.
            If backtotal > 50000 And forwardtotal > 50000 Then
                If the_s_pick > sindex + qrs_sample_lenght Then
                    chtrigger = "yes"
                    ' The result is in seconds: 36 samples at 360 Hz gives 0.1.
                    qrslenght_value = qrslenght(the_q_pick, the_s_pick)
                    ListBox10.Items.Add("Q index:" & CStr(the_q_pick) & " R peak index:" & CStr(rpeak_ind) & " S peak index:" & CStr(the_s_pick) & " Lenght of QRS:" & CStr(qrslenght_value))
                    ListBox10.Refresh()
                End If
            End If
        End If

        If chtrigger = "yes" Then
            traceline(the_q_pick, the_s_pick)
            ListBox8.Items.Add(CStr(rpeak_val))
            ' Str pads positive numbers with a leading space, which CInt accepts when reading them
            ' back.
            ListBox9.Items.Add(Str(rpeak_ind))
            ListBox8.Refresh()
            ListBox9.Refresh()
            ' The QRS count lives in Label4's text; howmanyqrs mirrors it and selects the last two
            ' R indexes from ListBox9 for the interval.
            Label4.Text = CStr(CInt(Label4.Text) + 1)
            Label4.Refresh()
            howmanyqrs = CInt(Label4.Text)
            sindex = the_s_pick
            If howmanyqrs > 1 Then
                rtor_interval = findrtorinterval(CInt(ListBox9.Items(howmanyqrs - 2)), CInt(ListBox9.Items(howmanyqrs - 1)))
                TextBox5.Text = CStr(findbpm(rtor_interval))
                ' CInt rounds the rate before classifying: 75.4 is checked as 75.
                Textbox9.Text = rhytm_check(CInt(TextBox5.Text))
                TextBox5.Refresh()
                Textbox9.Refresh()
            Else
                TextBox5.Text = "initial"
                Textbox9.Text = "Detecting"
                TextBox5.Refresh()
                Textbox9.Refresh()
            End If
        End If
        If ListBox6.Items.Count > 0 Then
            TextBox6.Text = "QRS"
            TextBox6.Refresh()
        Else
            TextBox6.Text = ""
            TextBox6.Refresh()
        End If
        ' Always returns Nothing; results go to the controls and fields.
        Return qrsarray
    End Function

    ''' <summary>
    ''' Marks samples Q to S inclusive; createsignal must cover sonindex.
    ''' </summary>
    Public Sub traceline(ByVal basindex As Integer, ByVal sonindex As Integer)
        Dim lineindex As Integer
        For lineindex = basindex To sonindex
            createsignal(lineindex) = -50
        Next
    End Sub

    Public Function qrslenght(ByVal basindex As Integer, ByVal sonindex As Integer) As Double
        Return (sonindex - basindex) / p_sampling_frequincy
    End Function
#End Region

    ''' <summary>
    ''' Each running process named tez gets its own prompt, and only Yes kills it.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Dim procs() As Process = Process.GetProcessesByName("tez")
        For Each p As Process In procs
            Dim r As MsgBoxResult
            r = MsgBox("Terminate " & p.ProcessName & "?", MsgBoxStyle.YesNo, "Terminate?")
            If r = MsgBoxResult.Yes Then p.Kill()
        Next
    End Sub
End Class
