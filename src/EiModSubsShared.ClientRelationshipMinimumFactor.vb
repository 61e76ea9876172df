' Converts a relationship rating phrase into an integer factor, rising in steps of 10 from -20 at
' "very poor" to 60 at "perfect".
Imports System.Math
Imports System.Data.SqlTypes
Imports System.Data.Odbc

Partial Module EiModSubsShared
    ''' <summary>
    ''' p2 is written only when p1 matches a listed phrase; any other text, including Nothing or an
    ''' empty string, leaves the caller's value unchanged.
    ''' </summary>
    Public Sub Extract_Client_Relationship_Minimum_Factor(p1 As String, ByRef p2 As Int32)
        Select Case p1
            Case "extremely poor"
                ' This value breaks the step-of-10 pattern used by the other phrases.
                p2 = -999
            Case "very poor"
                p2 = -20
            Case "poor"
                p2 = -10
            Case "satisfactory"
                p2 = 0
            Case "fairly good"
                p2 = 10
            Case "good"
                p2 = 20
            Case "very good"
                p2 = 30
            Case "extremely good"
                p2 = 40
            Case "excellent"
                p2 = 50
            Case "perfect"
                p2 = 60
        End Select

    End Sub

End Module
