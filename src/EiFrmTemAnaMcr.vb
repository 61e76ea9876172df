Public Class EiFrmTemAnaMcr
    '==================================================================================================
    'BACKGROUND
    '==================================================================================================
    'Displays a list of reports held in the report form for a selected year save as an Access database
    ' Each report consists of the  updates to the tutorial database by the training consultant for the run NEXT period.
    ' In order to display the downloaded report in tabular form the report is uploaded to a dataset table.
    ' Each item in the report is a single line in a sequential text file
    ' A dataset is a memory-resident representation of data that provides a consistent relational programming model regardless of the data source.
    ' A dataset represents a complete set of data, including tables, constraints, and relationships among the tables.

    Private m_dataset_db As DataSet = New DataSet
    Private m_setup_filters As Boolean
    Private m_tmcr_tutorialid As String     'used to hold the name of the help relating to the comment in the picture box. To be displayed if required to be selected

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        AddHandler Me.Load, AddressOf EiFrmTemAnaMcr_Load
    End Sub

    Private Sub Display_Data()
        '==================================================================================================
        'Display the data according to the filters set up in the comboboxes
        '==================================================================================================

        'Reset fields to non visible
        Pan_Help.Visible = False

        'Catergory ( Mandatory selection) or all parameters
        Dim wrk_int As Integer
        Dim wrk_selection As String
        ' Every later clause starts with "and", so a first clause must always be present; "[ALL]"
        ' uses "tmcr_type <> 0" so that rows of any category still match.
        If Cmb_Filter_Category.Text = "[ALL]" Then
            wrk_selection = "tmcr_type <> 0 "
        Else
            Call Text_To_Int_Conversion(Cmb_Filter_Category.Text, wrk_int, 0, "MCR_CATEGORY")
            wrk_selection = "tmcr_type = " & wrk_int & " "
        End If

        'Period
        If Cmb_Filter_Period.Text = "[ALL]" Then
        Else
            ' The period text goes in without quotes, so every period item other than "[ALL]" must
            ' be a number.
            wrk_selection = wrk_selection & "and tmcr_per = " & Cmb_Filter_Period.Text & " "
        End If

        'job
        If Cmb_Filter_Job.Text = "[ALL]" Then
        Else
            If Cmb_Filter_Job.Text = "None" Then
                ' "None" in the job list picks the rows whose job number is 0.
                wrk_selection = wrk_selection & "and joo_jobnum = 0 "
            Else
                wrk_selection = wrk_selection & "and joo_jobnum = " & Cmb_Filter_Job.Text & " "
            End If
        End If

        'sub category
        If Cmb_Filter_Sub_Category.Text = "[ALL]" Then
        Else
            ' Single quotes are doubled so that a sub-category containing an apostrophe still
            ' forms a valid string literal in the filter expression.
            wrk_selection = wrk_selection & "and tmcr_subcat = '" & Cmb_Filter_Sub_Category.Text.Replace("'", "''") & "' "
        End If

        'nature
        If Cmb_Filter_Nature.Text = "[ALL]" Then
        Else
            wrk_selection = wrk_selection & "and tmcr_nature = '" & Cmb_Filter_Nature.Text.Replace("'", "''") & "' "
        End If

        ' With no rows left, Setup_Options is skipped, because it reads a grid cell at the current
        ' position.
        Bindingsource_Tmcr.Filter = wrk_selection
        If Bindingsource_Tmcr.Count = 0 Then
        Else
            'check to see if any help to be displayed
            Call Setup_Options(Bindingsource_Tmcr.Position)
        End If

    End Sub
    ''' <summary>
    ''' While m_setup_filters is True, changes to the combo boxes do not refilter the grid.
    ''' </summary>
    Private Sub Cmb_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Period.TextChanged, Cmb_Filter_Category.TextChanged, Cmb_Filter_Job.TextChanged, Cmb_Filter_Sub_Category.TextChanged, Cmb_Filter_Nature.TextChanged
        '============================================================================
        'Filter has changed so reset
        '============================================================================

        If m_setup_filters = True Then Exit Sub
        Call Display_Data()
    End Sub
    Private Sub Setup_Options(ByVal p1 As Integer)
        '============================================================================
        'Setup options
        '============================================================================

        'Reset fields to non visible
        Pan_Help.Visible = False
        'set help information tutorial id in global
        m_tmcr_tutorialid = Dgv_Results.Item("tmcr_tutorialid", p1).Value
        ' In VB a Nothing string also equals "", so a row without a tutorial id keeps the help
        ' panel hidden.
        If m_tmcr_tutorialid = "" Then
        Else
            Pan_Help.Visible = True     'only show the help if a tutorial id exists
        End If
    End Sub
    ''' <summary>
    ''' This keeps m_tmcr_tutorialid in step with the selected row, and the View Help button uses
    ''' that value.
    ''' </summary>
    Private Sub Dgv_Results_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter
        '=============================================================================
        'Row changed
        '=============================================================================

        Call Setup_Options(e.RowIndex)
    End Sub

    Private Sub Btn_View_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_View_Help.Click
        '============================================================================================================================
        'the help is contained in a file relating to the tutorial id found in the database. This is a powerpoint or a pdf file export of the powerpoint
        '============================================================================================================================
        Dim wrk_url As String

        ' start building the URL from the tutorial id
        wrk_url = "http://www.helpsite.example/documentation/tutorials/enginuity_tutorial_" & m_tmcr_tutorialid
        'add the file extension
        If Rad_Pdf.Checked = True Then
            ' For tutorial id 12 with PDF chosen, the address ends in "enginuity_tutorial_12.pdf".
            wrk_url = wrk_url & ".pdf"
        Else
            wrk_url = wrk_url & ".ppsx"
        End If

        ' open the help file
        Try
            ' A URL given to Process.Start opens in the default handler for it; any failure to
            ' start shows the message below.
            System.Diagnostics.Process.Start(wrk_url)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

End Class
