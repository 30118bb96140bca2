''' <summary>
''' The saved export settings that Dai_exporttxt._ReadConfig reads back with a BinaryFormatter:
''' the file type, data format and option format, and the chosen field lists of the three tabs
''' (R, F and L; 1 the fields to choose from, 2 the fields chosen).
''' </summary>
<Serializable()> _
Public Class Loan
    Public _Opentext As Boolean
    Public _Texport1 As Boolean
    Public _Texport2 As Boolean
    Public _Texport3 As Boolean
    Public _Texport4 As Boolean
    Public _numformat As String
    Public _dateformat As String
    Public _extractdt As Boolean
    Public _date As String
    Public _time As String
    Public _Toption1 As Boolean
    Public _Toption2 As Boolean
    Public _Toption3 As Boolean
    Public _Toption4 As Boolean
    Public _frontsymbol As Boolean
    Public _frontsymbolvalue As String
    Public _midlesymbol As Boolean
    Public _midlesymbolvalue As String
    Public _symbol As Boolean
    Public _space As Boolean
    Public _backsymbol As Boolean
    Public _backsymbolvalue As String
    Public _listR1 As New ArrayList
    Public _listR2 As New ArrayList
    Public _listF1 As New ArrayList
    Public _listF2 As New ArrayList
    Public _listL1 As New ArrayList
    Public _listL2 As New ArrayList
End Class
