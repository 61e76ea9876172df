Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Assessing_Performance = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Mcr = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Fin = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Ovh = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Pro = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Job = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_We = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Cli = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Con = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Assessing_Performance_Prj = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Help_Ukpi = New System.Windows.Forms.ToolStripMenuItem
        Me.Label14 = New System.Windows.Forms.Label
        Me.Dgv_Results_Pi = New System.Windows.Forms.DataGridView
        Me.tpr_baseper = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.per_yearqtr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_turnover = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_gpturnover = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_opturnover = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_compvalue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_capitalemployed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_contcomprate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_fwdwrk = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_fwdmrg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_shrprc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_clientsatisfaction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tpr_totalrating = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bindingsource_Tpr = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_ps = New System.Windows.Forms.Label
        Me.lbl_choice_kpi = New System.Windows.Forms.Label
        Me.Pan_Kpi = New System.Windows.Forms.Panel
        Me.Pan_Fi = New System.Windows.Forms.Panel
        Me.Btn_Close_Fi = New System.Windows.Forms.Button
        Me.lbl_si_periods = New System.Windows.Forms.Label
        Me.LB_Fi = New System.Windows.Forms.ListBox
        Me.FilterProPanel = New System.Windows.Forms.Panel
        Me.lbleyo_avgconbimweight = New System.Windows.Forms.Label
        Me.lbleyo_avgconexpweight = New System.Windows.Forms.Label
        Me.lbleyo_njl = New System.Windows.Forms.Label
        Me.lbleyo_joblossclientreltb = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.lbleyo_perjws = New System.Windows.Forms.Label
        Me.lbleyo_perjwm = New System.Windows.Forms.Label
        Me.lbleyo_perjwl = New System.Windows.Forms.Label
        Me.lbleyo_njws = New System.Windows.Forms.Label
        Me.lbleyo_njwm = New System.Windows.Forms.Label
        Me.lbleyo_njwl = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.lbleyo_njwdb = New System.Windows.Forms.Label
        Me.lbleyo_perjwdb = New System.Windows.Forms.Label
        Me.lbleyo_perjwbo = New System.Windows.Forms.Label
        Me.lbleyo_njwbo = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblosshighbid = New System.Windows.Forms.Label
        Me.lbleyo_joblosshighbid = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblosslowbid = New System.Windows.Forms.Label
        Me.lbleyo_joblosslowbid = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblossclientrelcr = New System.Windows.Forms.Label
        Me.lbleyo_joblossclientrelcr = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblossclientreltb = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblossconbim = New System.Windows.Forms.Label
        Me.lbleyo_joblossconbim = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblossconexp = New System.Windows.Forms.Label
        Me.lbleyo_joblossconexp = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblossworkload = New System.Windows.Forms.Label
        Me.lbleyo_joblossworkload = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.lbleyo_perjoblossnumjobs = New System.Windows.Forms.Label
        Me.lbleyo_joblossnumjobs = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.lbleyo_sr = New System.Windows.Forms.Label
        Me.lbleyo_njw = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.lbleyo_njo = New System.Windows.Forms.Label
        Me.lbleyo_njbf = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Pan_Fi_Ovh = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.lbleyo_bidcosttotovh = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqsharesjobs = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqsharemjobs = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqshareljobs = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqshareovr = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqshareuk = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqsharews = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqshareene = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqsharetra = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqsharebc = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqshareind = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Dgv_Results_Ovh1 = New System.Windows.Forms.DataGridView
        Me.OvhDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_ohreqstaffalloc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_ohnetstaffingaffect = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bindingsource_Ovh1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lbleyo_ipmpcosttotovh = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.lbleyo_ilpcosttotovh = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Pan_Fi_Job = New System.Windows.Forms.Panel
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.lbleyo_invredinjobcstrsk = New System.Windows.Forms.Label
        Me.lbleyo_invredinjobcstbld = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.lbleyo_chgjobcstwe = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.lbleyo_riskhitstotal = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.lbleyo_riskhitsperlow = New System.Windows.Forms.Label
        Me.lbleyo_riskhitslow = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.lbleyo_riskhitspermedium = New System.Windows.Forms.Label
        Me.lbleyo_riskhitsmedium = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.lbleyo_riskhitsperhigh = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.lbleyo_riskhitshigh = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.lbleyo_adjriskcost = New System.Windows.Forms.Label
        Me.lbleyo_adjriskcostofcont = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.lbleyo_riskredduetomitigation = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.lbleyo_riskcostfactorqhse = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.lbleyo_riskcostfactorpm = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.lbleyo_riskcostfactorbim = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.lbleyo_riskcostfactorinv = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.lbleyo_riskcost = New System.Windows.Forms.Label
        Me.lbleyo_riskcostofcont = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.lbleyo_riskmeacont = New System.Windows.Forms.Label
        Me.label201 = New System.Windows.Forms.Label
        Me.lbleyo_riskcontinbid = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.label200 = New System.Windows.Forms.Label
        Me.lbleyo_conredinbldcst = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.lbleyo_incjobcostinefflab = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.lbleyo_inefflab = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.lbleyo_incjobcostsubprem = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.lbleyo_labusedwassub = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.lbleyo_incjobcostownlabpayoff = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.lbleyo_incjobcostnewrecruit = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.lbleyo_labusedwasown = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.lbleyo_avgcompratio = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.lbleyo_njf = New System.Windows.Forms.Label
        Me.lbleyo_njflate = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.lbleyo_njfontime = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.lbleyo_njfearly = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.lbleyo_pmnetbonusgain = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.lbleyo_numpmresduetohh = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.lbleyo_numpmresduetodisaff = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.lbleyo_avgpmadjweighting = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.lbleyo_avgpmtakingoveradj = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.lbleyo_avgpmdsthodj = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.lbleyo_avgpmbonadj = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.lbleyo_avgpmperwcadj = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.lbleyo_avgpmbasicweighting = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.ClientFilterPanel = New System.Windows.Forms.Panel
        Me.lbl_client_cr_status_2 = New System.Windows.Forms.Label
        Me.lbl_client_cr_status_1 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.ClientRelsGridTwo = New System.Windows.Forms.DataGridView
        Me.cr2_cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cr2_cr_reldesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Cr2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientRelsGridOne = New System.Windows.Forms.DataGridView
        Me.cr1_cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cr1_cr_reldesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Cr1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsperf = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsperf = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsexc = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsexc = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsegood = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsegood = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsvgood = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsvgood = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsgood = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsgood = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsfgood = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsfgood = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelssat = New System.Windows.Forms.Label
        Me.lblhist_numclientrelssat = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelspoor = New System.Windows.Forms.Label
        Me.lblhist_numclientrelspoor = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsvpoor = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsvpoor = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.lbleyo_numclientrelsepoor = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.lblhist_numclientrelsepoor = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.ListBox9 = New System.Windows.Forms.ListBox
        Me.ListBox10 = New System.Windows.Forms.ListBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.lblhist_compvalue = New System.Windows.Forms.Label
        Me.lblhist_shrprc = New System.Windows.Forms.Label
        Me.lblhist_fwdwrk = New System.Windows.Forms.Label
        Me.lblhist_fwdmrg = New System.Windows.Forms.Label
        Me.Pan_Sh = New System.Windows.Forms.Panel
        Me.Btn_Fi = New System.Windows.Forms.Button
        Me.lbl_keytask = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lbleyo_avgchgcompval = New System.Windows.Forms.Label
        Me.lbleyo_avgamtdivpaid = New System.Windows.Forms.Label
        Me.lbleyo_avgamtop = New System.Windows.Forms.Label
        Me.lbleyo_avgovhcost = New System.Windows.Forms.Label
        Me.lbleyo_avgamtgp = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lbleyo_jobprofit = New System.Windows.Forms.Label
        Me.lbleyo_avgamtjobprofit = New System.Windows.Forms.Label
        Me.lbleyo_avgmrginworkwon = New System.Windows.Forms.Label
        Me.lbleyo_avgturnover = New System.Windows.Forms.Label
        Me.lbleyo_avgamtworkwon = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lbleyo_jbfwon = New System.Windows.Forms.Label
        Me.lbleyo_avgnumjobswon = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lbleyo_capbseutilised = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lbleyo_avgcapbse = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.lbleyo_mrkpreqshare = New System.Windows.Forms.Label
        Me.lbl_fwdmrgperjobcost = New System.Windows.Forms.Label
        Me.lbleyo_incshrprc = New System.Windows.Forms.Label
        Me.lbleyo_inccompval = New System.Windows.Forms.Label
        Me.lbl_shpxtox = New System.Windows.Forms.Label
        Me.lbleyo_fwdmrg = New System.Windows.Forms.Label
        Me.lbleyo_fwdwrk = New System.Windows.Forms.Label
        Me.lbleyo_shrprc = New System.Windows.Forms.Label
        Me.lbleyo_compvalue = New System.Windows.Forms.Label
        Me.lbl_sheop = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblhist_mrkpreqshare = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblhist_avgcapbse = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.lblhist_capbseutilised = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblhist_avgnumjobswon = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblhist_jbfwon = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblhist_avgamtworkwon = New System.Windows.Forms.Label
        Me.lblhist_avgmrginworkwon = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblhist_avgturnover = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblhist_avgamtjobprofit = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblhist_jobprofit = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Pan_Ps = New System.Windows.Forms.Panel
        Me.Menu_Main.SuspendLayout()
        CType(Me.Dgv_Results_Pi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tpr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Kpi.SuspendLayout()
        Me.Pan_Fi.SuspendLayout()
        Me.FilterProPanel.SuspendLayout()
        Me.Pan_Fi_Ovh.SuspendLayout()
        CType(Me.Dgv_Results_Ovh1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ovh1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Fi_Job.SuspendLayout()
        Me.ClientFilterPanel.SuspendLayout()
        CType(Me.ClientRelsGridTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Cr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientRelsGridOne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Cr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Sh.SuspendLayout()
        Me.Pan_Ps.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Assessing_Performance, Me.Mnu_Help})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Assessing_Performance
        '
        Me.Mnu_Assessing_Performance.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Assessing_Performance_Mcr, Me.Mnu_Assessing_Performance_Fin, Me.Mnu_Assessing_Performance_Ovh, Me.Mnu_Assessing_Performance_Pro, Me.Mnu_Assessing_Performance_Job, Me.Mnu_Assessing_Performance_We, Me.Mnu_Assessing_Performance_Cli, Me.Mnu_Assessing_Performance_Con, Me.Mnu_Assessing_Performance_Prj})
        Me.Mnu_Assessing_Performance.Name = "Mnu_Assessing_Performance"
        Me.Mnu_Assessing_Performance.Size = New System.Drawing.Size(152, 20)
        Me.Mnu_Assessing_Performance.Text = "Assessing performance"
        '
        'Mnu_Assessing_Performance_Mcr
        '
        Me.Mnu_Assessing_Performance_Mcr.Name = "Mnu_Assessing_Performance_Mcr"
        Me.Mnu_Assessing_Performance_Mcr.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Mcr.Text = "Management consultant report"
        '
        'Mnu_Assessing_Performance_Fin
        '
        Me.Mnu_Assessing_Performance_Fin.Name = "Mnu_Assessing_Performance_Fin"
        Me.Mnu_Assessing_Performance_Fin.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Fin.Text = "Financial analysis"
        '
        'Mnu_Assessing_Performance_Ovh
        '
        Me.Mnu_Assessing_Performance_Ovh.Name = "Mnu_Assessing_Performance_Ovh"
        Me.Mnu_Assessing_Performance_Ovh.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Ovh.Text = "Overhead analysis"
        '
        'Mnu_Assessing_Performance_Pro
        '
        Me.Mnu_Assessing_Performance_Pro.Name = "Mnu_Assessing_Performance_Pro"
        Me.Mnu_Assessing_Performance_Pro.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Pro.Text = "Procurement analysis"
        '
        'Mnu_Assessing_Performance_Job
        '
        Me.Mnu_Assessing_Performance_Job.Name = "Mnu_Assessing_Performance_Job"
        Me.Mnu_Assessing_Performance_Job.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Job.Text = "Job performance"
        '
        'Mnu_Assessing_Performance_We
        '
        Me.Mnu_Assessing_Performance_We.Name = "Mnu_Assessing_Performance_We"
        Me.Mnu_Assessing_Performance_We.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_We.Text = "Impact of world events"
        '
        'Mnu_Assessing_Performance_Cli
        '
        Me.Mnu_Assessing_Performance_Cli.Name = "Mnu_Assessing_Performance_Cli"
        Me.Mnu_Assessing_Performance_Cli.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Cli.Text = "Client history"
        '
        'Mnu_Assessing_Performance_Con
        '
        Me.Mnu_Assessing_Performance_Con.Name = "Mnu_Assessing_Performance_Con"
        Me.Mnu_Assessing_Performance_Con.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Con.Text = "Consultant history"
        '
        'Mnu_Assessing_Performance_Prj
        '
        Me.Mnu_Assessing_Performance_Prj.Name = "Mnu_Assessing_Performance_Prj"
        Me.Mnu_Assessing_Performance_Prj.Size = New System.Drawing.Size(248, 22)
        Me.Mnu_Assessing_Performance_Prj.Text = "Project manager history"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Help_Ukpi})
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Mnu_Help_Ukpi
        '
        Me.Mnu_Help_Ukpi.Name = "Mnu_Help_Ukpi"
        Me.Mnu_Help_Ukpi.Size = New System.Drawing.Size(288, 22)
        Me.Mnu_Help_Ukpi.Text = "Using the key performance indicators"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(700, 15)
        Me.Label14.TabIndex = 167
        Me.Label14.Text = "CLICK ON A COLUMN HEADER TO SEE HOW THE CHOSEN KEY PERFORMANCE INDICATORS WERE CAL" & _
            "CULATED"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Dgv_Results_Pi
        '
        Me.Dgv_Results_Pi.AllowUserToAddRows = False
        Me.Dgv_Results_Pi.AllowUserToDeleteRows = False
        Me.Dgv_Results_Pi.AllowUserToResizeColumns = False
        Me.Dgv_Results_Pi.AllowUserToResizeRows = False
        Me.Dgv_Results_Pi.AutoGenerateColumns = False
        Me.Dgv_Results_Pi.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Pi.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_Pi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Dgv_Results_Pi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_Pi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tpr_baseper, Me.per_status, Me.per_yearqtr, Me.tpr_turnover, Me.tpr_gpturnover, Me.tpr_opturnover, Me.tpr_compvalue, Me.tpr_capitalemployed, Me.tpr_contcomprate, Me.tpr_fwdwrk, Me.tpr_fwdmrg, Me.tpr_shrprc, Me.tpr_clientsatisfaction, Me.tpr_totalrating})
        Me.Dgv_Results_Pi.DataSource = Me.Bindingsource_Tpr
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_Pi.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_Results_Pi.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Pi.Location = New System.Drawing.Point(2, 18)
        Me.Dgv_Results_Pi.MultiSelect = False
        Me.Dgv_Results_Pi.Name = "Dgv_Results_Pi"
        Me.Dgv_Results_Pi.ReadOnly = True
        Me.Dgv_Results_Pi.RowHeadersVisible = False
        Me.Dgv_Results_Pi.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_Pi.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_Pi.Size = New System.Drawing.Size(977, 506)
        Me.Dgv_Results_Pi.TabIndex = 0
        '
        'tpr_baseper
        '
        Me.tpr_baseper.DataPropertyName = "tpr_baseper"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tpr_baseper.DefaultCellStyle = DataGridViewCellStyle15
        Me.tpr_baseper.HeaderText = "End of per"
        Me.tpr_baseper.Name = "tpr_baseper"
        Me.tpr_baseper.ReadOnly = True
        Me.tpr_baseper.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_baseper.Width = 30
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle16
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 75
        '
        'per_yearqtr
        '
        Me.per_yearqtr.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr.DefaultCellStyle = DataGridViewCellStyle17
        Me.per_yearqtr.HeaderText = "Year/qtr"
        Me.per_yearqtr.Name = "per_yearqtr"
        Me.per_yearqtr.ReadOnly = True
        Me.per_yearqtr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr.Width = 75
        '
        'tpr_turnover
        '
        Me.tpr_turnover.DataPropertyName = "tpr_turnover"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_turnover.DefaultCellStyle = DataGridViewCellStyle18
        Me.tpr_turnover.HeaderText = "Turnover"
        Me.tpr_turnover.Name = "tpr_turnover"
        Me.tpr_turnover.ReadOnly = True
        Me.tpr_turnover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_turnover.Width = 72
        '
        'tpr_gpturnover
        '
        Me.tpr_gpturnover.DataPropertyName = "tpr_gpturnover"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_gpturnover.DefaultCellStyle = DataGridViewCellStyle19
        Me.tpr_gpturnover.HeaderText = "Gross profit to turnover"
        Me.tpr_gpturnover.Name = "tpr_gpturnover"
        Me.tpr_gpturnover.ReadOnly = True
        Me.tpr_gpturnover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_gpturnover.Width = 72
        '
        'tpr_opturnover
        '
        Me.tpr_opturnover.DataPropertyName = "tpr_opturnover"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_opturnover.DefaultCellStyle = DataGridViewCellStyle20
        Me.tpr_opturnover.HeaderText = "Operating profit to turnover"
        Me.tpr_opturnover.Name = "tpr_opturnover"
        Me.tpr_opturnover.ReadOnly = True
        Me.tpr_opturnover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_opturnover.Width = 72
        '
        'tpr_compvalue
        '
        Me.tpr_compvalue.DataPropertyName = "tpr_compvalue"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_compvalue.DefaultCellStyle = DataGridViewCellStyle21
        Me.tpr_compvalue.HeaderText = "Company value"
        Me.tpr_compvalue.Name = "tpr_compvalue"
        Me.tpr_compvalue.ReadOnly = True
        Me.tpr_compvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_compvalue.Width = 72
        '
        'tpr_capitalemployed
        '
        Me.tpr_capitalemployed.DataPropertyName = "tpr_capitalemployed"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_capitalemployed.DefaultCellStyle = DataGridViewCellStyle22
        Me.tpr_capitalemployed.HeaderText = "Capital employed"
        Me.tpr_capitalemployed.Name = "tpr_capitalemployed"
        Me.tpr_capitalemployed.ReadOnly = True
        Me.tpr_capitalemployed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_capitalemployed.Width = 72
        '
        'tpr_contcomprate
        '
        Me.tpr_contcomprate.DataPropertyName = "tpr_contcomprate"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_contcomprate.DefaultCellStyle = DataGridViewCellStyle8
        Me.tpr_contcomprate.HeaderText = "Contact completion"
        Me.tpr_contcomprate.Name = "tpr_contcomprate"
        Me.tpr_contcomprate.ReadOnly = True
        Me.tpr_contcomprate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_contcomprate.Width = 72
        '
        'tpr_fwdwrk
        '
        Me.tpr_fwdwrk.DataPropertyName = "tpr_fwdwrk"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_fwdwrk.DefaultCellStyle = DataGridViewCellStyle9
        Me.tpr_fwdwrk.HeaderText = "Forward workload"
        Me.tpr_fwdwrk.Name = "tpr_fwdwrk"
        Me.tpr_fwdwrk.ReadOnly = True
        Me.tpr_fwdwrk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_fwdwrk.Width = 72
        '
        'tpr_fwdmrg
        '
        Me.tpr_fwdmrg.DataPropertyName = "tpr_fwdmrg"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_fwdmrg.DefaultCellStyle = DataGridViewCellStyle10
        Me.tpr_fwdmrg.HeaderText = "Forward margin"
        Me.tpr_fwdmrg.Name = "tpr_fwdmrg"
        Me.tpr_fwdmrg.ReadOnly = True
        Me.tpr_fwdmrg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_fwdmrg.Width = 72
        '
        'tpr_shrprc
        '
        Me.tpr_shrprc.DataPropertyName = "tpr_shrprc"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_shrprc.DefaultCellStyle = DataGridViewCellStyle11
        Me.tpr_shrprc.HeaderText = "Share price"
        Me.tpr_shrprc.Name = "tpr_shrprc"
        Me.tpr_shrprc.ReadOnly = True
        Me.tpr_shrprc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_shrprc.Width = 72
        '
        'tpr_clientsatisfaction
        '
        Me.tpr_clientsatisfaction.DataPropertyName = "tpr_clientsatisfaction"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tpr_clientsatisfaction.DefaultCellStyle = DataGridViewCellStyle12
        Me.tpr_clientsatisfaction.HeaderText = "Client satisfaction"
        Me.tpr_clientsatisfaction.Name = "tpr_clientsatisfaction"
        Me.tpr_clientsatisfaction.ReadOnly = True
        Me.tpr_clientsatisfaction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_clientsatisfaction.Width = 72
        '
        'tpr_totalrating
        '
        Me.tpr_totalrating.DataPropertyName = "tpr_totalrating"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tpr_totalrating.DefaultCellStyle = DataGridViewCellStyle1
        Me.tpr_totalrating.HeaderText = "Total"
        Me.tpr_totalrating.Name = "tpr_totalrating"
        Me.tpr_totalrating.ReadOnly = True
        Me.tpr_totalrating.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tpr_totalrating.Width = 72
        ' Set once every column above is NotSortable: Mono refuses FullColumnSelect while a column sorts automatically.
        Me.Dgv_Results_Pi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullColumnSelect
        '
        'Bindingsource_Tpr
        '
        Me.Bindingsource_Tpr.AllowNew = False
        Me.Bindingsource_Tpr.Sort = ""
        '
        'lbl_choice_ps
        '
        Me.lbl_choice_ps.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_ps.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_ps.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_ps.Location = New System.Drawing.Point(270, 30)
        Me.lbl_choice_ps.Name = "lbl_choice_ps"
        Me.lbl_choice_ps.Size = New System.Drawing.Size(261, 18)
        Me.lbl_choice_ps.TabIndex = 2
        Me.lbl_choice_ps.Text = "PERFORMANCE SUMMARY"
        Me.lbl_choice_ps.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_ps.UseMnemonic = False
        '
        'lbl_choice_kpi
        '
        Me.lbl_choice_kpi.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_kpi.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_kpi.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_kpi.Location = New System.Drawing.Point(3, 30)
        Me.lbl_choice_kpi.Name = "lbl_choice_kpi"
        Me.lbl_choice_kpi.Size = New System.Drawing.Size(261, 18)
        Me.lbl_choice_kpi.TabIndex = 0
        Me.lbl_choice_kpi.Text = "KEY PERFORMANCE INDICATORS"
        Me.lbl_choice_kpi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_kpi.UseMnemonic = False
        '
        'Pan_Kpi
        '
        Me.Pan_Kpi.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pan_Kpi.Controls.Add(Me.Label14)
        Me.Pan_Kpi.Controls.Add(Me.Dgv_Results_Pi)
        Me.Pan_Kpi.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Kpi.Name = "Pan_Kpi"
        Me.Pan_Kpi.Size = New System.Drawing.Size(982, 534)
        Me.Pan_Kpi.TabIndex = 170
        '
        'Pan_Fi
        '
        Me.Pan_Fi.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pan_Fi.Controls.Add(Me.Btn_Close_Fi)
        Me.Pan_Fi.Controls.Add(Me.lbl_si_periods)
        Me.Pan_Fi.Controls.Add(Me.LB_Fi)
        Me.Pan_Fi.Controls.Add(Me.FilterProPanel)
        Me.Pan_Fi.Controls.Add(Me.Pan_Fi_Ovh)
        Me.Pan_Fi.Controls.Add(Me.Pan_Fi_Job)
        Me.Pan_Fi.Controls.Add(Me.ClientFilterPanel)
        Me.Pan_Fi.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Fi.Name = "Pan_Fi"
        Me.Pan_Fi.Size = New System.Drawing.Size(975, 603)
        Me.Pan_Fi.TabIndex = 387
        Me.Pan_Fi.Visible = False
        '
        'Btn_Close_Fi
        '
        Me.Btn_Close_Fi.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Close_Fi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Close_Fi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Close_Fi.Location = New System.Drawing.Point(953, -2)
        Me.Btn_Close_Fi.Name = "Btn_Close_Fi"
        Me.Btn_Close_Fi.Size = New System.Drawing.Size(22, 19)
        Me.Btn_Close_Fi.TabIndex = 402
        Me.Btn_Close_Fi.Text = "X"
        Me.Btn_Close_Fi.UseVisualStyleBackColor = False
        '
        'lbl_si_periods
        '
        Me.lbl_si_periods.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_si_periods.ForeColor = System.Drawing.Color.Black
        Me.lbl_si_periods.Location = New System.Drawing.Point(139, 0)
        Me.lbl_si_periods.Name = "lbl_si_periods"
        Me.lbl_si_periods.Size = New System.Drawing.Size(391, 22)
        Me.lbl_si_periods.TabIndex = 58
        Me.lbl_si_periods.Text = "THE SUMMARY INFORMATION COVERS PERIODS XX TO XX"
        Me.lbl_si_periods.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_Fi
        '
        Me.LB_Fi.BackColor = System.Drawing.Color.White
        Me.LB_Fi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Fi.ForeColor = System.Drawing.Color.Black
        Me.LB_Fi.FormattingEnabled = True
        Me.LB_Fi.Items.AddRange(New Object() {"Overheads", "Procurement", "Job Progression", "Client Relationships"})
        Me.LB_Fi.Location = New System.Drawing.Point(5, 0)
        Me.LB_Fi.Name = "LB_Fi"
        Me.LB_Fi.Size = New System.Drawing.Size(123, 52)
        Me.LB_Fi.TabIndex = 4
        '
        'FilterProPanel
        '
        Me.FilterProPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.FilterProPanel.Controls.Add(Me.lbleyo_avgconbimweight)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_avgconexpweight)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njl)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblossclientreltb)
        Me.FilterProPanel.Controls.Add(Me.Label86)
        Me.FilterProPanel.Controls.Add(Me.Label88)
        Me.FilterProPanel.Controls.Add(Me.Label49)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjws)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjwm)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjwl)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njws)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njwm)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njwl)
        Me.FilterProPanel.Controls.Add(Me.Label48)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njwdb)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjwdb)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjwbo)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njwbo)
        Me.FilterProPanel.Controls.Add(Me.Label114)
        Me.FilterProPanel.Controls.Add(Me.Label112)
        Me.FilterProPanel.Controls.Add(Me.Label109)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblosshighbid)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblosshighbid)
        Me.FilterProPanel.Controls.Add(Me.Label104)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblosslowbid)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblosslowbid)
        Me.FilterProPanel.Controls.Add(Me.Label107)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblossclientrelcr)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblossclientrelcr)
        Me.FilterProPanel.Controls.Add(Me.Label110)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblossclientreltb)
        Me.FilterProPanel.Controls.Add(Me.Label113)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblossconbim)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblossconbim)
        Me.FilterProPanel.Controls.Add(Me.Label102)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblossconexp)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblossconexp)
        Me.FilterProPanel.Controls.Add(Me.Label100)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblossworkload)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblossworkload)
        Me.FilterProPanel.Controls.Add(Me.Label98)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_perjoblossnumjobs)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_joblossnumjobs)
        Me.FilterProPanel.Controls.Add(Me.Label96)
        Me.FilterProPanel.Controls.Add(Me.Label92)
        Me.FilterProPanel.Controls.Add(Me.Label91)
        Me.FilterProPanel.Controls.Add(Me.Label93)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_sr)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njw)
        Me.FilterProPanel.Controls.Add(Me.Label103)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njo)
        Me.FilterProPanel.Controls.Add(Me.lbleyo_njbf)
        Me.FilterProPanel.Controls.Add(Me.Label106)
        Me.FilterProPanel.Controls.Add(Me.ListBox5)
        Me.FilterProPanel.Controls.Add(Me.ListBox6)
        Me.FilterProPanel.Location = New System.Drawing.Point(5, 61)
        Me.FilterProPanel.Name = "FilterProPanel"
        Me.FilterProPanel.Size = New System.Drawing.Size(503, 499)
        Me.FilterProPanel.TabIndex = 404
        '
        'lbleyo_avgconbimweight
        '
        Me.lbleyo_avgconbimweight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgconbimweight.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgconbimweight.Location = New System.Drawing.Point(246, 235)
        Me.lbleyo_avgconbimweight.Name = "lbleyo_avgconbimweight"
        Me.lbleyo_avgconbimweight.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_avgconbimweight.TabIndex = 333
        Me.lbleyo_avgconbimweight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgconbimweight.UseMnemonic = False
        '
        'lbleyo_avgconexpweight
        '
        Me.lbleyo_avgconexpweight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgconexpweight.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgconexpweight.Location = New System.Drawing.Point(246, 216)
        Me.lbleyo_avgconexpweight.Name = "lbleyo_avgconexpweight"
        Me.lbleyo_avgconexpweight.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_avgconexpweight.TabIndex = 331
        Me.lbleyo_avgconexpweight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgconexpweight.UseMnemonic = False
        '
        'lbleyo_njl
        '
        Me.lbleyo_njl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_njl.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njl.Location = New System.Drawing.Point(246, 285)
        Me.lbleyo_njl.Name = "lbleyo_njl"
        Me.lbleyo_njl.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njl.TabIndex = 375
        Me.lbleyo_njl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njl.UseMnemonic = False
        '
        'lbleyo_joblossclientreltb
        '
        Me.lbleyo_joblossclientreltb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblossclientreltb.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblossclientreltb.Location = New System.Drawing.Point(246, 405)
        Me.lbleyo_joblossclientreltb.Name = "lbleyo_joblossclientreltb"
        Me.lbleyo_joblossclientreltb.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblossclientreltb.TabIndex = 348
        Me.lbleyo_joblossclientreltb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblossclientreltb.UseMnemonic = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(121, 312)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(126, 13)
        Me.Label86.TabIndex = 377
        Me.Label86.Text = "Reason for jobs lost:"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(123, 285)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(124, 13)
        Me.Label88.TabIndex = 376
        Me.Label88.Text = "Number of jobs lost:"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(179, 266)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 13)
        Me.Label49.TabIndex = 374
        Me.Label49.Text = "Jobs lost"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjws
        '
        Me.lbleyo_perjws.AutoSize = True
        Me.lbleyo_perjws.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjws.Location = New System.Drawing.Point(291, 190)
        Me.lbleyo_perjws.Name = "lbleyo_perjws"
        Me.lbleyo_perjws.Size = New System.Drawing.Size(109, 13)
        Me.lbleyo_perjws.TabIndex = 373
        Me.lbleyo_perjws.Text = "(???% small jobs)"
        Me.lbleyo_perjws.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjws.UseMnemonic = False
        '
        'lbleyo_perjwm
        '
        Me.lbleyo_perjwm.AutoSize = True
        Me.lbleyo_perjwm.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjwm.Location = New System.Drawing.Point(291, 171)
        Me.lbleyo_perjwm.Name = "lbleyo_perjwm"
        Me.lbleyo_perjwm.Size = New System.Drawing.Size(125, 13)
        Me.lbleyo_perjwm.TabIndex = 372
        Me.lbleyo_perjwm.Text = "(???% medium jobs)"
        Me.lbleyo_perjwm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjwm.UseMnemonic = False
        '
        'lbleyo_perjwl
        '
        Me.lbleyo_perjwl.AutoSize = True
        Me.lbleyo_perjwl.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjwl.Location = New System.Drawing.Point(291, 152)
        Me.lbleyo_perjwl.Name = "lbleyo_perjwl"
        Me.lbleyo_perjwl.Size = New System.Drawing.Size(108, 13)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
