''' <summary>
''' Shows one team's cash account interest for the chosen period. It reads that team's teams_status
''' row and puts the opening balance, the credit and overdraft interest, and both bank rates on
''' labels, each rate per annum and per period.
''' </summary>
Public Class EiFrmTemDDCi
    Private Sub EiFrmTemDDCi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'EiFrmTemDDCi: team tsf_initcashaccbal and tsf_creditint

        'local variables for this procedure
        Dim ds As New DataSet
        Dim ad As System.Data.OleDb.OleDbDataAdapter
        Dim sqlstr As String
        Dim row1 As DataRow
        Dim tsf_bankcreditrateperperiod As Single
        Dim tsf_bankoverdraftrateperperiod As Single

        'get the sets of data needed in this procedure
        Try
            'teams_status
            sqlstr = "select * from teams_status where tem_num = ? and " & "tsf_per = ?"
            ' OleDb binds the ? placeholders by position, not by name, so the two AddWithValue
            ' calls must keep this order.
            ad = New System.Data.OleDb.OleDbDataAdapter(sqlstr, Connection)
            ad.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ad.SelectCommand.Parameters.AddWithValue("@tsf_per", g_period_chosen)
            ad.Fill(ds, "teams_status")
        Catch ex As Exception
            ' On any load failure the form shows the error and closes before any label is filled.
            sqlstr = "Failed filling of the datastore in EiFrmTemDDCi/EiFrmTemDDCi_Load" & " due to :-" & g_crlf_twice & ex.Message
            MsgBox(sqlstr)
            Me.Close()
            Exit Sub
        End Try

        'prepare form components given the data set
        row1 = ds.Tables("teams_status").Rows(0)
        ' Shows a whole number with thousands separators, so 12345.6 becomes "12,346".
        lbltsf_initcashaccbal.Text = Format(row1("tsf_initcashaccbal"), "###,##0")
        ' A quarter of the annual rate, rounded to two places, so 5 % per annum shows as 1.25.
        tsf_bankcreditrateperperiod = Math.Round(row1("tsf_bankcreditrate") / 4, 2)
        lbl_bankcreditrateperperiod.Text = Format(tsf_bankcreditrateperperiod, "##0.00")
        lbl_annual_cir.Text = "(" & Format(row1("tsf_bankcreditrate"), "##0.00") & " % per annum)"
        lbltsf_creditint.Text = Format(row1("tsf_creditint"), "###,##0")
        tsf_bankoverdraftrateperperiod = Math.Round(row1("tsf_bankoverdraftrate") / 4, 2)
        lbl_bankoverdraftrateperperiod.Text = Format(tsf_bankoverdraftrateperperiod, "##0.00")
        lbl_annual_oir.Text = "(" & Format(row1("tsf_bankoverdraftrate"), "##0.00") & " % per annum)"
        lbltsf_overdraftint.Text = Format(row1("tsf_overdraftint"), "###,##0")
        Me.Text = "Cash Account interest in period " & g_period_chosen


    End Sub

End Class
