Public Class EiFrmTemAnaGrad

    ' Grade_Performance rounds its input to two decimals, so every value it can tell apart is a
    ' whole number of hundredths. The scan below walks those values from -m_scan_limit to
    ' m_scan_limit hundredths (-100 to 100), which spans every band bound Grade_Performance uses.
    Private Const m_scan_limit As Integer = 10000

    Private Sub EiFrmTemAnaGrad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '---------------
        'Show the grading scales of the history screen that opened this form. The callers set
        'g_mode_string(1, 1) to the Grade_Performance code: CLI, CON or PRJ
        '-------------------------------------------------------------------------
        Select Case g_mode_string(1, 1)
            Case "CLI"
                lbl_current.Text = "CLIENT GRADINGS"
                lbl_scale_1.Text = "Current relationship"
                Call Display_Scale("CLI", 1, Dgv_Grades_1)
                lbl_scale_2.Text = "Affect on the relationship"
                Call Display_Scale("CLI", 2, Dgv_Grades_2)
            Case "CON"
                lbl_current.Text = "CONSULTANT GRADINGS"
                lbl_scale_1.Text = "Factors affecting build costs"
                Call Display_Scale("CON", 1, Dgv_Grades_1)
                ' CON has one option only, so the second scale is hidden and the form narrowed.
                lbl_scale_2.Visible = False
                Dgv_Grades_2.Visible = False
                Me.ClientSize = New System.Drawing.Size(400, 416)
            Case "PRJ"
                lbl_current.Text = "PROJECT MANAGER GRADINGS"
                lbl_scale_1.Text = "Basic and overall grading"
                Call Display_Scale("PRJ", 1, Dgv_Grades_1)
                lbl_scale_2.Text = "Affect of time, bonus, job location and taking over"
                Call Display_Scale("PRJ", 2, Dgv_Grades_2)
        End Select

    End Sub

    ''' <summary>
    ''' Fills grid p3 with one row per band of Grade_Performance code p1, option p2: the range of
    ''' values and the word they are graded with. The bands come from calling Grade_Performance
    ''' for every hundredth in the scan; a band ends where the word changes.
    ''' </summary>
    Private Sub Display_Scale(ByVal p1 As String, ByVal p2 As Integer, ByVal p3 As DataGridView)

        Dim grade As String = ""
        Dim band_grade As String = ""
        Dim band_first As Integer = -m_scan_limit
        Dim has_lower As Boolean = False
        Dim lower As Integer
        Dim lower_in As Boolean
        Dim bound As Integer
        Dim bound_in_lower As Boolean
        Dim ii As Integer

        p3.Rows.Clear()

        For ii = -m_scan_limit To m_scan_limit
            Grade_Performance(p1, p2, ii / 100, grade)
            If ii = -m_scan_limit Then
                band_grade = grade
            ElseIf grade <> band_grade Then
                ' The word changes between ii - 1 and ii. Whichever of the two is the rounder
                ' number is the bound: if it is ii - 1 the band below includes it (a <= test),
                ' if it is ii the band above does (a < test).
                If Decimal_Places(ii - 1) <= Decimal_Places(ii) Then
                    bound = ii - 1
                    bound_in_lower = True
                Else
                    bound = ii
                    bound_in_lower = False
                End If
                Call Add_Band(p3, band_grade, band_first, ii - 1, has_lower, lower, lower_in, _
                              True, bound, bound_in_lower)
                has_lower = True
                lower = bound
                lower_in = Not bound_in_lower
                band_first = ii
                band_grade = grade
            End If
        Next

        Call Add_Band(p3, band_grade, band_first, m_scan_limit, has_lower, lower, lower_in, _
                      False, 0, False)

        p3.ClearSelection()

    End Sub

    ''' <summary>
    ''' Adds one band to grid p1. p3 and p4 are the first and last hundredths graded p2; p5 to p7
    ''' and p8 to p10 say whether the band has a lower and upper bound, where it lies and whether
    ''' the band includes it. A band with no lower or no upper bound runs on past the scan.
    ''' </summary>
    Private Sub Add_Band(ByVal p1 As DataGridView, ByVal p2 As String, _
                         ByVal p3 As Integer, ByVal p4 As Integer, _
                         ByVal p5 As Boolean, ByVal p6 As Integer, ByVal p7 As Boolean, _
                         ByVal p8 As Boolean, ByVal p9 As Integer, ByVal p10 As Boolean)

        Dim range As String

        If p3 = p4 Then
            range = Value_Text(p3)
        ElseIf Not p5 Then
            If p10 Then
                range = Value_Text(p9) & " or less"
            Else
                range = "below " & Value_Text(p9)
            End If
        ElseIf Not p8 Then
            If p7 Then
                range = Value_Text(p6) & " or more"
            Else
                range = "above " & Value_Text(p6)
            End If
        Else
            If p7 Then
                range = "from " & Value_Text(p6)
            Else
                range = "over " & Value_Text(p6)
            End If
            If p10 Then
                range = range & " to " & Value_Text(p9)
            Else
                range = range & " to under " & Value_Text(p9)
            End If
        End If

        p1.Rows.Add(range, p2)

    End Sub

    ''' <summary>
    ''' Number of decimals needed to write p1 hundredths: 0, 1 or 2.
    ''' </summary>
    Private Function Decimal_Places(ByVal p1 As Integer) As Integer
        If p1 Mod 100 = 0 Then
            Return 0
        ElseIf p1 Mod 10 = 0 Then
            Return 1
        Else
            Return 2
        End If
    End Function

    ''' <summary>
    ''' p1 hundredths written as a number, e.g. -2000 as "-20" and 50 as "0.5".
    ''' </summary>
    Private Function Value_Text(ByVal p1 As Integer) As String
        Return Format(p1 / 100, "0.##")
    End Function

End Class
