''' <summary>
''' A project: its line arrays, 1 to numeroDeLineArrays, and its speakers, 1 to numeroDeSpeakers.
''' </summary>
Public Class Projecto
    Public numeroDeLineArrays As Integer
    Public lineArray(200) As Line_array
    Public numeroDeSpeakers As Integer
    Public speaker(200) As Speaker
End Class
