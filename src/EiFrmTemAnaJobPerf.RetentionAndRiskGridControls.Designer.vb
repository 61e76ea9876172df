Partial Class EiFrmTemAnaJobPerf
    Inherits System.Windows.Forms.Form

    Friend WithEvents ad_completed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_per_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_meaval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cliret As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_retheld As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_retrepaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pan_Jw_Rcd As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DGV_Jw_Rcd As System.Windows.Forms.DataGridView
    Friend WithEvents joo_jobnum_disp_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_statusdesc_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectshort_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_desc_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_likelihooddesc_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_impactcost_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdr_contingency_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_riskstruck_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_per_disp_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_affinvonjobdelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_adjjobdelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pan_Jw_Sum As System.Windows.Forms.Panel
    Friend WithEvents LB_Jw_Sum As ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Dgv_Jw_Sum As System.Windows.Forms.DataGridView
    Friend WithEvents joo_jobnum_jw_sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sizedesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_statusdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobcompletionperiod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_compratio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_npp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cumulcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cumulprofit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cumulprofitpercost As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
