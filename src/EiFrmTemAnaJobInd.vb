<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EiFrmTemAnaJobInd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this container are disposed when the container is disposed, so anything
    ''' registered here is released with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Private m_analysis_data As New DataSet

    'project database
    Private m_dataset_db As New DataSet

    'data adapters
    Private m_dataAdapter_cou As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' These are OleDb adapters, so their commands use positional ? placeholders. Parameters bind
    ''' by the order they are added, not by name, and that order must match the order of the
    ''' placeholders in the SQL text.
    ''' </summary>
    Private m_dataAdapter_joo As OleDb.OleDbDataAdapter
    Private m_dataAdapter_joop As OleDb.OleDbDataAdapter
    Private m_dataAdapter_joor As OleDb.OleDbDataAdapter
    Private m_dataAdapter_tji As OleDb.OleDbDataAdapter
    Private m_dataAdapter_toj As OleDb.OleDbDataAdapter

    'rows to store analysis data
    Private m_row_joo As DataRow
    ''' <summary>
    ''' Like the DataSet fields, these rows stay Nothing until a row is assigned, so reading a
    ''' column from one before that point fails.
    ''' </summary>
    Private m_row_tji As DataRow

    ''' <summary>
    ''' Boolean fields start as False until code sets them. Any check that runs before they are
    ''' assigned treats the job as not started and not overrun.
    ''' </summary>
    Private m_job_started As Boolean
    Private m_job_overrun As Boolean

    ''' <summary>
    ''' Integer fields start at 0 until assigned, so code that reads either of these before it is
    ''' set works with period 0.
    ''' </summary>
    Private m_prd_num As Integer
    Private m_period_chosen As Integer

    'last time period to be processed (for performance reasons when back dating analysis)
    Private m_last_processed_period As Integer

End Class
