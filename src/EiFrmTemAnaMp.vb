' Declares the controls of a Windows Forms window as Friend WithEvents fields, so event handlers
' in other parts of this partial class can attach to them with Handles clauses. The controls are a
' main menu with many menu items, a data grid with a binding source and text columns, several
' panels, a list box, a button and many labels. Three private fields at the end hold the class's
' own state: two DataSets and an Integer. The DesignerGenerated attribute marks the class as one
' the Windows Forms designer maintains.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Top-level menu strip; the ToolStripMenuItem fields declared with it each raise a Click event
    ''' that a Handles clause can catch because they are WithEvents.
    ''' </summary>
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Assessing_Performance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Grid control; as a WithEvents field its cell and selection events can be handled elsewhere
    ''' in the class.
    ''' </summary>
    Friend WithEvents Dgv_Results_Pi As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls, so assigning its DataSource
    ''' or moving its Position updates every control bound to it at once.
    ''' </summary>
    Friend WithEvents Bindingsource_Tpr As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fourteen text box columns follow, each displaying and editing its cell values as text.
    ''' </summary>
    Friend WithEvents tpr_baseper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_yearqtr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_turnover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_gpturnover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_opturnover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_compvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_capitalemployed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_contcomprate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_fwdwrk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_fwdmrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_shrprc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_clientsatisfaction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpr_totalrating As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Menu items are independent fields, so renaming one here also requires updating any Handles
    ''' clause that names it.
    ''' </summary>
    Friend WithEvents Mnu_Help_Ukpi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_choice_ps As System.Windows.Forms.Label
    Friend WithEvents lbl_choice_kpi As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels act as containers, so setting Visible on one shows or hides all controls placed
    ''' inside it together.
    ''' </summary>
    Friend WithEvents Pan_Kpi As System.Windows.Forms.Panel
    Friend WithEvents Mnu_Assessing_Performance_Mcr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Fin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Ovh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Pro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Job As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_We As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Cli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Assessing_Performance_Prj As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pan_Fi As System.Windows.Forms.Panel
    Friend WithEvents lbl_si_periods As System.Windows.Forms.Label
    ''' <summary>
    ''' A list box raises SelectedIndexChanged when its selection changes, which a handler can use
    ''' to react to the user's pick.
    ''' </summary>
    Friend WithEvents LB_Fi As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels with descriptive prefixes are kept apart from the numbered Label fields, which carry
    ''' designer-default names.
    ''' </summary>
    Friend WithEvents lblhist_compvalue As System.Windows.Forms.Label
    Friend WithEvents lblhist_shrprc As System.Windows.Forms.Label
    Friend WithEvents lblhist_fwdwrk As System.Windows.Forms.Label
    Friend WithEvents lblhist_fwdmrg As System.Windows.Forms.Label
    Friend WithEvents Pan_Sh As System.Windows.Forms.Panel
    ''' <summary>
    ''' A button whose Click event can be handled through its WithEvents declaration.
    ''' </summary>
    Friend WithEvents Btn_Fi As System.Windows.Forms.Button
    Friend WithEvents lbl_keytask As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbleyo_avgchgcompval As System.Windows.Forms.Label
    Friend WithEvents lbleyo_avgamtdivpaid As System.Windows.Forms.Label
    Friend WithEvents lbleyo_avgamtop As System.Windows.Forms.Label
    Friend WithEvents lbleyo_avgovhcost As System.Windows.Forms.Label
    Friend WithEvents lbleyo_avgamtgp As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label

    ''' <summary>
    ''' Created when the form object is constructed, so it starts as an empty DataSet with no tables
    ''' rather than Nothing.
    ''' </summary>
    Private m_dataset_db As New DataSet
    ''' <summary>
    ''' A second, separate DataSet instance; filling one does not affect the other.
    ''' </summary>
    Private m_analysis_data As New DataSet
    ''' <summary>
    ''' An Integer field that holds zero until code assigns it.
    ''' </summary>
    Private m_npp As Integer

End Class
