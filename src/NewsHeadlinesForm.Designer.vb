<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemIiNh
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemIiNh))
        Me.Pan_Header = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_months = New System.Windows.Forms.Label()
        Me.lbl_yearqtr = New System.Windows.Forms.Label()
        Me.Cmb_Periods = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.Pic_1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_page_1 = New System.Windows.Forms.Label()
        Me.lbl_page_2 = New System.Windows.Forms.Label()
        Me.lbl_page_3 = New System.Windows.Forms.Label()
        Me.lbl_page_4 = New System.Windows.Forms.Label()
        Me.lbl_headline_1 = New System.Windows.Forms.Label()
        Me.lbl_category_1 = New System.Windows.Forms.Label()
        Me.Pan_Headline_1 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Pan_Headline_2 = New System.Windows.Forms.Panel()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.lbl_headline_2 = New System.Windows.Forms.Label()
        Me.lbl_category_2 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Pic_2 = New System.Windows.Forms.PictureBox()
        Me.Pan_Headline_4 = New System.Windows.Forms.Panel()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.lbl_headline_4 = New System.Windows.Forms.Label()
        Me.lbl_category_4 = New System.Windows.Forms.Label()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.Pic_4 = New System.Windows.Forms.PictureBox()
        Me.Pan_Headline_3 = New System.Windows.Forms.Panel()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.lbl_headline_3 = New System.Windows.Forms.Label()
        Me.lbl_category_3 = New System.Windows.Forms.Label()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.Pic_3 = New System.Windows.Forms.PictureBox()
        Me.Pan_Header.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Headline_1.SuspendLayout()
        Me.Pan_Headline_2.SuspendLayout()
        CType(Me.Pic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Headline_4.SuspendLayout()
        CType(Me.Pic_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Headline_3.SuspendLayout()
        CType(Me.Pic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pan_Header
        '
        Me.Pan_Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Pan_Header.Controls.Add(Me.PictureBox1)
        Me.Pan_Header.Controls.Add(Me.Label4)
        Me.Pan_Header.Controls.Add(Me.Label3)
        Me.Pan_Header.Controls.Add(Me.Label2)
        Me.Pan_Header.Controls.Add(Me.lbl_months)
        Me.Pan_Header.Controls.Add(Me.lbl_yearqtr)
        Me.Pan_Header.Controls.Add(Me.Cmb_Periods)
        Me.Pan_Header.Controls.Add(Me.Label51)
        Me.Pan_Header.Controls.Add(Me.ListBox11)
        Me.Pan_Header.Controls.Add(Me.ListBox12)
        Me.Pan_Header.Location = New System.Drawing.Point(5, 12)
        Me.Pan_Header.Name = "Pan_Header"
        Me.Pan_Header.Size = New System.Drawing.Size(970, 90)
        Me.Pan_Header.TabIndex = 353
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(327, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(51, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 363
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(237, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(548, 79)
        Me.Label4.TabIndex = 301
        Me.Label4.Text = "WORLD NEWS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(157, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 79)
        Me.Label3.TabIndex = 300
        Me.Label3.Text = "N"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(82, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 79)
        Me.Label2.TabIndex = 299
        Me.Label2.Text = "N"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_months
        '
        Me.lbl_months.AutoSize = True
        Me.lbl_months.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_months.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_months.Location = New System.Drawing.Point(862, 53)
        Me.lbl_months.Name = "lbl_months"
        Me.lbl_months.Size = New System.Drawing.Size(98, 18)
        Me.lbl_months.TabIndex = 298
        Me.lbl_months.Text = "XXX - XXX"
        Me.lbl_months.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_yearqtr
        '
        Me.lbl_yearqtr.AutoSize = True
        Me.lbl_yearqtr.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_yearqtr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_yearqtr.Location = New System.Drawing.Point(862, 27)
        Me.lbl_yearqtr.Name = "lbl_yearqtr"
        Me.lbl_yearqtr.Size = New System.Drawing.Size(87, 18)
        Me.lbl_yearqtr.TabIndex = 297
        Me.lbl_yearqtr.Text = "XXXX QX"
        Me.lbl_yearqtr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmb_Periods
        '
        Me.Cmb_Periods.BackColor = System.Drawing.Color.White
        Me.Cmb_Periods.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Periods.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Periods.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Periods.FormattingEnabled = True
        Me.Cmb_Periods.Location = New System.Drawing.Point(861, 3)
        Me.Cmb_Periods.Name = "Cmb_Periods"
        Me.Cmb_Periods.Size = New System.Drawing.Size(88, 21)
        Me.Cmb_Periods.TabIndex = 296
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(7, 3)
        Me.Label51.Margin = New System.Windows.Forms.Padding(3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(69, 79)
        Me.Label51.TabIndex = 295
        Me.Label51.Text = "E"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Pic_1
        '
        Me.Pic_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_1.Location = New System.Drawing.Point(5, 6)
        Me.Pic_1.Name = "Pic_1"
        Me.Pic_1.Size = New System.Drawing.Size(200, 200)
        Me.Pic_1.TabIndex = 354
        Me.Pic_1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.TabIndex = 355
        Me.Label1.Text = "PAGE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_page_1
        '
        Me.lbl_page_1.AutoSize = True
        Me.lbl_page_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_page_1.Location = New System.Drawing.Point(65, 110)
        Me.lbl_page_1.Name = "lbl_page_1"
        Me.lbl_page_1.Size = New System.Drawing.Size(19, 18)
        Me.lbl_page_1.TabIndex = 356
        Me.lbl_page_1.Text = "1"
        Me.lbl_page_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_page_2
        '
        Me.lbl_page_2.AutoSize = True
        Me.lbl_page_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_page_2.Location = New System.Drawing.Point(90, 110)
        Me.lbl_page_2.Name = "lbl_page_2"
        Me.lbl_page_2.Size = New System.Drawing.Size(19, 18)
        Me.lbl_page_2.TabIndex = 357
        Me.lbl_page_2.Text = "2"
        Me.lbl_page_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_page_3
        '
        Me.lbl_page_3.AutoSize = True
        Me.lbl_page_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_page_3.Location = New System.Drawing.Point(115, 110)
        Me.lbl_page_3.Name = "lbl_page_3"
        Me.lbl_page_3.Size = New System.Drawing.Size(19, 18)
        Me.lbl_page_3.TabIndex = 358
        Me.lbl_page_3.Text = "3"
        Me.lbl_page_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_page_4
        '
        Me.lbl_page_4.AutoSize = True
        Me.lbl_page_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_page_4.Location = New System.Drawing.Point(140, 110)
        Me.lbl_page_4.Name = "lbl_page_4"
        Me.lbl_page_4.Size = New System.Drawing.Size(19, 18)
        Me.lbl_page_4.TabIndex = 359
        Me.lbl_page_4.Text = "4"
        Me.lbl_page_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_headline_1
        '
        Me.lbl_headline_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_headline_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_headline_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_headline_1.Location = New System.Drawing.Point(210, 31)
        Me.lbl_headline_1.Name = "lbl_headline_1"
        Me.lbl_headline_1.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_headline_1.Size = New System.Drawing.Size(265, 222)
        Me.lbl_headline_1.TabIndex = 360
        Me.lbl_headline_1.Text = "News headline 1"
        Me.lbl_headline_1.UseMnemonic = False
        '
        'lbl_category_1
        '
        Me.lbl_category_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_category_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_category_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_category_1.Location = New System.Drawing.Point(210, 3)
        Me.lbl_category_1.Margin = New System.Windows.Forms.Padding(3)
        Me.lbl_category_1.Name = "lbl_category_1"
        Me.lbl_category_1.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_category_1.Size = New System.Drawing.Size(265, 25)
        Me.lbl_category_1.TabIndex = 361
        Me.lbl_category_1.Text = "Category 1"
        Me.lbl_category_1.UseMnemonic = False
        '
        'Pan_Headline_1
        '
        Me.Pan_Headline_1.Controls.Add(Me.ListBox1)
        Me.Pan_Headline_1.Controls.Add(Me.lbl_headline_1)
        Me.Pan_Headline_1.Controls.Add(Me.lbl_category_1)
        Me.Pan_Headline_1.Controls.Add(Me.ListBox2)
        Me.Pan_Headline_1.Controls.Add(Me.Pic_1)
        Me.Pan_Headline_1.Location = New System.Drawing.Point(5, 137)
        Me.Pan_Headline_1.Name = "Pan_Headline_1"
        Me.Pan_Headline_1.Size = New System.Drawing.Size(480, 262)
        Me.Pan_Headline_1.TabIndex = 362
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
        'Pan_Headline_2
        '
        Me.Pan_Headline_2.Controls.Add(Me.ListBox3)
        Me.Pan_Headline_2.Controls.Add(Me.lbl_headline_2)
        Me.Pan_Headline_2.Controls.Add(Me.lbl_category_2)
        Me.Pan_Headline_2.Controls.Add(Me.ListBox4)
        Me.Pan_Headline_2.Controls.Add(Me.Pic_2)
        Me.Pan_Headline_2.Location = New System.Drawing.Point(494, 137)
        Me.Pan_Headline_2.Name = "Pan_Headline_2"
        Me.Pan_Headline_2.Size = New System.Drawing.Size(480, 262)
        Me.Pan_Headline_2.TabIndex = 363
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox3.ForeColor = System.Drawing.Color.Black
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(908, 597)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(72, 17)
        Me.ListBox3.TabIndex = 6
        Me.ListBox3.Visible = False
        '
        'lbl_headline_2
        '
        Me.lbl_headline_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_headline_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_headline_2.ForeColor = System.Drawing.Color.Black
        Me.lbl_headline_2.Location = New System.Drawing.Point(210, 38)
        Me.lbl_headline_2.Name = "lbl_headline_2"
        Me.lbl_headline_2.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_headline_2.Size = New System.Drawing.Size(265, 222)
        Me.lbl_headline_2.TabIndex = 360
        Me.lbl_headline_2.Text = "News headline 2"
        Me.lbl_headline_2.UseMnemonic = False
        '
        'lbl_category_2
        '
        Me.lbl_category_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_category_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_category_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_category_2.Location = New System.Drawing.Point(210, 3)
        Me.lbl_category_2.Margin = New System.Windows.Forms.Padding(3)
        Me.lbl_category_2.Name = "lbl_category_2"
        Me.lbl_category_2.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_category_2.Size = New System.Drawing.Size(265, 25)
        Me.lbl_category_2.TabIndex = 361
        Me.lbl_category_2.Text = "Category 2"
        Me.lbl_category_2.UseMnemonic = False
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox4.ForeColor = System.Drawing.Color.Black
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(865, 597)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(40, 17)
        Me.ListBox4.TabIndex = 4
        Me.ListBox4.Visible = False
        '
        'Pic_2
        '
        Me.Pic_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_2.Location = New System.Drawing.Point(5, 6)
        Me.Pic_2.Name = "Pic_2"
        Me.Pic_2.Size = New System.Drawing.Size(200, 200)
        Me.Pic_2.TabIndex = 354
        Me.Pic_2.TabStop = False
        '
        'Pan_Headline_4
        '
        Me.Pan_Headline_4.Controls.Add(Me.ListBox5)
        Me.Pan_Headline_4.Controls.Add(Me.lbl_headline_4)
        Me.Pan_Headline_4.Controls.Add(Me.lbl_category_4)
        Me.Pan_Headline_4.Controls.Add(Me.ListBox6)
        Me.Pan_Headline_4.Controls.Add(Me.Pic_4)
        Me.Pan_Headline_4.Location = New System.Drawing.Point(495, 405)
        Me.Pan_Headline_4.Name = "Pan_Headline_4"
        Me.Pan_Headline_4.Size = New System.Drawing.Size(480, 262)
        Me.Pan_Headline_4.TabIndex = 365
        '
        'ListBox5
        '
        Me.ListBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox5.ForeColor = System.Drawing.Color.Black
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(908, 597)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(72, 17)
        Me.ListBox5.TabIndex = 6
        Me.ListBox5.Visible = False
        '
        'lbl_headline_4
        '
        Me.lbl_headline_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_headline_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_headline_4.ForeColor = System.Drawing.Color.Black
        Me.lbl_headline_4.Location = New System.Drawing.Point(210, 38)
        Me.lbl_headline_4.Name = "lbl_headline_4"
        Me.lbl_headline_4.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_headline_4.Size = New System.Drawing.Size(265, 222)
        Me.lbl_headline_4.TabIndex = 360
        Me.lbl_headline_4.Text = "News headline 4"
        Me.lbl_headline_4.UseMnemonic = False
        '
        'lbl_category_4
        '
        Me.lbl_category_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_category_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_category_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_category_4.Location = New System.Drawing.Point(210, 3)
        Me.lbl_category_4.Margin = New System.Windows.Forms.Padding(3)
        Me.lbl_category_4.Name = "lbl_category_4"
        Me.lbl_category_4.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_category_4.Size = New System.Drawing.Size(265, 25)
        Me.lbl_category_4.TabIndex = 361
        Me.lbl_category_4.Text = "Category 4"
        Me.lbl_category_4.UseMnemonic = False
        '
        'ListBox6
        '
        Me.ListBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox6.ForeColor = System.Drawing.Color.Black
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(865, 597)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(40, 17)
        Me.ListBox6.TabIndex = 4
        Me.ListBox6.Visible = False
        '
        'Pic_4
        '
        Me.Pic_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_4.Location = New System.Drawing.Point(5, 6)
        Me.Pic_4.Name = "Pic_4"
        Me.Pic_4.Size = New System.Drawing.Size(200, 200)
        Me.Pic_4.TabIndex = 354
        Me.Pic_4.TabStop = False
        '
        'Pan_Headline_3
        '
        Me.Pan_Headline_3.Controls.Add(Me.ListBox7)
        Me.Pan_Headline_3.Controls.Add(Me.lbl_headline_3)
        Me.Pan_Headline_3.Controls.Add(Me.lbl_category_3)
        Me.Pan_Headline_3.Controls.Add(Me.ListBox8)
        Me.Pan_Headline_3.Controls.Add(Me.Pic_3)
        Me.Pan_Headline_3.Location = New System.Drawing.Point(5, 405)
        Me.Pan_Headline_3.Name = "Pan_Headline_3"
        Me.Pan_Headline_3.Size = New System.Drawing.Size(480, 262)
        Me.Pan_Headline_3.TabIndex = 364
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
        'lbl_headline_3
        '
        Me.lbl_headline_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_headline_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_headline_3.ForeColor = System.Drawing.Color.Black
        Me.lbl_headline_3.Location = New System.Drawing.Point(210, 38)
        Me.lbl_headline_3.Name = "lbl_headline_3"
        Me.lbl_headline_3.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_headline_3.Size = New System.Drawing.Size(265, 222)
        Me.lbl_headline_3.TabIndex = 360
        Me.lbl_headline_3.Text = "News headline 3"
        Me.lbl_headline_3.UseMnemonic = False
        '
        'lbl_category_3
        '
        Me.lbl_category_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_category_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_category_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_category_3.Location = New System.Drawing.Point(210, 3)
        Me.lbl_category_3.Margin = New System.Windows.Forms.Padding(3)
        Me.lbl_category_3.Name = "lbl_category_3"
        Me.lbl_category_3.Padding = New System.Windows.Forms.Padding(3)
        Me.lbl_category_3.Size = New System.Drawing.Size(265, 25)
        Me.lbl_category_3.TabIndex = 361
        Me.lbl_category_3.Text = "Category 3"
        Me.lbl_category_3.UseMnemonic = False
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
        'Pic_3
        '
        Me.Pic_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_3.Location = New System.Drawing.Point(5, 6)
        Me.Pic_3.Name = "Pic_3"
        Me.Pic_3.Size = New System.Drawing.Size(200, 200)
        Me.Pic_3.TabIndex = 354
        Me.Pic_3.TabStop = False
        '
        'NewsHeadlinesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(982, 673)
        Me.Controls.Add(Me.Pan_Headline_4)
        Me.Controls.Add(Me.Pan_Headline_3)
        Me.Controls.Add(Me.Pan_Headline_2)
        Me.Controls.Add(Me.Pan_Headline_1)
        Me.Controls.Add(Me.lbl_page_4)
        Me.Controls.Add(Me.lbl_page_3)
        Me.Controls.Add(Me.lbl_page_2)
        Me.Controls.Add(Me.lbl_page_1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pan_Header)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "NewsHeadlinesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Torritro News Network"
        Me.Pan_Header.ResumeLayout(False)
        Me.Pan_Header.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Headline_1.ResumeLayout(False)
        Me.Pan_Headline_2.ResumeLayout(False)
        CType(Me.Pic_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Headline_4.ResumeLayout(False)
        CType(Me.Pic_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Headline_3.ResumeLayout(False)
        CType(Me.Pic_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pan_Header As System.Windows.Forms.Panel
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Periods As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_yearqtr As System.Windows.Forms.Label
    Friend WithEvents lbl_months As System.Windows.Forms.Label
    Friend WithEvents Pic_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_page_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_page_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_page_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_page_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_headline_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_category_1 As System.Windows.Forms.Label
    Friend WithEvents Pan_Headline_1 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pan_Headline_2 As System.Windows.Forms.Panel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents lbl_headline_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_category_2 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Pic_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pan_Headline_4 As System.Windows.Forms.Panel
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents lbl_headline_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_category_4 As System.Windows.Forms.Label
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Pic_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pan_Headline_3 As System.Windows.Forms.Panel
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents lbl_headline_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_category_3 As System.Windows.Forms.Label
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents Pic_3 As System.Windows.Forms.PictureBox
End Class
