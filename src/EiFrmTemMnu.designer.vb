<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemMnu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemMnu))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Making_Decisions = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Fin = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Ovh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Pro = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Jobpprj = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Jobplab = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_Making_Decisions_Tools = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Tools_Rd = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Tools_Ed = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Making_Decisions_Tools_Ei = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Measuring_Performance = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Tf = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Mt = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Ip = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Eo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Nh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Cou = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Industry_Information_Cli = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.Btn_Close_Company_Structure = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_background = New System.Windows.Forms.Label()
        Me.Pan_Company_Structure = New System.Windows.Forms.Panel()
        Me.Pan_Main = New System.Windows.Forms.Panel()
        Me.Pan_Team_Details = New System.Windows.Forms.Panel()
        Me.lbltem_emailaddr = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbltem_contactname = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbltem_loc = New System.Windows.Forms.Label()
        Me.lbltem_sponsor = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbltem_num = New System.Windows.Forms.Label()
        Me.lbl_management_team = New System.Windows.Forms.Label()
        Me.lbl_no_management_team = New System.Windows.Forms.Label()
        Me.lbltem_name = New System.Windows.Forms.Label()
        Me.Pan_Current_Status = New System.Windows.Forms.Panel()
        Me.lbl_position = New System.Windows.Forms.Label()
        Me.lbl_status = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Pan_Database_Location = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_database_location = New System.Windows.Forms.Label()
        Me.Btn_Company_Structure = New System.Windows.Forms.Button()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.Menu_Main.SuspendLayout()
        Me.Pan_Company_Structure.SuspendLayout()
        Me.Pan_Main.SuspendLayout()
        Me.Pan_Team_Details.SuspendLayout()
        Me.Pan_Current_Status.SuspendLayout()
        Me.Pan_Database_Location.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Making_Decisions, Me.Mnu_Measuring_Performance, Me.Mnu_Industry_Information})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(930, 24)
        Me.Menu_Main.TabIndex = 48
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Making_Decisions
        '
        Me.Mnu_Making_Decisions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Making_Decisions_Fin, Me.Mnu_Making_Decisions_Ovh, Me.Mnu_Making_Decisions_Pro, Me.Mnu_Making_Decisions_Jobpprj, Me.Mnu_Making_Decisions_Jobplab, Me.ToolStripSeparator3, Me.Mnu_Making_Decisions_Tools})
        Me.Mnu_Making_Decisions.Name = "Mnu_Making_Decisions"
        Me.Mnu_Making_Decisions.Size = New System.Drawing.Size(115, 20)
        Me.Mnu_Making_Decisions.Text = "Making decisions"
        '
        'Mnu_Making_Decisions_Fin
        '
        Me.Mnu_Making_Decisions_Fin.Name = "Mnu_Making_Decisions_Fin"
        Me.Mnu_Making_Decisions_Fin.Size = New System.Drawing.Size(335, 22)
        Me.Mnu_Making_Decisions_Fin.Text = "Financial decisons"
        '
        'Mnu_Making_Decisions_Ovh
        '
        Me.Mnu_Making_Decisions_Ovh.Name = "Mnu_Making_Decisions_Ovh"
        Me.Mnu_Making_Decisions_Ovh.Size = New System.Drawing.Size(335, 22)
        Me.Mnu_Making_Decisions_Ovh.Text = "Overhead decisions"
        '
        'Mnu_Making_Decisions_Pro
        '
        Me.Mnu_Making_Decisions_Pro.Name = "Mnu_Making_Decisions_Pro"
        Me.Mnu_Making_Decisions_Pro.Size = New System.Drawing.Size(335, 22)
        Me.Mnu_Making_Decisions_Pro.Text = "Procurement decisions"
        '
        'Mnu_Making_Decisions_Jobpprj
        '
        Me.Mnu_Making_Decisions_Jobpprj.Name = "Mnu_Making_Decisions_Jobpprj"
        Me.Mnu_Making_Decisions_Jobpprj.Size = New System.Drawing.Size(335, 22)
        Me.Mnu_Making_Decisions_Jobpprj.Text = "Job progression decisions (Project managers)"
        '
        'Mnu_Making_Decisions_Jobplab
        '
        Me.Mnu_Making_Decisions_Jobplab.Name = "Mnu_Making_Decisions_Jobplab"
        Me.Mnu_Making_Decisions_Jobplab.Size = New System.Drawing.Size(335, 22)
        Me.Mnu_Making_Decisions_Jobplab.Text = "Job progression decisions (Labour)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(332, 6)
        '
        'Mnu_Making_Decisions_Tools
        '
        Me.Mnu_Making_Decisions_Tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Making_Decisions_Tools_Rd, Me.Mnu_Making_Decisions_Tools_Ed, Me.Mnu_Making_Decisions_Tools_Ei})
        Me.Mnu_Making_Decisions_Tools.Name = "Mnu_Making_Decisions_Tools"
        Me.Mnu_Making_Decisions_Tools.Size = New System.Drawing.Size(335, 22)
        Me.Mnu_Making_Decisions_Tools.Text = "Tools"
        '
        'Mnu_Making_Decisions_Tools_Rd
        '
        Me.Mnu_Making_Decisions_Tools_Rd.Name = "Mnu_Making_Decisions_Tools_Rd"
        Me.Mnu_Making_Decisions_Tools_Rd.Size = New System.Drawing.Size(180, 22)
        Me.Mnu_Making_Decisions_Tools_Rd.Text = "Reset decisions"
        '
        'Mnu_Making_Decisions_Tools_Ed
        '
        Me.Mnu_Making_Decisions_Tools_Ed.Name = "Mnu_Making_Decisions_Tools_Ed"
        Me.Mnu_Making_Decisions_Tools_Ed.Size = New System.Drawing.Size(180, 22)
        Me.Mnu_Making_Decisions_Tools_Ed.Text = "Export decisions"
        '
        'Mnu_Making_Decisions_Tools_Ei
        '
        Me.Mnu_Making_Decisions_Tools_Ei.Name = "Mnu_Making_Decisions_Tools_Ei"
        Me.Mnu_Making_Decisions_Tools_Ei.Size = New System.Drawing.Size(180, 22)
        Me.Mnu_Making_Decisions_Tools_Ei.Text = "Export information"
        '
        'Mnu_Measuring_Performance
        '
        Me.Mnu_Measuring_Performance.Name = "Mnu_Measuring_Performance"
        Me.Mnu_Measuring_Performance.Size = New System.Drawing.Size(154, 20)
        Me.Mnu_Measuring_Performance.Text = "Measuring performance"
        '
        'Mnu_Industry_Information
        '
        Me.Mnu_Industry_Information.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Industry_Information_Tf, Me.Mnu_Industry_Information_Eo, Me.Mnu_Industry_Information_Nh, Me.Mnu_Industry_Information_Ip, Me.Mnu_Industry_Information_Mt, Me.Mnu_Industry_Information_Cou, Me.Mnu_Industry_Information_Cli})
        Me.Mnu_Industry_Information.Name = "Mnu_Industry_Information"
        Me.Mnu_Industry_Information.Size = New System.Drawing.Size(136, 20)
        Me.Mnu_Industry_Information.Text = "Industry information"
        '
        'Mnu_Industry_Information_Tf
        '
        Me.Mnu_Industry_Information_Tf.Name = "Mnu_Industry_Information_Tf"
        Me.Mnu_Industry_Information_Tf.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Tf.Text = "Timeframe"
        '
        'Mnu_Industry_Information_Mt
        '
        Me.Mnu_Industry_Information_Mt.Name = "Mnu_Industry_Information_Mt"
        Me.Mnu_Industry_Information_Mt.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Mt.Text = "Market trend"
        '
        'Mnu_Industry_Information_Ip
        '
        Me.Mnu_Industry_Information_Ip.Name = "Mnu_Industry_Information_Ip"
        Me.Mnu_Industry_Information_Ip.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Ip.Text = "Industry parameters"
        '
        'Mnu_Industry_Information_Eo
        '
        Me.Mnu_Industry_Information_Eo.Name = "Mnu_Industry_Information_Eo"
        Me.Mnu_Industry_Information_Eo.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Eo.Text = "Global economic outlook"
        '
        'Mnu_Industry_Information_Nh
        '
        Me.Mnu_Industry_Information_Nh.Name = "Mnu_Industry_Information_Nh"
        Me.Mnu_Industry_Information_Nh.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Nh.Text = "ENN World News"
        '
        'Mnu_Industry_Information_Cou
        '
        Me.Mnu_Industry_Information_Cou.Name = "Mnu_Industry_Information_Cou"
        Me.Mnu_Industry_Information_Cou.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Cou.Text = "Country information"
        '
        'Mnu_Industry_Information_Cli
        '
        Me.Mnu_Industry_Information_Cli.Name = "Mnu_Industry_Information_Cli"
        Me.Mnu_Industry_Information_Cli.Size = New System.Drawing.Size(214, 22)
        Me.Mnu_Industry_Information_Cli.Text = "Client information"
        '
        'ListBox12
        '
        Me.ListBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox12.ForeColor = System.Drawing.Color.Black
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(865, 597)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(40, 17)
        Me.ListBox12.TabIndex = 4
        Me.ListBox12.Visible = False
        '
        'ListBox11
        '
        Me.ListBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox11.ForeColor = System.Drawing.Color.Black
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(908, 597)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(72, 17)
        Me.ListBox11.TabIndex = 6
        Me.ListBox11.Visible = False
        '
        'Btn_Close_Company_Structure
        '
        Me.Btn_Close_Company_Structure.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Close_Company_Structure.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Close_Company_Structure.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Close_Company_Structure.Location = New System.Drawing.Point(824, 3)
        Me.Btn_Close_Company_Structure.Name = "Btn_Close_Company_Structure"
        Me.Btn_Close_Company_Structure.Size = New System.Drawing.Size(75, 20)
        Me.Btn_Close_Company_Structure.TabIndex = 2
        Me.Btn_Close_Company_Structure.Text = "Close"
        Me.Btn_Close_Company_Structure.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(13, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(213, 18)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "COMPANY STRUCTURE"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_background
        '
        Me.lbl_background.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.lbl_background.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_background.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_background.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_background.Location = New System.Drawing.Point(13, 38)
        Me.lbl_background.Name = "lbl_background"
        Me.lbl_background.Size = New System.Drawing.Size(877, 320)
        Me.lbl_background.TabIndex = 47
        Me.lbl_background.Text = "Background"
        '
        'Pan_Company_Structure
        '
        Me.Pan_Company_Structure.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Pan_Company_Structure.Controls.Add(Me.lbl_background)
        Me.Pan_Company_Structure.Controls.Add(Me.Label16)
        Me.Pan_Company_Structure.Controls.Add(Me.Btn_Close_Company_Structure)
        Me.Pan_Company_Structure.Controls.Add(Me.ListBox11)
        Me.Pan_Company_Structure.Controls.Add(Me.ListBox12)
        Me.Pan_Company_Structure.Location = New System.Drawing.Point(12, 37)
        Me.Pan_Company_Structure.Name = "Pan_Company_Structure"
        Me.Pan_Company_Structure.Size = New System.Drawing.Size(906, 298)
        Me.Pan_Company_Structure.TabIndex = 258
        Me.Pan_Company_Structure.Visible = False
        '
        'Pan_Main
        '
        Me.Pan_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Pan_Main.Controls.Add(Me.Pan_Team_Details)
        Me.Pan_Main.Controls.Add(Me.Pan_Current_Status)
        Me.Pan_Main.Controls.Add(Me.Pan_Database_Location)
        Me.Pan_Main.Controls.Add(Me.Btn_Company_Structure)
        Me.Pan_Main.Controls.Add(Me.ListBox7)
        Me.Pan_Main.Controls.Add(Me.ListBox8)
        Me.Pan_Main.Location = New System.Drawing.Point(12, 37)
        Me.Pan_Main.Name = "Pan_Main"
        Me.Pan_Main.Size = New System.Drawing.Size(906, 289)
        Me.Pan_Main.TabIndex = 261
        '
        'Pan_Team_Details
        '
        Me.Pan_Team_Details.Controls.Add(Me.lbltem_emailaddr)
        Me.Pan_Team_Details.Controls.Add(Me.Label13)
        Me.Pan_Team_Details.Controls.Add(Me.lbltem_contactname)
        Me.Pan_Team_Details.Controls.Add(Me.Label12)
        Me.Pan_Team_Details.Controls.Add(Me.lbltem_loc)
        Me.Pan_Team_Details.Controls.Add(Me.lbltem_sponsor)
        Me.Pan_Team_Details.Controls.Add(Me.Label11)
        Me.Pan_Team_Details.Controls.Add(Me.Label10)
        Me.Pan_Team_Details.Controls.Add(Me.Label1)
        Me.Pan_Team_Details.Controls.Add(Me.Label2)
        Me.Pan_Team_Details.Controls.Add(Me.Label3)
        Me.Pan_Team_Details.Controls.Add(Me.Label5)
        Me.Pan_Team_Details.Controls.Add(Me.lbltem_num)
        Me.Pan_Team_Details.Controls.Add(Me.lbl_management_team)
        Me.Pan_Team_Details.Controls.Add(Me.lbl_no_management_team)
        Me.Pan_Team_Details.Controls.Add(Me.lbltem_name)
        Me.Pan_Team_Details.Location = New System.Drawing.Point(8, 118)
        Me.Pan_Team_Details.Name = "Pan_Team_Details"
        Me.Pan_Team_Details.Size = New System.Drawing.Size(885, 160)
        Me.Pan_Team_Details.TabIndex = 186
        '
        'lbltem_emailaddr
        '
        Me.lbltem_emailaddr.AutoSize = True
        Me.lbltem_emailaddr.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltem_emailaddr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltem_emailaddr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltem_emailaddr.Location = New System.Drawing.Point(202, 132)
        Me.lbltem_emailaddr.Name = "lbltem_emailaddr"
        Me.lbltem_emailaddr.Size = New System.Drawing.Size(109, 16)
        Me.lbltem_emailaddr.TabIndex = 48
        Me.lbltem_emailaddr.Text = "Contact details"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(80, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 16)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "Contact details:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltem_contactname
        '
        Me.lbltem_contactname.AutoSize = True
        Me.lbltem_contactname.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltem_contactname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltem_contactname.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltem_contactname.Location = New System.Drawing.Point(202, 94)
        Me.lbltem_contactname.Name = "lbltem_contactname"
        Me.lbltem_contactname.Size = New System.Drawing.Size(89, 16)
        Me.lbltem_contactname.TabIndex = 46
        Me.lbltem_contactname.Text = "Team leader"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(100, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 16)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Team leader:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltem_loc
        '
        Me.lbltem_loc.AutoSize = True
        Me.lbltem_loc.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltem_loc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltem_loc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltem_loc.Location = New System.Drawing.Point(202, 75)
        Me.lbltem_loc.Name = "lbltem_loc"
        Me.lbltem_loc.Size = New System.Drawing.Size(64, 16)
        Me.lbltem_loc.TabIndex = 44
        Me.lbltem_loc.Text = "Location"
        '
        'lbltem_sponsor
        '
        Me.lbltem_sponsor.AutoSize = True
        Me.lbltem_sponsor.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltem_sponsor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltem_sponsor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltem_sponsor.Location = New System.Drawing.Point(202, 56)
        Me.lbltem_sponsor.Name = "lbltem_sponsor"
        Me.lbltem_sponsor.Size = New System.Drawing.Size(61, 16)
        Me.lbltem_sponsor.TabIndex = 43
        Me.lbltem_sponsor.Text = "Sponsor"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(125, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 16)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Location:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(128, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 16)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Sponsor:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(55, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "TEAM DETAILS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(92, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Team number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(105, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Team name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(31, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 16)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Management structure:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltem_num
        '
        Me.lbltem_num.AutoSize = True
        Me.lbltem_num.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltem_num.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltem_num.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltem_num.Location = New System.Drawing.Point(202, 18)
        Me.lbltem_num.Name = "lbltem_num"
        Me.lbltem_num.Size = New System.Drawing.Size(97, 16)
        Me.lbltem_num.TabIndex = 37
        Me.lbltem_num.Text = "Team number"
        '
        'lbl_management_team
        '
        Me.lbl_management_team.AutoSize = True
        Me.lbl_management_team.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_management_team.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_management_team.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_management_team.Location = New System.Drawing.Point(202, 113)
        Me.lbl_management_team.Name = "lbl_management_team"
        Me.lbl_management_team.Size = New System.Drawing.Size(130, 16)
        Me.lbl_management_team.TabIndex = 40
        Me.lbl_management_team.Text = "Management team"
        Me.lbl_management_team.Visible = False
        '
        'lbl_no_management_team
        '
        Me.lbl_no_management_team.AutoSize = True
        Me.lbl_no_management_team.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_no_management_team.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_no_management_team.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_no_management_team.Location = New System.Drawing.Point(202, 113)
        Me.lbl_no_management_team.Name = "lbl_no_management_team"
        Me.lbl_no_management_team.Size = New System.Drawing.Size(147, 16)
        Me.lbl_no_management_team.TabIndex = 39
        Me.lbl_no_management_team.Text = "STILL TO BE FORMED"
        Me.lbl_no_management_team.Visible = False
        '
        'lbltem_name
        '
        Me.lbltem_name.AutoSize = True
        Me.lbltem_name.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltem_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltem_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltem_name.Location = New System.Drawing.Point(202, 37)
        Me.lbltem_name.Name = "lbltem_name"
        Me.lbltem_name.Size = New System.Drawing.Size(84, 16)
        Me.lbltem_name.TabIndex = 38
        Me.lbltem_name.Text = "Team name"
        '
        'Pan_Current_Status
        '
        Me.Pan_Current_Status.Controls.Add(Me.lbl_position)
        Me.Pan_Current_Status.Controls.Add(Me.lbl_status)
        Me.Pan_Current_Status.Controls.Add(Me.Label6)
        Me.Pan_Current_Status.Controls.Add(Me.Label7)
        Me.Pan_Current_Status.Controls.Add(Me.Label9)
        Me.Pan_Current_Status.Location = New System.Drawing.Point(8, 52)
        Me.Pan_Current_Status.Name = "Pan_Current_Status"
        Me.Pan_Current_Status.Size = New System.Drawing.Size(885, 60)
        Me.Pan_Current_Status.TabIndex = 185
        '
        'lbl_position
        '
        Me.lbl_position.AutoSize = True
        Me.lbl_position.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_position.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_position.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_position.Location = New System.Drawing.Point(202, 37)
        Me.lbl_position.Name = "lbl_position"
        Me.lbl_position.Size = New System.Drawing.Size(126, 16)
        Me.lbl_position.TabIndex = 45
        Me.lbl_position.Text = "Current KPI Score"
        '
        'lbl_status
        '
        Me.lbl_status.AutoSize = True
        Me.lbl_status.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_status.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_status.Location = New System.Drawing.Point(201, 18)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(52, 16)
        Me.lbl_status.TabIndex = 44
        Me.lbl_status.Text = "Status"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(24, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(171, 18)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "CURRENT STATUS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(114, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 16)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Timeframe:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(65, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 16)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Current KPI score:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Database_Location
        '
        Me.Pan_Database_Location.Controls.Add(Me.Label4)
        Me.Pan_Database_Location.Controls.Add(Me.Label8)
        Me.Pan_Database_Location.Controls.Add(Me.lbl_database_location)
        Me.Pan_Database_Location.Location = New System.Drawing.Point(8, 3)
        Me.Pan_Database_Location.Name = "Pan_Database_Location"
        Me.Pan_Database_Location.Size = New System.Drawing.Size(748, 43)
        Me.Pan_Database_Location.TabIndex = 184
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(92, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 18)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "DATABASE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(125, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Location:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_database_location
        '
        Me.lbl_database_location.AutoSize = True
        Me.lbl_database_location.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_database_location.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_database_location.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_database_location.Location = New System.Drawing.Point(201, 19)
        Me.lbl_database_location.Name = "lbl_database_location"
        Me.lbl_database_location.Size = New System.Drawing.Size(64, 16)
        Me.lbl_database_location.TabIndex = 32
        Me.lbl_database_location.Text = "Location"
        '
        'Btn_Company_Structure
        '
        Me.Btn_Company_Structure.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Company_Structure.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Company_Structure.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Company_Structure.Location = New System.Drawing.Point(762, 3)
        Me.Btn_Company_Structure.Name = "Btn_Company_Structure"
        Me.Btn_Company_Structure.Size = New System.Drawing.Size(137, 20)
        Me.Btn_Company_Structure.TabIndex = 0
        Me.Btn_Company_Structure.Text = "Company Structure"
        Me.Btn_Company_Structure.UseVisualStyleBackColor = False
        '
        'ListBox7
        '
        Me.ListBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox7.ForeColor = System.Drawing.Color.Black
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(908, 597)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(72, 17)
        Me.ListBox7.TabIndex = 6
        Me.ListBox7.Visible = False
        '
        'ListBox8
        '
        Me.ListBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox8.ForeColor = System.Drawing.Color.Black
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(865, 597)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(40, 17)
        Me.ListBox8.TabIndex = 4
        Me.ListBox8.Visible = False
        '
        'EiFrmTemMnu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(930, 354)
        Me.Controls.Add(Me.Pan_Main)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Company_Structure)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemMnu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Team Menu"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Pan_Company_Structure.ResumeLayout(False)
        Me.Pan_Company_Structure.PerformLayout()
        Me.Pan_Main.ResumeLayout(False)
        Me.Pan_Team_Details.ResumeLayout(False)
        Me.Pan_Team_Details.PerformLayout()
        Me.Pan_Current_Status.ResumeLayout(False)
        Me.Pan_Current_Status.PerformLayout()
        Me.Pan_Database_Location.ResumeLayout(False)
        Me.Pan_Database_Location.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Making_Decisions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Fin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Ovh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Pro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Jobpprj As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Ip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Cou As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Cli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Jobplab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Tf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Mt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Eo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Industry_Information_Nh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents Btn_Close_Company_Structure As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_background As System.Windows.Forms.Label
    Friend WithEvents Pan_Company_Structure As System.Windows.Forms.Panel
    Friend WithEvents Pan_Main As System.Windows.Forms.Panel
    Friend WithEvents Pan_Team_Details As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltem_num As System.Windows.Forms.Label
    Friend WithEvents lbl_management_team As System.Windows.Forms.Label
    Friend WithEvents lbl_no_management_team As System.Windows.Forms.Label
    Friend WithEvents lbltem_name As System.Windows.Forms.Label
    Friend WithEvents Pan_Current_Status As System.Windows.Forms.Panel
    Friend WithEvents lbl_position As System.Windows.Forms.Label
    Friend WithEvents lbl_status As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Pan_Database_Location As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_database_location As System.Windows.Forms.Label
    Friend WithEvents Btn_Company_Structure As System.Windows.Forms.Button
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbltem_sponsor As System.Windows.Forms.Label
    Friend WithEvents lbltem_loc As System.Windows.Forms.Label
    Friend WithEvents lbltem_contactname As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbltem_emailaddr As System.Windows.Forms.Label
    Friend WithEvents Mnu_Making_Decisions_Tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Tools_Ed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Tools_Rd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Making_Decisions_Tools_Ei As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Measuring_Performance As System.Windows.Forms.ToolStripMenuItem
End Class
