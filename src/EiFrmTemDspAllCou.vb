''' <summary>
''' Loads every row of the countrys table into a dataset when the form opens and binds it to the
''' results grid through Bindingsource_Cou. Entering a row shows that country's profile text and a
''' flag image, fetched from the project resources by the row's img_id. If the fill fails, the form
''' shows the error and closes before any binding is attempted.
''' </summary>
Public Class EiFrmTemDspAllCou

    Private m_dataset_db As New DataSet
    Private m_dataAdapter_cou As OleDb.OleDbDataAdapter
    Private m_cou_id As String

    Private Sub EiFrmTemDspAllCou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim ls_sql As String
        Dim lo_exp As Exception
        Dim ls_message As String

        'Load the datasets
        Try
            ls_sql = "select * from countrys"
            m_dataAdapter_cou = New OleDb.OleDbDataAdapter(ls_sql, Connection)
            ' The table name given here must match the DataMember set below, or the binding finds
            ' no rows.
            m_dataAdapter_cou.Fill(m_dataset_db, "countrys")
        Catch lo_exp
            ls_message = "Failed filling of the datastore in EiFrmTemDspAllCou/EiFrmTemDspAllCou_Load due to :-" + g_crlf_twice + lo_exp.Message
            MsgBox(ls_message)
            Me.Close()
            ' Exit Sub stops the binding and header steps from running on a form that is closing
            ' with no data.
            Exit Sub
        End Try

        ' Associate the data in the datasets to the binding sources
        Me.Bindingsource_Cou.DataSource = m_dataset_db
        Me.Bindingsource_Cou.DataMember = "countrys"

        'Align headings
        Dgv_Results.Columns("cou_id").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("cou_subcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter

        Dim image As System.Drawing.Image

        m_cou_id = Dgv_Results("cou_id", e.RowIndex).Value
        lblcou_profile.Text = Dgv_Results("cou_profile", e.RowIndex).Value
        Try
            ' A missing or unconvertible img_id lands in the picture being cleared, either through
            ' GetObject returning Nothing or through the catch.
            image = My.Resources.ResourceManager.GetObject(Dgv_Results("img_id", e.RowIndex).Value)
            Pic_country_flag.Image = image
        Catch ex As System.Exception
            Pic_country_flag.Image = Nothing
        End Try

    End Sub

End Class
