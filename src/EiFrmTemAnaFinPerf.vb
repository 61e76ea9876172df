<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelOperating As System.Windows.Forms.Panel
    Friend WithEvents panelShareholders As System.Windows.Forms.Panel
    Friend WithEvents panelOperatingAllocation As System.Windows.Forms.Panel
    Friend WithEvents gridOperatingAllocation As System.Windows.Forms.DataGridView
    Friend WithEvents listOperating As System.Windows.Forms.ListBox
    Friend WithEvents listShareholders As System.Windows.Forms.ListBox
    Friend WithEvents panelShareholdersOther As System.Windows.Forms.Panel
    Friend WithEvents gridShareholdersOther As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' At class level, Dim declares a Private field. These fields are visible only inside this
    ''' class, including its other partial part, and not to the rest of the assembly.
    ''' </summary>
    Dim m_dataset_db As DataSet
    Dim m_analysis_data As DataSet
    ''' <summary>
    ''' Integer fields start at 0. Code that reads this before it is first assigned gets 0, not an
    ''' error.
    ''' </summary>
    Dim _operatingPeriod As Integer
    ''' <summary>
    ''' This also starts at 0 and stays private to this class.
    ''' </summary>
    Dim m_per_inv_sum As Integer
    Dim m_inv_num As Integer
End Class
