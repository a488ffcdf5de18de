''' <summary>
''' The channels chosen for the dashboard tiles and the Graph page's traces, with their units.
''' SelectionForm sets them, and Main reads them when it shows live values and draws Chart2.
''' </summary>
Public Module Globals
    Public FirstGraph As String
    Public FirstGraphUnit As String
    Public SecondGraph As String
    Public SecondGraphUnit As String
    Public ThirdGraph As String
    Public ThirdGraphUnit As String
    Public UpperLeft As String
    Public UpperLeftUnit As String
    Public UpperRight As String
    Public UpperRightUnit As String
    Public LowerLeft As String
    Public LowerLeftUnit As String
    Public LowerRight As String
    Public LowerRightUnit As String
    Public BigUpper As String
    Public BigUpperUnit As String
    Public BigLower As String
    Public BigLowerUnit As String
End Module
