' Designer-generated partial Windows Forms class that keeps two DataSets and three Integer fields
' as state for the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both DataSets are created empty when a form instance is built, so they are never Nothing
    ''' before first use.
    ''' </summary>
    Dim m_dataset_db As New DataSet
    Dim m_analysis_data As New DataSet
    Dim _operatingPeriod As Integer
    Dim m_per_inv_sum As Integer
    Dim m_inv_num As Integer
End Class
