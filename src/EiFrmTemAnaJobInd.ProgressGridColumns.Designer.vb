Partial Class EiFrmTemAnaJobInd
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_DD_Ildom As System.Windows.Forms.Button
    Friend WithEvents Btn_DD_Ildce As System.Windows.Forms.Button
    Friend WithEvents ad_jobper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_planlabman As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_planpercomp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_compper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_compperdisp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_totlaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_inefflabdelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_inefflabovermanning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_efflab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_actpercomp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_compstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_totprofit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_profitpercost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cumultotprofit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cumulprofitpercost As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
