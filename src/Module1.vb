' Module-level public fields that hold state shared across the program: a path, two large arrays
' and several settings.
Imports System.IO
Module Module1

  Public path As String

  ''' <summary>
  ''' VB array bounds are inclusive, so this array and the next each have 500001 elements, indexed 0
  ''' through 500000.
  ''' </summary>
  Public diffr(500000) As Double
  Public diffrs(500000) As String

  Public p_average_min_peak As Integer
  Public p_average_max_peak As Integer
  Public p_number_of_lines As Integer

  Public p_sampling_frequincy As Integer
  Public p_how_many_seconds As Double
  Public whichsource As String
  Public channel As String
  Public qrs_sample_lenght As Integer

End Module
