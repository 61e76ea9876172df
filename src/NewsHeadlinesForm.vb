Public Class EiFrmTemIiNh

    ''' <summary>
    ''' The tables are read once when the form loads, so database changes are not seen until the
    ''' form is opened again.
    ''' </summary>
    Dim m_dataset_db As New DataSet                        ' in-memory copy of the database tables

    ' form variables
    Dim m_period_chosen As Integer                         ' value of the period currently filtering the unit for viewing
    Dim m_num_pages As Integer                             ' number of pages in the total news issue 
    Dim m_current_page As Integer                          ' number of the page that is being currently viewed
    '
    '========================================================================================================================
    Private Sub NewsHeadlinesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        Dim da_news_headlines, da_period As OleDb.OleDbDataAdapter
        Dim query_string As String

        '
        Try
            ' initialise the data store by reading the tables data
            '
            query_string = "Select * from period"
            da_period = New OleDb.OleDbDataAdapter(query_string, Connection)
            da_period.Fill(m_dataset_db, "period")
            '
            query_string = "Select * from news_headlines"
            da_news_headlines = New OleDb.OleDbDataAdapter(query_string, Connection)
            da_news_headlines.Fill(m_dataset_db, "news_headlines")
            '
        Catch ex As Exception
            ' The query variable is reused to hold the error message text.
            query_string = "Failed filling of the datastore in NewsHeadlinesForm/NewsHeadlinesForm_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(query_string)
            ' Closing and leaving here skips building the period list from tables that failed to
            ' load.
            Me.Close()
            Exit Sub
        End Try

        ' build the filters
        For j As Integer = 1 To TeamCpc
            Dim filter_string As String
            Dim data_rows() As DataRow
            filter_string = "nh_per = " & CStr(j)
            data_rows = m_dataset_db.Tables("news_headlines").Select(filter_string)
            ' A period appears in the list only if it has at least one headline.
            If data_rows.Count <> 0 Then
                Cmb_Periods.Items.Add("Period " & CStr(j))
            End If
        Next

        ' Choosing the last item shows the highest period that has news, and this selection raises
        ' SelectedIndexChanged to fill the page. If no period has news, the index is -1 and
        ' nothing is shown.
        Cmb_Periods.SelectedIndex = Cmb_Periods.Items.Count - 1
        '
    End Sub
    '
    '========================================================================================================================
    Private Sub Cmb_Filter_Period_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Periods.SelectedIndexChanged
        '
        ' this is to initialise the code to filter on the period selected by the user
        '
        Dim ta As Integer
        Dim data_rows() As DataRow
        Dim filter_string, ta_str As String

        ' identify the period selected for filtering
        ta = InStr(Cmb_Periods.Text, "Period")
        ' Skipping seven characters from the start of "Period" passes over "Period " to reach the
        ' number. For example, "Period 3" yields 3. The combo index cannot be used because periods
        ' without news are left out of the list.
        m_period_chosen = CInt(Val(Mid(Cmb_Periods.Text, ta + 7)))
        filter_string = "per_per =  " & CStr(m_period_chosen)
        data_rows = m_dataset_db.Tables("period").Select(filter_string)
        Dim data_row_temp As DataRow
        ' Every period listed in the combo must have a matching row in the period table.
        data_row_temp = data_rows(0)

        ' set the period label
        lbl_yearqtr.Text = CStr(data_row_temp.Item("per_yearqtr"))

        ' obtain the label for the the per_yearqtr period
        ta_str = Mid(CStr(data_row_temp.Item("per_yearqtr")), InStr(CStr(data_row_temp.Item("per_yearqtr")), "Q") + 1, 1)
        ' The digit after the first "Q" in per_yearqtr picks the months. For example, a value
        ' ending "Q3" shows "Jul - Sep".
        If (ta_str = "1") Then
            filter_string = "Jan - Mar"
        Else
            If (ta_str = "2") Then
                filter_string = "Apr - Jun"
            Else
                If (ta_str = "3") Then
                    filter_string = "Jul - Sep"
                Else
                    If (ta_str = "4") Then
                        filter_string = "Oct - Dec"
                    End If
                End If
            End If
        End If
        lbl_months.Text = filter_string

        '
        ' obtain the number of pages in the news issue
        filter_string = "nh_per =  " & CStr(m_period_chosen)
        Dim data_rows_nh() As DataRow

        ' Sorting descending puts the highest nh_num in row 0. This only works because the combo
        ' lists just those periods that have at least one headline.
        data_rows_nh = m_dataset_db.Tables("news_headlines").Select(filter_string, "nh_num desc")
        Dim data_row_nh As DataRow
        data_row_nh = data_rows_nh(0)

        ' The page count comes from the highest nh_num, at four headlines per page. For example,
        ' nh_num 9 gives 1 + Int(8 / 4) = 3 pages, and nh_num 8 gives 1 + Int(7 / 4) = 2 pages.
        m_num_pages = CInt(1 + Int((data_row_nh.Item("nh_num") - 1) / 4))

        ' set the current page
        m_current_page = 1

        'adjust the labels showing the total number of pages for the issue
        lbl_page_1.Visible = True
        lbl_page_2.Visible = True
        lbl_page_3.Visible = True
        lbl_page_4.Visible = True

        ' There are only four page labels, so four or more pages leave all of them visible.
        Select Case m_num_pages
            Case 3
                lbl_page_4.Visible = False
            Case 2
                lbl_page_4.Visible = False
                lbl_page_3.Visible = False
            Case 1
                lbl_page_4.Visible = False
                lbl_page_3.Visible = False
                lbl_page_2.Visible = False
            Case Else
        End Select
        '
        Display_Page_Headlines()
    End Sub
    '
    '========================================================================================================================
    Sub Display_Page_Headlines()
        '
        ' first set the label back color for the selected label
        '
        lbl_page_1.BackColor = Color.FromArgb(222, 231, 245)
        lbl_page_2.BackColor = Color.FromArgb(222, 231, 245)
        lbl_page_3.BackColor = Color.FromArgb(222, 231, 245)
        lbl_page_4.BackColor = Color.FromArgb(222, 231, 245)

        ' The others were reset above to the form background colour, so only the current page
        ' label stands out.
        Select Case m_current_page
            Case 1
                lbl_page_1.BackColor = Color.SkyBlue
            Case 2
                lbl_page_2.BackColor = Color.SkyBlue
            Case 3
                lbl_page_3.BackColor = Color.SkyBlue
            Case 4
                lbl_page_4.BackColor = Color.SkyBlue
            Case Else
        End Select
        '
        Pan_Headline_1.Visible = False
        ' All panels start hidden. A slot with no headline, as on a short last page, then shows
        ' nothing left over from the previous page.
        Pan_Headline_2.Visible = False
        Pan_Headline_3.Visible = False
        Pan_Headline_4.Visible = False
        '
        ' set up and display the consequences of filtering
        For j As Integer = 1 To 4
            Dim filter_string As String
            Dim data_rows_nh() As DataRow
            ' Slot j on page p holds headline number j + 4 * (p - 1). For example, slot 1 on page
            ' 2 is nh_num 5.
            filter_string = "nh_per =  " & CStr(m_period_chosen) & " and nh_num = " & CStr(j + 4 * (m_current_page - 1))
            data_rows_nh = m_dataset_db.Tables("news_headlines").Select(filter_string, "nh_num desc")
            If data_rows_nh.Count <> 0 Then

                Dim data_row_nh As DataRow
                Dim headline_str, detail_str As String
                data_row_nh = data_rows_nh(0)

                headline_str = CStr(data_row_nh.Item("nh_cat"))
                detail_str = CStr(data_row_nh.Item("nh_detail"))
                '
                Select Case j
                    Case 1
                        ' fill in and display the headline
                        lbl_category_1.Text = headline_str
                        lbl_headline_1.Text = detail_str
                        '
                        ' fill in the photograph and display
                        Try
                            ' Any exception here, such as a null img_id, leaves the picture empty
                            ' instead of stopping the page.
                            Pic_1.Image = My.Resources.ResourceManager.GetObject(CStr(data_row_nh.Item("img_id")))

                        Catch ex As Exception
                            '
                            ' in the case when the photo has not been allocated
                            Pic_1.Image = Nothing

                        End Try
                        Pan_Headline_1.Visible = True
                    Case 2
                        ' fill in and display the headline
                        lbl_category_2.Text = headline_str
                        lbl_headline_2.Text = detail_str
                        '
                        ' fill in the photograph and display
                        Try
                            Pic_2.Image = My.Resources.ResourceManager.GetObject(CStr(data_row_nh.Item("img_id")))

                        Catch ex As Exception
                            '
                            ' in the case when the photo has not been allocated
                            Pic_2.Image = Nothing

                        End Try
                        Pan_Headline_2.Visible = True
                    Case 3
                        ' fill in and display the headline
                        lbl_category_3.Text = headline_str
                        lbl_headline_3.Text = detail_str
                        '
                        ' fill in the photograph and display
                        Try
                            Pic_3.Image = My.Resources.ResourceManager.GetObject(CStr(data_row_nh.Item("img_id")))

                        Catch ex As Exception
                            '
                            ' in the case when the photo has not been allocated
                            Pic_3.Image = Nothing

                        End Try
                        Pan_Headline_3.Visible = True
                    Case 4
                        ' fill in and display the headline
                        lbl_category_4.Text = headline_str
                        lbl_headline_4.Text = detail_str
                        '
                        ' fill in the photograph and display
                        Try
                            Pic_4.Image = My.Resources.ResourceManager.GetObject(CStr(data_row_nh.Item("img_id")))

                        Catch ex As Exception
                            '
                            ' in the case when the photo has not been allocated
                            Pic_4.Image = Nothing

                        End Try
                        Pan_Headline_4.Visible = True
                    Case Else
                End Select
            End If

        Next
        '
    End Sub
    '========================================================================================================================
    Private Sub lbl_page_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_page_1.Click, lbl_page_2.Click, lbl_page_3.Click, lbl_page_4.Click
        ' NOTE: In this sub, the name attribute is used as read_only.
        Dim ta_str As String
        ta_str = CStr(sender.name)                                                  ' using the control arry name
        ' Characters from position 10 on follow the nine-character prefix "lbl_page_", so
        ' "lbl_page_3" gives page 3. Renaming the page labels breaks this.
        m_current_page = CInt(Val(Mid(ta_str, 10)))
        Display_Page_Headlines()
    End Sub
End Class
