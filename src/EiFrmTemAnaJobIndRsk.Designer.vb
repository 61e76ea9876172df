<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaJobIndRsk
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaJobIndRsk))
        Me.Bindingsource_Ad_Cost = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Ad_Delay = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_del = New System.Windows.Forms.Label()
        Me.lbl_choice_cst = New System.Windows.Forms.Label()
        Me.Dgv_Results_Cost = New System.Windows.Forms.DataGridView()
        Me.ad_adjriskcostpercont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_adjriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affbimonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affprjmanonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affqhseonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affinvonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_per_disp_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_riskstruck_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdr_contingency_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_impactcost_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_likelihooddesc_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_desc_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectshort_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_statusdesc_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_disp_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Pan_Cst = New System.Windows.Forms.Panel()
        Me.Pan_del = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DGV_Results_Delay = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.joo_jobnum_disp_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_statusdesc_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectshort_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_desc_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_likelihooddesc_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_jobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_riskstruck_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_per_disp_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affinvonjobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_adjjobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Bindingsource_Ad_Cost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Ad_Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results_Cost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Cst.SuspendLayout()
        Me.Pan_del.SuspendLayout()
        CType(Me.DGV_Results_Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bindingsource_Ad_Cost
        '
        Me.Bindingsource_Ad_Cost.AllowNew = False
        Me.Bindingsource_Ad_Cost.Sort = ""
        '
        'BindingSource_Ad_Delay
        '
        Me.BindingSource_Ad_Delay.AllowNew = False
        Me.BindingSource_Ad_Delay.Sort = ""
        '
        'lbl_choice_del
        '
        Me.lbl_choice_del.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_del.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_del.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_del.Location = New System.Drawing.Point(233, 6)
        Me.lbl_choice_del.Name = "lbl_choice_del"
        Me.lbl_choice_del.Size = New System.Drawing.Size(218, 18)
        Me.lbl_choice_del.TabIndex = 4
        Me.lbl_choice_del.Text = "DELAY ANALYSIS"
        Me.lbl_choice_del.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_del.UseMnemonic = False
        '
        'lbl_choice_cst
        '
        Me.lbl_choice_cst.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_cst.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_cst.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_cst.Location = New System.Drawing.Point(6, 6)
        Me.lbl_choice_cst.Name = "lbl_choice_cst"
        Me.lbl_choice_cst.Size = New System.Drawing.Size(218, 18)
        Me.lbl_choice_cst.TabIndex = 3
        Me.lbl_choice_cst.Text = "COST ANALYSIS"
        Me.lbl_choice_cst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_cst.UseMnemonic = False
        '
        'Dgv_Results_Cost
        '
        Me.Dgv_Results_Cost.AllowUserToAddRows = False
        Me.Dgv_Results_Cost.AllowUserToDeleteRows = False
        Me.Dgv_Results_Cost.AllowUserToResizeColumns = False
        Me.Dgv_Results_Cost.AllowUserToResizeRows = False
        Me.Dgv_Results_Cost.AutoGenerateColumns = False
        Me.Dgv_Results_Cost.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Cost.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_Cost.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Results_Cost.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_Cost.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp_c, Me.tji_statusdesc_c, Me.cou_id_c, Me.joo_bimmodelused_c, Me.joo_sectshort_c, Me.joor_desc_c, Me.joor_likelihooddesc_c, Me.joor_impactcost_c, Me.tdr_contingency_c, Me.ad_riskstruck_c, Me.tojr_per_disp_c, Me.tojr_affinvonriskcost, Me.tojr_affqhseonriskcost, Me.tojr_affprjmanonriskcost, Me.tojr_affbimonriskcost, Me.tojr_adjriskcost, Me.ad_adjriskcostpercont})
        Me.Dgv_Results_Cost.DataSource = Me.Bindingsource_Ad_Cost
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_Cost.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results_Cost.Enabled = False
        Me.Dgv_Results_Cost.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Cost.Location = New System.Drawing.Point(3, 18)
        Me.Dgv_Results_Cost.MultiSelect = False
        Me.Dgv_Results_Cost.Name = "Dgv_Results_Cost"
        Me.Dgv_Results_Cost.ReadOnly = True
        Me.Dgv_Results_Cost.RowHeadersVisible = False
        Me.Dgv_Results_Cost.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_Cost.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_Cost.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_Cost.Size = New System.Drawing.Size(960, 220)
        Me.Dgv_Results_Cost.TabIndex = 6
        '
        'ad_adjriskcostpercont
        '
        Me.ad_adjriskcostpercont.DataPropertyName = "ad_adjriskcostpercont"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_adjriskcostpercont.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_adjriskcostpercont.HeaderText = "% of contin"
        Me.ad_adjriskcostpercont.Name = "ad_adjriskcostpercont"
        Me.ad_adjriskcostpercont.ReadOnly = True
        Me.ad_adjriskcostpercont.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_adjriskcostpercont.Width = 52
        '
        'tojr_adjriskcost
        '
        Me.tojr_adjriskcost.DataPropertyName = "tojr_adjriskcost"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_adjriskcost.DefaultCellStyle = DataGridViewCellStyle4
        Me.tojr_adjriskcost.HeaderText = "Adjust cost"
        Me.tojr_adjriskcost.Name = "tojr_adjriskcost"
        Me.tojr_adjriskcost.ReadOnly = True
        Me.tojr_adjriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_adjriskcost.Width = 55
        '
        'tojr_affbimonriskcost
        '
        Me.tojr_affbimonriskcost.DataPropertyName = "tojr_affbimonriskcost"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affbimonriskcost.DefaultCellStyle = DataGridViewCellStyle5
        Me.tojr_affbimonriskcost.HeaderText = "BIM model"
        Me.tojr_affbimonriskcost.Name = "tojr_affbimonriskcost"
        Me.tojr_affbimonriskcost.ReadOnly = True
        Me.tojr_affbimonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affbimonriskcost.Width = 55
        '
        'tojr_affprjmanonriskcost
        '
        Me.tojr_affprjmanonriskcost.DataPropertyName = "tojr_affprjmanonriskcost"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affprjmanonriskcost.DefaultCellStyle = DataGridViewCellStyle6
        Me.tojr_affprjmanonriskcost.HeaderText = "Project mgr"
        Me.tojr_affprjmanonriskcost.Name = "tojr_affprjmanonriskcost"
        Me.tojr_affprjmanonriskcost.ReadOnly = True
        Me.tojr_affprjmanonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affprjmanonriskcost.Width = 55
        '
        'tojr_affqhseonriskcost
        '
        Me.tojr_affqhseonriskcost.DataPropertyName = "tojr_affqhseonriskcost"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affqhseonriskcost.DefaultCellStyle = DataGridViewCellStyle7
        Me.tojr_affqhseonriskcost.HeaderText = "QHSE staff"
        Me.tojr_affqhseonriskcost.Name = "tojr_affqhseonriskcost"
        Me.tojr_affqhseonriskcost.ReadOnly = True
        Me.tojr_affqhseonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affqhseonriskcost.Width = 55
        '
        'tojr_affinvonriskcost
        '
        Me.tojr_affinvonriskcost.DataPropertyName = "tojr_affinvonriskcost"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affinvonriskcost.DefaultCellStyle = DataGridViewCellStyle8
        Me.tojr_affinvonriskcost.HeaderText = "Invest"
        Me.tojr_affinvonriskcost.Name = "tojr_affinvonriskcost"
        Me.tojr_affinvonriskcost.ReadOnly = True
        Me.tojr_affinvonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affinvonriskcost.Width = 55
        '
        'tojr_per_disp_c
        '
        Me.tojr_per_disp_c.DataPropertyName = "tojr_per_disp"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tojr_per_disp_c.DefaultCellStyle = DataGridViewCellStyle9
        Me.tojr_per_disp_c.HeaderText = "In per"
        Me.tojr_per_disp_c.Name = "tojr_per_disp_c"
        Me.tojr_per_disp_c.ReadOnly = True
        Me.tojr_per_disp_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_per_disp_c.Width = 30
        '
        'ad_riskstruck_c
        '
        Me.ad_riskstruck_c.DataPropertyName = "ad_riskstruck"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_riskstruck_c.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_riskstruck_c.HeaderText = "Hit"
        Me.ad_riskstruck_c.Name = "ad_riskstruck_c"
        Me.ad_riskstruck_c.ReadOnly = True
        Me.ad_riskstruck_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_riskstruck_c.Width = 30
        '
        'tdr_contingency_c
        '
        Me.tdr_contingency_c.DataPropertyName = "tdr_contingency"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdr_contingency_c.DefaultCellStyle = DataGridViewCellStyle11
        Me.tdr_contingency_c.HeaderText = "Contin in bid"
        Me.tdr_contingency_c.Name = "tdr_contingency_c"
        Me.tdr_contingency_c.ReadOnly = True
        Me.tdr_contingency_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdr_contingency_c.Width = 55
        '
        'joor_impactcost_c
        '
        Me.joor_impactcost_c.DataPropertyName = "joor_impactcost"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.joor_impactcost_c.DefaultCellStyle = DataGridViewCellStyle12
        Me.joor_impactcost_c.HeaderText = "Impact cost"
        Me.joor_impactcost_c.Name = "joor_impactcost_c"
        Me.joor_impactcost_c.ReadOnly = True
        Me.joor_impactcost_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_impactcost_c.Width = 55
        '
        'joor_likelihooddesc_c
        '
        Me.joor_likelihooddesc_c.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joor_likelihooddesc_c.DefaultCellStyle = DataGridViewCellStyle13
        Me.joor_likelihooddesc_c.HeaderText = "Chance occurs"
        Me.joor_likelihooddesc_c.Name = "joor_likelihooddesc_c"
        Me.joor_likelihooddesc_c.ReadOnly = True
        Me.joor_likelihooddesc_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc_c.Width = 55
        '
        'joor_desc_c
        '
        Me.joor_desc_c.DataPropertyName = "joor_desc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.joor_desc_c.DefaultCellStyle = DataGridViewCellStyle14
        Me.joor_desc_c.HeaderText = "Risk description"
        Me.joor_desc_c.Name = "joor_desc_c"
        Me.joor_desc_c.ReadOnly = True
        Me.joor_desc_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc_c.Width = 150
        '
        'joo_sectshort_c
        '
        Me.joo_sectshort_c.DataPropertyName = "joo_sectshort"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sectshort_c.DefaultCellStyle = DataGridViewCellStyle15
        Me.joo_sectshort_c.HeaderText = "Sec"
        Me.joo_sectshort_c.Name = "joo_sectshort_c"
        Me.joo_sectshort_c.ReadOnly = True
        Me.joo_sectshort_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectshort_c.Width = 35
        '
        'joo_bimmodelused_c
        '
        Me.joo_bimmodelused_c.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused_c.DefaultCellStyle = DataGridViewCellStyle16
        Me.joo_bimmodelused_c.HeaderText = "BIM"
        Me.joo_bimmodelused_c.Name = "joo_bimmodelused_c"
        Me.joo_bimmodelused_c.ReadOnly = True
        Me.joo_bimmodelused_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused_c.Width = 35
        '
        'cou_id_c
        '
        Me.cou_id_c.DataPropertyName = "cou_id"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_c.DefaultCellStyle = DataGridViewCellStyle17
        Me.cou_id_c.HeaderText = "In"
        Me.cou_id_c.Name = "cou_id_c"
        Me.cou_id_c.ReadOnly = True
        Me.cou_id_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_c.Width = 35
        '
        'tji_statusdesc_c
        '
        Me.tji_statusdesc_c.DataPropertyName = "tji_statusdesc"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tji_statusdesc_c.DefaultCellStyle = DataGridViewCellStyle18
        Me.tji_statusdesc_c.HeaderText = "Status"
        Me.tji_statusdesc_c.Name = "tji_statusdesc_c"
        Me.tji_statusdesc_c.ReadOnly = True
        Me.tji_statusdesc_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_statusdesc_c.Width = 120
        '
        'joo_jobnum_disp_c
        '
        Me.joo_jobnum_disp_c.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp_c.DefaultCellStyle = DataGridViewCellStyle19
        Me.joo_jobnum_disp_c.HeaderText = "Job"
        Me.joo_jobnum_disp_c.Name = "joo_jobnum_disp_c"
        Me.joo_jobnum_disp_c.ReadOnly = True
        Me.joo_jobnum_disp_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp_c.Width = 30
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(3, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(256, 15)
        Me.Label42.TabIndex = 129
        Me.Label42.Text = "Job details"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(260, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(259, 15)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "Risk details"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(520, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Bid"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(575, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 15)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = "Status"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(634, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(219, 15)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "Mitigation adjustments"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(995, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 15)
        Me.Label5.TabIndex = 134
        Me.Label5.Text = "Adjusted cost"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Cst
        '
        Me.Pan_Cst.Controls.Add(Me.Label6)
        Me.Pan_Cst.Controls.Add(Me.Label5)
        Me.Pan_Cst.Controls.Add(Me.Label4)
        Me.Pan_Cst.Controls.Add(Me.Label3)
        Me.Pan_Cst.Controls.Add(Me.Label2)
        Me.Pan_Cst.Controls.Add(Me.Label1)
        Me.Pan_Cst.Controls.Add(Me.Label42)
        Me.Pan_Cst.Controls.Add(Me.Dgv_Results_Cost)
        Me.Pan_Cst.Location = New System.Drawing.Point(5, 30)
        Me.Pan_Cst.Name = "Pan_Cst"
        Me.Pan_Cst.Size = New System.Drawing.Size(974, 251)
        Me.Pan_Cst.TabIndex = 144
        '
        'Pan_del
        '
        Me.Pan_del.Controls.Add(Me.Label7)
        Me.Pan_del.Controls.Add(Me.Label8)
        Me.Pan_del.Controls.Add(Me.Label10)
        Me.Pan_del.Controls.Add(Me.Label11)
        Me.Pan_del.Controls.Add(Me.DGV_Results_Delay)
        Me.Pan_del.Location = New System.Drawing.Point(5, 30)
        Me.Pan_del.Name = "Pan_del"
        Me.Pan_del.Size = New System.Drawing.Size(830, 251)
        Me.Pan_del.TabIndex = 146
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(679, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 15)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Delays"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(605, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 15)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "Status"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(259, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(345, 15)
        Me.Label10.TabIndex = 155
        Me.Label10.Text = "Risk details"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(3, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(255, 15)
        Me.Label11.TabIndex = 154
        Me.Label11.Text = "Job details"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Results_Delay
        '
        Me.DGV_Results_Delay.AllowUserToAddRows = False
        Me.DGV_Results_Delay.AllowUserToDeleteRows = False
        Me.DGV_Results_Delay.AllowUserToResizeColumns = False
        Me.DGV_Results_Delay.AllowUserToResizeRows = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Results_Delay.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_Results_Delay.AutoGenerateColumns = False
        Me.DGV_Results_Delay.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Delay.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Delay.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DGV_Results_Delay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Delay.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp_d, Me.tji_statusdesc_d, Me.cou_id_d, Me.joo_bimmodelused_d, Me.joo_sectshort_d, Me.joor_desc_d, Me.joor_likelihooddesc_d, Me.joor_jobdelay, Me.ad_riskstruck_d, Me.tojr_per_disp_d, Me.tojr_affinvonjobdelay, Me.tojr_adjjobdelay})
        Me.DGV_Results_Delay.DataSource = Me.BindingSource_Ad_Delay
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Delay.DefaultCellStyle = DataGridViewCellStyle22
        Me.DGV_Results_Delay.Enabled = False
        Me.DGV_Results_Delay.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Delay.Location = New System.Drawing.Point(3, 18)
        Me.DGV_Results_Delay.MultiSelect = False
        Me.DGV_Results_Delay.Name = "DGV_Results_Delay"
        Me.DGV_Results_Delay.ReadOnly = True
        Me.DGV_Results_Delay.RowHeadersVisible = False
        Me.DGV_Results_Delay.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Delay.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_Delay.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Delay.Size = New System.Drawing.Size(818, 180)
        Me.DGV_Results_Delay.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(854, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 15)
        Me.Label6.TabIndex = 135
        Me.Label6.Text = "Adjusted cost"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'joo_jobnum_disp_d
        '
        Me.joo_jobnum_disp_d.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp_d.DefaultCellStyle = DataGridViewCellStyle23
        Me.joo_jobnum_disp_d.HeaderText = "Job"
        Me.joo_jobnum_disp_d.Name = "joo_jobnum_disp_d"
        Me.joo_jobnum_disp_d.ReadOnly = True
        Me.joo_jobnum_disp_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp_d.Width = 30
        '
        'tji_statusdesc_d
        '
        Me.tji_statusdesc_d.DataPropertyName = "tji_statusdesc"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tji_statusdesc_d.DefaultCellStyle = DataGridViewCellStyle24
        Me.tji_statusdesc_d.HeaderText = "Status"
        Me.tji_statusdesc_d.Name = "tji_statusdesc_d"
        Me.tji_statusdesc_d.ReadOnly = True
        Me.tji_statusdesc_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_statusdesc_d.Width = 120
        '
        'cou_id_d
        '
        Me.cou_id_d.DataPropertyName = "cou_id"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_d.DefaultCellStyle = DataGridViewCellStyle25
        Me.cou_id_d.HeaderText = "In"
        Me.cou_id_d.Name = "cou_id_d"
        Me.cou_id_d.ReadOnly = True
        Me.cou_id_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_d.Width = 35
        '
        'joo_bimmodelused_d
        '
        Me.joo_bimmodelused_d.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused_d.DefaultCellStyle = DataGridViewCellStyle26
        Me.joo_bimmodelused_d.HeaderText = "BIM"
        Me.joo_bimmodelused_d.Name = "joo_bimmodelused_d"
        Me.joo_bimmodelused_d.ReadOnly = True
        Me.joo_bimmodelused_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused_d.Width = 35
        '
        'joo_sectshort_d
        '
        Me.joo_sectshort_d.DataPropertyName = "joo_sectshort"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sectshort_d.DefaultCellStyle = DataGridViewCellStyle27
        Me.joo_sectshort_d.HeaderText = "Sec"
        Me.joo_sectshort_d.Name = "joo_sectshort_d"
        Me.joo_sectshort_d.ReadOnly = True
        Me.joo_sectshort_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectshort_d.Width = 35
        '
        'joor_desc_d
        '
        Me.joor_desc_d.DataPropertyName = "joor_desc"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joor_desc_d.DefaultCellStyle = DataGridViewCellStyle28
        Me.joor_desc_d.HeaderText = "Risk description"
        Me.joor_desc_d.Name = "joor_desc_d"
        Me.joor_desc_d.ReadOnly = True
        Me.joor_desc_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc_d.Width = 220
        '
        'joor_likelihooddesc_d
        '
        Me.joor_likelihooddesc_d.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joor_likelihooddesc_d.DefaultCellStyle = DataGridViewCellStyle29
        Me.joor_likelihooddesc_d.HeaderText = "Chance occurs"
        Me.joor_likelihooddesc_d.Name = "joor_likelihooddesc_d"
        Me.joor_likelihooddesc_d.ReadOnly = True
        Me.joor_likelihooddesc_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc_d.Width = 55
        '
        'joor_jobdelay
        '
        Me.joor_jobdelay.DataPropertyName = "joor_jobdelay"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.joor_jobdelay.DefaultCellStyle = DataGridViewCellStyle30
        Me.joor_jobdelay.HeaderText = "Expected labour reduction"
        Me.joor_jobdelay.Name = "joor_jobdelay"
        Me.joor_jobdelay.ReadOnly = True
        Me.joor_jobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_jobdelay.Width = 70
        '
        'ad_riskstruck_d
        '
        Me.ad_riskstruck_d.DataPropertyName = "ad_riskstruck"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_riskstruck_d.DefaultCellStyle = DataGridViewCellStyle31
        Me.ad_riskstruck_d.HeaderText = "Struck"
        Me.ad_riskstruck_d.Name = "ad_riskstruck_d"
        Me.ad_riskstruck_d.ReadOnly = True
        Me.ad_riskstruck_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_riskstruck_d.Width = 45
        '
        'tojr_per_disp_d
        '
        Me.tojr_per_disp_d.DataPropertyName = "tojr_per_disp"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tojr_per_disp_d.DefaultCellStyle = DataGridViewCellStyle32
        Me.tojr_per_disp_d.HeaderText = "In per"
        Me.tojr_per_disp_d.Name = "tojr_per_disp_d"
        Me.tojr_per_disp_d.ReadOnly = True
        Me.tojr_per_disp_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_per_disp_d.Width = 30
        '
        'tojr_affinvonjobdelay
        '
        Me.tojr_affinvonjobdelay.DataPropertyName = "tojr_affinvonjobdelay"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affinvonjobdelay.DefaultCellStyle = DataGridViewCellStyle33
        Me.tojr_affinvonjobdelay.HeaderText = "Affect of invest"
        Me.tojr_affinvonjobdelay.Name = "tojr_affinvonjobdelay"
        Me.tojr_affinvonjobdelay.ReadOnly = True
        Me.tojr_affinvonjobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affinvonjobdelay.Width = 70
        '
        'tojr_adjjobdelay
        '
        Me.tojr_adjjobdelay.DataPropertyName = "tojr_adjjobdelay"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_adjjobdelay.DefaultCellStyle = DataGridViewCellStyle34
        Me.tojr_adjjobdelay.HeaderText = "Actual labour reduction"
        Me.tojr_adjjobdelay.Name = "tojr_adjjobdelay"
        Me.tojr_adjjobdelay.ReadOnly = True
        Me.tojr_adjjobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_adjjobdelay.Width = 70
        '
        'EiFrmTemAnaJobIndRsk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 292)
        Me.Controls.Add(Me.Pan_del)
        Me.Controls.Add(Me.lbl_choice_del)
        Me.Controls.Add(Me.lbl_choice_cst)
        Me.Controls.Add(Me.Pan_Cst)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaJobIndRsk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Risk Analysis"
        CType(Me.Bindingsource_Ad_Cost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Ad_Delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results_Cost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Cst.ResumeLayout(False)
        Me.Pan_del.ResumeLayout(False)
        CType(Me.DGV_Results_Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad_Cost As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Ad_Delay As System.Windows.Forms.BindingSource
    Friend WithEvents lbl_choice_del As System.Windows.Forms.Label
    Friend WithEvents lbl_choice_cst As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results_Cost As System.Windows.Forms.DataGridView
    Friend WithEvents joo_jobnum_disp_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_statusdesc_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectshort_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_desc_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_likelihooddesc_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_impactcost_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdr_contingency_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_riskstruck_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_per_disp_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_affinvonriskcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_affqhseonriskcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_affprjmanonriskcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_affbimonriskcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_adjriskcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_adjriskcostpercont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pan_Cst As System.Windows.Forms.Panel
    Friend WithEvents Pan_del As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results_Delay As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum_disp_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_statusdesc_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectshort_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_desc_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_likelihooddesc_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_jobdelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_riskstruck_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_per_disp_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_affinvonjobdelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tojr_adjjobdelay As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
