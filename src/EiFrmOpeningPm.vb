Imports System.Data.OleDb
Public Class EiFrmOpeningPm

    Private Sub EiFrmOpeningPm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        g_crlf_single = vbCrLf
        ' This is two line breaks, used as a blank line inside message boxes.
        g_crlf_twice = g_crlf_single & vbCrLf
        g_competition_controller_mode = False   'used to distinguish between two different types of output

        Dim ver As System.Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
        ' Only the major and minor version are shown, so 4.2.x.x gives "VERSION: WNF.4.2" and a
        ' heading of "TORRITRO 4".
        lbl_version.Text = "VERSION: WNF." & ver.Major.ToString & "." & ver.Minor.ToString
        lbl_heading.Text = "TORRITRO " & ver.Major.ToString
    End Sub

    Private Sub Btn_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Select.Click
        'This allows a user to select the company database through the dialog box.  It opens it up and fetches all relevant details to be able to check that the teama/period has performed its end-of-period decisions.

        Dim ds As New DataSet
        Dim ada As OleDbDataAdapter
        Dim adb As OleDbDataAdapter
        Dim adc As OleDbDataAdapter
        Dim comp_name_pos As Integer, i As Integer, j As Integer, str_comp_name As String, str_comp_id As String, str_per_name, str_temp As String
        Dim str_team_no As String, str_period_no As String
        Dim r_param As DataRow, r_tdg As DataRow, r_team As DataRow
        Dim drArr() As DataRow

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            'the user did not select 'Cancel'
            g_dbsource = OpenFileDialog1.FileName

            str_temp = OpenFileDialog1.FileName
            ' Scans backwards for the last backslash (or the platform's separator), so the folder and
            ' the file name split there: "C:\Sim\AB_T3P2.dat" gives folder "C:\Sim" and name "AB_T3P2.dat".
            For comp_name_pos = Len(str_temp) To 1 Step -1
                If Mid(str_temp, comp_name_pos, 1) = "\" Or Mid(str_temp, comp_name_pos, 1) = System.IO.Path.DirectorySeparatorChar Then
                    Exit For
                End If
            Next
            g_database_folder = Microsoft.VisualBasic.Left(str_temp, comp_name_pos - 1)
            str_comp_name = Mid(str_temp, comp_name_pos + 1) 'this is the full file name

            ' These are substring matches on the upper-cased folder, so any folder path containing
            ' "WINDOWS" is refused.
            comp_name_pos = InStr(UCase(g_database_folder), "PROGRAM FILES")
            i = InStr(UCase(g_database_folder), "WINDOWS")
            If comp_name_pos <> 0 Or i <> 0 Then
                str_temp = "BECAUSE OF WINDOWS SECURITY FEATURES, DO NOT PUT YOUR COMPANY DATABASE IN THE 'PROGRAM FILES' OR 'WINDOWS' FOLDERS ON YOUR COMPUTER." & g_crlf_twice & _
                  "If you have done so, close the software down, and move your database to a more appropriate folder, as explained in the Torritro Installation Guide when the software was installed."
                MsgBox(str_temp, vbOKOnly + vbCritical, "Database Location")
                Exit Sub
            End If

            'this is to ensure that the company database has a valid name - and there are several checks always to make sure that all is well.  If not, then then user is told, goes into error, is informed about things, and then can reselect the company database
            comp_name_pos = InStr(str_comp_name, "_")
            ' An underscore missing or in the first position is rejected, so the competition
            ' identifier always has at least one character.
            If comp_name_pos <= 1 Then
                str_temp = "Database " & str_comp_name & " does not have a competition identifier"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If
            str_comp_id = Microsoft.VisualBasic.Left(str_comp_name, comp_name_pos - 1)

            str_per_name = Microsoft.VisualBasic.Right(str_comp_name, Len(str_comp_name) - comp_name_pos)

            comp_name_pos = InStr(UCase(str_per_name), ".DAT")
            If comp_name_pos = 0 Then
                str_temp = "Database " & str_comp_name & " does not have a valid extension"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If
            ' This drops the last four characters, so "T3P2.dat" becomes "T3P2".
            str_per_name = Microsoft.VisualBasic.Left(str_per_name, Len(str_per_name) - 4)

            comp_name_pos = InStr(UCase(str_per_name), "T")
            If comp_name_pos = 0 Then
                str_temp = "Database " & str_comp_name & " does not have a valid team identifier/number"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If
            comp_name_pos = comp_name_pos + 1
            i = InStr(UCase(str_per_name), "P")
            If i = 0 Then
                str_temp = "Database " & str_comp_name & " does not have a valid period identifier/number"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If
            ' P must sit at least two places after T, so the team number has at least one
            ' character. For "T3P2", T is at 1, the team number starts at 2, P is at 3, and the
            ' team text is 1 character long.
            If i <= comp_name_pos Then
                str_temp = "Database " & str_comp_name & " does not have valid team/period number structure"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If
            j = i - comp_name_pos
            ' Val reads only the leading digits and gives 0 for text that is not a number, so team
            ' 0 passes. The result is kept as a string and converted back for the range check.
            str_team_no = Val(Mid(str_per_name, comp_name_pos, j))
            If Not (str_team_no >= 0 And str_team_no <= 999) Then
                str_temp = "Database " & str_comp_name & " has an invalid team number"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If
            ' Everything after the P is the period number, so "T3P2" gives "2". Zero or text that
            ' is not a number is rejected.
            str_period_no = Val(Microsoft.VisualBasic.Right(str_per_name, Len(str_per_name) - i))
            If Not (str_period_no >= 1) Then
                str_temp = "Database " & str_comp_name & " has an invalid period number"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Exit Sub
            End If

            'This section is to provide a better response to the user if he/she tries to select a database that is in use by someone else. We would expect two players (or three, on a rare occasion) to use one database - NOT six!  So, here, we explain to the user that the software was not closed correctly (poss because the computer crashed?) and that the database has been locked up.  This occurs here because the Torritro database is always locked at certain times by someone, so check is always performed here and nowhere else. If the software is closed correctly, then the .ldb file disappears - but if not, then this section provides the remedy
            If Microsoft.VisualBasic.Right(UCase(g_dbsource), 4) = ".DAT" Then
                comp_name_pos = Len(g_dbsource)
                ' The lock file has the database's name with the last four characters replaced, so
                ' "AB_T3P2.dat" gives "AB_T3P2.ldb". While that file exists the database is not
                ' opened.
                str_per_name = Microsoft.VisualBasic.Left(g_dbsource, comp_name_pos - 4) & ".ldb"
                If System.IO.File.Exists(str_per_name) Then
                    str_temp = "The database " & g_dbsource & " is in use, implying that the software was not closed down properly the last time it was used." & g_crlf_twice & _
                      "Delete the lock file, " & str_per_name & ", and then try again."
                    MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                    Exit Sub
                End If
            End If

            g_connectionstring = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
             "data source=" & g_dbsource & ";Jet OLEDB:Database Password=<database-password>;"
            Try
                Connection.Close()   'a database rejected below was left open
                Connection.ConnectionString = g_connectionstring
                Connection.Open()
            Catch ex As Exception
                str_temp = "Failed database connection in EiFrmOpeningPm/Btn_Select_Click due to :-" & g_crlf_twice & ex.Message
                MsgBox(str_temp)
                Exit Sub
            End Try

            ' Reseeds Rnd from the system timer.
            Randomize()      'reseed the random number function

            Try 'can read all paramter records into a data table, but need select for a specific team
                str_temp = "select * from parameter"
                ada = New OleDbDataAdapter(str_temp, Connection)
                ada.Fill(ds, "parameter")

                ' OleDb parameters are matched by position, so the "?" takes the first added value
                ' and the name "@tem_num" does not matter.
                str_temp = "select * from teams where tem_num = ?"
                adc = New OleDbDataAdapter(str_temp, Connection)
                adc.SelectCommand.Parameters.AddWithValue("@tem_num", CDbl(str_team_no))
                adc.Fill(ds, "teams")

                str_temp = "select * from teams_decisions_general"
                adb = New OleDbDataAdapter(str_temp, Connection)
                adb.Fill(ds, "teams_decisions_general")
            Catch ex As Exception
                str_temp = "Failed filling of the datastore in EiFrmOpeningPm/Btn_Select_Click due to :-" & g_crlf_twice & ex.Message
                MsgBox(str_temp)
                Connection.Close()
                Exit Sub
            End Try

            ' Only the first parameter row is used, and it is read outside the Try, so an empty
            ' table raises an exception here.
            r_param = ds.Tables("parameter").Rows(0)
            If UCase(r_param.Item("par_compid")) <> UCase(str_comp_id) Then
                str_temp = "Database " & str_comp_name & " has the wrong internal competition identifier"
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Connection.Close()
                Exit Sub
            End If

            r_tdg = ds.Tables("teams_decisions_general").Rows(0)
            ' Only the first row of teams_decisions_general is compared with the team number taken
            ' from the file name.
            If r_tdg.Item("tem_num") <> str_team_no Then
                str_temp = "The data in " & str_comp_name & " is not for team " & str_team_no & " but for team number " & r_tdg.Item("tem_num")
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Connection.Close()
                Exit Sub
            End If

            'now find the period number that belongs to the team and check validity of the period number
            r_team = ds.Tables("teams").Rows(0)
            If r_team.Item("tem_cpc") <> str_period_no Then
                str_temp = "Database " & str_comp_name & " has the wrong internal period number." & g_crlf_twice & "The internal period number is " & (r_team.Item("tem_cpc"))
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Connection.Close()
                Exit Sub
            End If

            ' This filter is built from the team row, for example "tem_num = 3 and tdg_per = 2".
            ' It runs in memory over all rows loaded from teams_decisions_general.
            str_temp = "tem_num = " & r_team.Item("tem_num") & " and " & "tdg_per = " & r_team.Item("tem_cpc")
            drArr = ds.Tables("teams_decisions_general").Select(str_temp)
            If drArr.Count = 0 Then
                str_temp = "Database " & str_comp_name & " does not contain the correct internal period details for Team " & str_team_no
                MsgBox(str_temp, vbOKOnly + vbCritical, "Selecting the Company Database")
                Connection.Close()
                Exit Sub
            End If


            ' This must run before the last-period calculation below, which uses the globals it
            ' loads.
            Read_Global_Variables()  'global variables are read from parameter file so that g_tem_last_per can be calculated

            'check for correct values for the team and period - NB, team number is correct
            g_tem_num = r_team.Item("tem_num")
            g_tem_name = r_team.Item("tem_name")
            TeamCpc = r_team.Item("tem_cpc")
            g_tem_eycomp = r_team.Item("tem_eycomp")
            ' With g_compstat 2 and tem_eycomp True, the current period is also the last one
            ' (tem_cpc 5 gives 5). Otherwise the last period is one less (5 gives 4).
            If g_compstat = 2 And g_tem_eycomp = True Then   'not an hr competition
                g_tem_last_per = TeamCpc
            Else
                g_tem_last_per = TeamCpc - 1
            End If

            ' The form is hidden, not closed, before the team menu opens.
            Me.Hide()
            EiFrmTemMnu.Show()
        End If
    End Sub

    Private Sub Mnu_Website_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Website.Click
        Try
            Process.Start("http://www.simulation-site.example")
        Catch ex As Exception
            Dim str_temp As String
            str_temp = "Could not start the default browser due to :-" & g_crlf_twice & ex.Message
            MsgBox(str_temp)
            Exit Sub

        End Try
    End Sub
End Class
