Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    Friend WithEvents ad_delayreduction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pan_Inv_Ind_Job As System.Windows.Forms.Panel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents DGV_Inv_Ind_Job As System.Windows.Forms.DataGridView
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Pan_Inv_Ind_Per As System.Windows.Forms.Panel
    Friend WithEvents DGV_Inv_Ind_Per As System.Windows.Forms.DataGridView
    Friend WithEvents inv_name_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_per_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_initialvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_incinvest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinvest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_reqvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_goesbust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_bustvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_return As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_retvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_finalvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinbuildcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinriskcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinjobdelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_num_ind_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents inv_name_disp_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_countryid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_per_disp_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinbuildcost_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_perredinbuildcost_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinriskcost_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_perredinriskcost_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_redinjobdelay_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_perredinjobdelay_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_num_ind_job As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
