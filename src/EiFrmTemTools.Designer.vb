<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemTools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemTools))
        Me.Pan_Reset_Decisions = New System.Windows.Forms.Panel()
        Me.Chk_Rd_Joblab = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_Reset_Decisions = New System.Windows.Forms.Button()
        Me.Chk_Rd_Jobpm = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Chk_Rd_Pro = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Chk_Rd_Ovh = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Chk_Rd_Fin = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Pan_Export_Decisions = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_ed_filename = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_ed_path = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Chk_Ed_Joblab = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Btn_Export_Decisions = New System.Windows.Forms.Button()
        Me.Chk_Ed_Jobpm = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Chk_Ed_Pro = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Chk_Ed_Ovh = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Chk_Ed_Fin = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Pan_Export_Information = New System.Windows.Forms.Panel()
        Me.Pan_Ei_Export_To = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_ei_filename = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_ei_path = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Cmb_Ei = New System.Windows.Forms.ComboBox()
        Me.Btn_Export_Information = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Pan_Reset_Decisions.SuspendLayout()
        Me.Pan_Export_Decisions.SuspendLayout()
        Me.Pan_Export_Information.SuspendLayout()
        Me.Pan_Ei_Export_To.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pan_Reset_Decisions
        '
        Me.Pan_Reset_Decisions.Controls.Add(Me.Chk_Rd_Joblab)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label5)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Btn_Reset_Decisions)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Chk_Rd_Jobpm)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label4)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Chk_Rd_Pro)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label3)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Chk_Rd_Ovh)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label2)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Chk_Rd_Fin)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label1)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label10)
        Me.Pan_Reset_Decisions.Controls.Add(Me.Label11)
        Me.Pan_Reset_Decisions.Location = New System.Drawing.Point(5, 10)
        Me.Pan_Reset_Decisions.Name = "Pan_Reset_Decisions"
        Me.Pan_Reset_Decisions.Size = New System.Drawing.Size(572, 244)
        Me.Pan_Reset_Decisions.TabIndex = 69
        Me.Pan_Reset_Decisions.Visible = False
        '
        'Chk_Rd_Joblab
        '
        Me.Chk_Rd_Joblab.AutoSize = True
        Me.Chk_Rd_Joblab.Checked = True
        Me.Chk_Rd_Joblab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Rd_Joblab.Location = New System.Drawing.Point(305, 148)
        Me.Chk_Rd_Joblab.Name = "Chk_Rd_Joblab"
        Me.Chk_Rd_Joblab.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Rd_Joblab.TabIndex = 8
        Me.Chk_Rd_Joblab.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(90, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 13)
        Me.Label5.TabIndex = 138
        Me.Label5.Text = "Job Progression decisions (labour):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Reset_Decisions
        '
        Me.Btn_Reset_Decisions.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Reset_Decisions.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Reset_Decisions.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset_Decisions.Location = New System.Drawing.Point(172, 194)
        Me.Btn_Reset_Decisions.Name = "Btn_Reset_Decisions"
        Me.Btn_Reset_Decisions.Size = New System.Drawing.Size(126, 23)
        Me.Btn_Reset_Decisions.TabIndex = 10
        Me.Btn_Reset_Decisions.Text = "Reset Decisions"
        Me.Btn_Reset_Decisions.UseVisualStyleBackColor = False
        '
        'Chk_Rd_Jobpm
        '
        Me.Chk_Rd_Jobpm.AutoSize = True
        Me.Chk_Rd_Jobpm.Checked = True
        Me.Chk_Rd_Jobpm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Rd_Jobpm.Location = New System.Drawing.Point(305, 130)
        Me.Chk_Rd_Jobpm.Name = "Chk_Rd_Jobpm"
        Me.Chk_Rd_Jobpm.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Rd_Jobpm.TabIndex = 6
        Me.Chk_Rd_Jobpm.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(25, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(273, 13)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Job Progression decisions (project managers):"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_Rd_Pro
        '
        Me.Chk_Rd_Pro.AutoSize = True
        Me.Chk_Rd_Pro.Checked = True
        Me.Chk_Rd_Pro.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Rd_Pro.Location = New System.Drawing.Point(305, 110)
        Me.Chk_Rd_Pro.Name = "Chk_Rd_Pro"
        Me.Chk_Rd_Pro.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Rd_Pro.TabIndex = 4
        Me.Chk_Rd_Pro.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(157, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 13)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "Procurement decisions:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_Rd_Ovh
        '
        Me.Chk_Rd_Ovh.AutoSize = True
        Me.Chk_Rd_Ovh.Checked = True
        Me.Chk_Rd_Ovh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Rd_Ovh.Location = New System.Drawing.Point(305, 91)
        Me.Chk_Rd_Ovh.Name = "Chk_Rd_Ovh"
        Me.Chk_Rd_Ovh.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Rd_Ovh.TabIndex = 2
        Me.Chk_Rd_Ovh.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(174, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Overhead decisions:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_Rd_Fin
        '
        Me.Chk_Rd_Fin.AutoSize = True
        Me.Chk_Rd_Fin.Checked = True
        Me.Chk_Rd_Fin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Rd_Fin.Location = New System.Drawing.Point(305, 73)
        Me.Chk_Rd_Fin.Name = "Chk_Rd_Fin"
        Me.Chk_Rd_Fin.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Rd_Fin.TabIndex = 0
        Me.Chk_Rd_Fin.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(7, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(559, 24)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Use this option to reset selected decisions to the defaults at the start of the p" & _
            "eriod."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(118, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 22)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "DECISIONS TO BE RESET"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(181, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "Financial decisions:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Export_Decisions
        '
        Me.Pan_Export_Decisions.Controls.Add(Me.Label17)
        Me.Pan_Export_Decisions.Controls.Add(Me.txt_ed_filename)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label16)
        Me.Pan_Export_Decisions.Controls.Add(Me.lbl_ed_path)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label15)
        Me.Pan_Export_Decisions.Controls.Add(Me.Chk_Ed_Joblab)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label6)
        Me.Pan_Export_Decisions.Controls.Add(Me.Btn_Export_Decisions)
        Me.Pan_Export_Decisions.Controls.Add(Me.Chk_Ed_Jobpm)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label7)
        Me.Pan_Export_Decisions.Controls.Add(Me.Chk_Ed_Pro)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label8)
        Me.Pan_Export_Decisions.Controls.Add(Me.Chk_Ed_Ovh)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label9)
        Me.Pan_Export_Decisions.Controls.Add(Me.Chk_Ed_Fin)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label12)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label13)
        Me.Pan_Export_Decisions.Controls.Add(Me.Label14)
        Me.Pan_Export_Decisions.Location = New System.Drawing.Point(5, 10)
        Me.Pan_Export_Decisions.Name = "Pan_Export_Decisions"
        Me.Pan_Export_Decisions.Size = New System.Drawing.Size(752, 404)
        Me.Pan_Export_Decisions.TabIndex = 70
        Me.Pan_Export_Decisions.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(634, 304)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 13)
        Me.Label17.TabIndex = 142
        Me.Label17.Text = ".txt"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_ed_filename
        '
        Me.txt_ed_filename.Location = New System.Drawing.Point(386, 301)
        Me.txt_ed_filename.Name = "txt_ed_filename"
        Me.txt_ed_filename.Size = New System.Drawing.Size(250, 21)
        Me.txt_ed_filename.TabIndex = 22
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(296, 276)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 22)
        Me.Label16.TabIndex = 141
        Me.Label16.Text = "EXPORT TO"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ed_path
        '
        Me.lbl_ed_path.ForeColor = System.Drawing.Color.Black
        Me.lbl_ed_path.Location = New System.Drawing.Point(28, 304)
        Me.lbl_ed_path.Name = "lbl_ed_path"
        Me.lbl_ed_path.Size = New System.Drawing.Size(351, 26)
        Me.lbl_ed_path.TabIndex = 140
        Me.lbl_ed_path.Text = "Export path"
        Me.lbl_ed_path.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(7, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(697, 38)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "To SUBMIT decisions for processing DO NOT USE the Export Decisions Option. Instead" & _
            ", close down the Participants Module and email your company database, the .dat f" & _
            "ile, to the Competition Controller."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_Ed_Joblab
        '
        Me.Chk_Ed_Joblab.AutoSize = True
        Me.Chk_Ed_Joblab.Checked = True
        Me.Chk_Ed_Joblab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ed_Joblab.Location = New System.Drawing.Point(386, 234)
        Me.Chk_Ed_Joblab.Name = "Chk_Ed_Joblab"
        Me.Chk_Ed_Joblab.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Ed_Joblab.TabIndex = 20
        Me.Chk_Ed_Joblab.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(171, 234)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 13)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Job Progression decisions (labour):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Export_Decisions
        '
        Me.Btn_Export_Decisions.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Export_Decisions.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Export_Decisions.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export_Decisions.Location = New System.Drawing.Point(253, 356)
        Me.Btn_Export_Decisions.Name = "Btn_Export_Decisions"
        Me.Btn_Export_Decisions.Size = New System.Drawing.Size(126, 23)
        Me.Btn_Export_Decisions.TabIndex = 24
        Me.Btn_Export_Decisions.Text = "Export Decisions"
        Me.Btn_Export_Decisions.UseVisualStyleBackColor = False
        '
        'Chk_Ed_Jobpm
        '
        Me.Chk_Ed_Jobpm.AutoSize = True
        Me.Chk_Ed_Jobpm.Checked = True
        Me.Chk_Ed_Jobpm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ed_Jobpm.Location = New System.Drawing.Point(386, 216)
        Me.Chk_Ed_Jobpm.Name = "Chk_Ed_Jobpm"
        Me.Chk_Ed_Jobpm.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Ed_Jobpm.TabIndex = 18
        Me.Chk_Ed_Jobpm.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(106, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(273, 13)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "Job Progression decisions (project managers):"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_Ed_Pro
        '
        Me.Chk_Ed_Pro.AutoSize = True
        Me.Chk_Ed_Pro.Checked = True
        Me.Chk_Ed_Pro.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ed_Pro.Location = New System.Drawing.Point(386, 196)
        Me.Chk_Ed_Pro.Name = "Chk_Ed_Pro"
        Me.Chk_Ed_Pro.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Ed_Pro.TabIndex = 16
        Me.Chk_Ed_Pro.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(238, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 13)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "Procurement decisions:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_Ed_Ovh
        '
        Me.Chk_Ed_Ovh.AutoSize = True
        Me.Chk_Ed_Ovh.Checked = True
        Me.Chk_Ed_Ovh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ed_Ovh.Location = New System.Drawing.Point(386, 177)
        Me.Chk_Ed_Ovh.Name = "Chk_Ed_Ovh"
        Me.Chk_Ed_Ovh.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Ed_Ovh.TabIndex = 14
        Me.Chk_Ed_Ovh.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(255, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 13)
        Me.Label9.TabIndex = 131
        Me.Label9.Text = "Overhead decisions:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_Ed_Fin
        '
        Me.Chk_Ed_Fin.AutoSize = True
        Me.Chk_Ed_Fin.Checked = True
        Me.Chk_Ed_Fin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Ed_Fin.Location = New System.Drawing.Point(386, 159)
        Me.Chk_Ed_Fin.Name = "Chk_Ed_Fin"
        Me.Chk_Ed_Fin.Size = New System.Drawing.Size(15, 14)
        Me.Chk_Ed_Fin.TabIndex = 12
        Me.Chk_Ed_Fin.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(7, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(672, 54)
        Me.Label12.TabIndex = 129
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(174, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(205, 22)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "DECISIONS TO BE EXPORTED"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(262, 158)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 13)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Financial decisions:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Export_Information
        '
        Me.Pan_Export_Information.Controls.Add(Me.Pan_Ei_Export_To)
        Me.Pan_Export_Information.Controls.Add(Me.Cmb_Ei)
        Me.Pan_Export_Information.Controls.Add(Me.Btn_Export_Information)
        Me.Pan_Export_Information.Controls.Add(Me.Label26)
        Me.Pan_Export_Information.Controls.Add(Me.Label27)
        Me.Pan_Export_Information.Controls.Add(Me.Label28)
        Me.Pan_Export_Information.Location = New System.Drawing.Point(5, 10)
        Me.Pan_Export_Information.Name = "Pan_Export_Information"
        Me.Pan_Export_Information.Size = New System.Drawing.Size(769, 261)
        Me.Pan_Export_Information.TabIndex = 75
        Me.Pan_Export_Information.Visible = False
        '
        'Pan_Ei_Export_To
        '
        Me.Pan_Ei_Export_To.Controls.Add(Me.Label18)
        Me.Pan_Ei_Export_To.Controls.Add(Me.txt_ei_filename)
        Me.Pan_Ei_Export_To.Controls.Add(Me.Label19)
        Me.Pan_Ei_Export_To.Controls.Add(Me.lbl_ei_path)
        Me.Pan_Ei_Export_To.Controls.Add(Me.ListBox1)
        Me.Pan_Ei_Export_To.Controls.Add(Me.ListBox2)
        Me.Pan_Ei_Export_To.Location = New System.Drawing.Point(25, 122)
        Me.Pan_Ei_Export_To.Name = "Pan_Ei_Export_To"
        Me.Pan_Ei_Export_To.Size = New System.Drawing.Size(741, 69)
        Me.Pan_Ei_Export_To.TabIndex = 143
        Me.Pan_Ei_Export_To.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(702, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 146
        Me.Label18.Text = ".csv"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_ei_filename
        '
        Me.txt_ei_filename.Location = New System.Drawing.Point(363, 27)
        Me.txt_ei_filename.Name = "txt_ei_filename"
        Me.txt_ei_filename.Size = New System.Drawing.Size(340, 21)
        Me.txt_ei_filename.TabIndex = 143
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(273, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 22)
        Me.Label19.TabIndex = 145
        Me.Label19.Text = "EXPORT TO"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ei_path
        '
        Me.lbl_ei_path.ForeColor = System.Drawing.Color.Black
        Me.lbl_ei_path.Location = New System.Drawing.Point(5, 30)
        Me.lbl_ei_path.Name = "lbl_ei_path"
        Me.lbl_ei_path.Size = New System.Drawing.Size(351, 26)
        Me.lbl_ei_path.TabIndex = 144
        Me.lbl_ei_path.Text = "Export path"
        Me.lbl_ei_path.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(908, 597)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(72, 17)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox2.ForeColor = System.Drawing.Color.Black
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(865, 597)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(40, 17)
        Me.ListBox2.TabIndex = 4
        Me.ListBox2.Visible = False
        '
        'Cmb_Ei
        '
        Me.Cmb_Ei.BackColor = System.Drawing.Color.White
        Me.Cmb_Ei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Ei.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Ei.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Ei.FormattingEnabled = True
        Me.Cmb_Ei.Items.AddRange(New Object() {"Client details", "Rival company details", "Rival company bidding history", "Project manager details", "Consultant details", "Job details (procurement stage)"})
        Me.Cmb_Ei.Location = New System.Drawing.Point(386, 76)
        Me.Cmb_Ei.Name = "Cmb_Ei"
        Me.Cmb_Ei.Size = New System.Drawing.Size(205, 21)
        Me.Cmb_Ei.TabIndex = 24
        '
        'Btn_Export_Information
        '
        Me.Btn_Export_Information.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Export_Information.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Export_Information.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export_Information.Location = New System.Drawing.Point(254, 210)
        Me.Btn_Export_Information.Name = "Btn_Export_Information"
        Me.Btn_Export_Information.Size = New System.Drawing.Size(126, 23)
        Me.Btn_Export_Information.TabIndex = 28
        Me.Btn_Export_Information.Text = "Export Information"
        Me.Btn_Export_Information.UseVisualStyleBackColor = False
        Me.Btn_Export_Information.Visible = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(7, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(708, 24)
        Me.Label26.TabIndex = 129
        Me.Label26.Text = "Selected information will be exported to CSV format for loading into spreadsheets" & _
            " for further analysis etc."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(174, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(205, 22)
        Me.Label27.TabIndex = 70
        Me.Label27.Text = "INFORMATION TO EXPORT"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(339, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "Type:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 440)
        Me.Controls.Add(Me.Pan_Export_Decisions)
        Me.Controls.Add(Me.Pan_Export_Information)
        Me.Controls.Add(Me.Pan_Reset_Decisions)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemTools"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Tools"
        Me.Pan_Reset_Decisions.ResumeLayout(False)
        Me.Pan_Reset_Decisions.PerformLayout()
        Me.Pan_Export_Decisions.ResumeLayout(False)
        Me.Pan_Export_Decisions.PerformLayout()
        Me.Pan_Export_Information.ResumeLayout(False)
        Me.Pan_Export_Information.PerformLayout()
        Me.Pan_Ei_Export_To.ResumeLayout(False)
        Me.Pan_Ei_Export_To.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pan_Reset_Decisions As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chk_Rd_Jobpm As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Chk_Rd_Pro As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Chk_Rd_Ovh As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Chk_Rd_Fin As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Btn_Reset_Decisions As System.Windows.Forms.Button
    Friend WithEvents Chk_Rd_Joblab As System.Windows.Forms.CheckBox
    Friend WithEvents Pan_Export_Decisions As System.Windows.Forms.Panel
    Friend WithEvents Chk_Ed_Joblab As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Btn_Export_Decisions As System.Windows.Forms.Button
    Friend WithEvents Chk_Ed_Jobpm As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Chk_Ed_Pro As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Chk_Ed_Ovh As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Chk_Ed_Fin As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_ed_filename As System.Windows.Forms.TextBox
    Friend WithEvents lbl_ed_path As System.Windows.Forms.Label
    Friend WithEvents Pan_Export_Information As System.Windows.Forms.Panel
    Friend WithEvents Pan_Ei_Export_To As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_ei_filename As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbl_ei_path As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Cmb_Ei As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_Export_Information As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
End Class
