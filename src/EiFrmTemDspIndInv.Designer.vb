<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspIndInv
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_current = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblinv_desc = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblinv_usefrom = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblinv_status_desc = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblinv_profile = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DGV_Pr = New System.Windows.Forms.DataGridView()
        Me.invh_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invh_return = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invh_amtinvested = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invh_retvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invh_comment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Invh = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DGV_Pr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Invh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_current
        '
        Me.lbl_current.AutoSize = True
        Me.lbl_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_current.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_current.Location = New System.Drawing.Point(15, 9)
        Me.lbl_current.Name = "lbl_current"
        Me.lbl_current.Size = New System.Drawing.Size(91, 13)
        Me.lbl_current.TabIndex = 54
        Me.lbl_current.Text = "INVESTMENT"
        Me.lbl_current.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Description:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblinv_desc
        '
        Me.lblinv_desc.AutoSize = True
        Me.lblinv_desc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_desc.ForeColor = System.Drawing.Color.Black
        Me.lblinv_desc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblinv_desc.Location = New System.Drawing.Point(161, 28)
        Me.lblinv_desc.Name = "lblinv_desc"
        Me.lblinv_desc.Size = New System.Drawing.Size(11, 13)
        Me.lblinv_desc.TabIndex = 56
        Me.lblinv_desc.Text = " "
        Me.lblinv_desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 13)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Available from period:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblinv_usefrom
        '
        Me.lblinv_usefrom.AutoSize = True
        Me.lblinv_usefrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_usefrom.ForeColor = System.Drawing.Color.Black
        Me.lblinv_usefrom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblinv_usefrom.Location = New System.Drawing.Point(161, 46)
        Me.lblinv_usefrom.Name = "lblinv_usefrom"
        Me.lblinv_usefrom.Size = New System.Drawing.Size(11, 13)
        Me.lblinv_usefrom.TabIndex = 58
        Me.lblinv_usefrom.Text = " "
        Me.lblinv_usefrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Status:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblinv_status_desc
        '
        Me.lblinv_status_desc.AutoSize = True
        Me.lblinv_status_desc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_status_desc.ForeColor = System.Drawing.Color.Black
        Me.lblinv_status_desc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblinv_status_desc.Location = New System.Drawing.Point(161, 64)
        Me.lblinv_status_desc.Name = "lblinv_status_desc"
        Me.lblinv_status_desc.Size = New System.Drawing.Size(11, 13)
        Me.lblinv_status_desc.TabIndex = 60
        Me.lblinv_status_desc.Text = " "
        Me.lblinv_status_desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Profile:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblinv_profile
        '
        Me.lblinv_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_profile.ForeColor = System.Drawing.Color.Black
        Me.lblinv_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblinv_profile.Location = New System.Drawing.Point(161, 82)
        Me.lblinv_profile.Name = "lblinv_profile"
        Me.lblinv_profile.Size = New System.Drawing.Size(660, 180)
        Me.lblinv_profile.TabIndex = 62
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(5, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(816, 17)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "HISTORY OF THE INVESTMENT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Pr
        '
        Me.DGV_Pr.AllowUserToAddRows = False
        Me.DGV_Pr.AllowUserToDeleteRows = False
        Me.DGV_Pr.AllowUserToResizeColumns = False
        Me.DGV_Pr.AllowUserToResizeRows = False
        Me.DGV_Pr.AutoGenerateColumns = False
        Me.DGV_Pr.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Pr.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Pr.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Pr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Pr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invh_per, Me.invh_return, Me.invh_amtinvested, Me.invh_retvalue, Me.invh_comment})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Pr.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_Pr.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Pr.Location = New System.Drawing.Point(5, 292)
        Me.DGV_Pr.MultiSelect = False
        Me.DGV_Pr.Name = "DGV_Pr"
        Me.DGV_Pr.ReadOnly = True
        Me.DGV_Pr.RowHeadersVisible = False
        Me.DGV_Pr.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Pr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Pr.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Pr.Size = New System.Drawing.Size(816, 260)
        Me.DGV_Pr.TabIndex = 64
        '
        'invh_per
        '
        Me.invh_per.DataPropertyName = "invh_per"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.invh_per.DefaultCellStyle = DataGridViewCellStyle2
        Me.invh_per.HeaderText = "Period"
        Me.invh_per.Name = "invh_per"
        Me.invh_per.ReadOnly = True
        Me.invh_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_per.Width = 45
        '
        'invh_return
        '
        Me.invh_return.DataPropertyName = "invh_return"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "##0.0 \%"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.invh_return.DefaultCellStyle = DataGridViewCellStyle3
        Me.invh_return.HeaderText = "% return to investors"
        Me.invh_return.Name = "invh_return"
        Me.invh_return.ReadOnly = True
        Me.invh_return.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_return.Width = 150
        '
        'invh_amtinvested
        '
        Me.invh_amtinvested.DataPropertyName = "invh_amtinvested"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "###,##0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.invh_amtinvested.DefaultCellStyle = DataGridViewCellStyle4
        Me.invh_amtinvested.HeaderText = "Amount invested"
        Me.invh_amtinvested.Name = "invh_amtinvested"
        Me.invh_amtinvested.ReadOnly = True
        Me.invh_amtinvested.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_amtinvested.Width = 110
        '
        'invh_retvalue
        '
        Me.invh_retvalue.DataPropertyName = "invh_retvalue"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "###,##0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.invh_retvalue.DefaultCellStyle = DataGridViewCellStyle5
        Me.invh_retvalue.HeaderText = "Investment return"
        Me.invh_retvalue.Name = "invh_retvalue"
        Me.invh_retvalue.ReadOnly = True
        Me.invh_retvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_retvalue.Width = 120
        '
        'invh_comment
        '
        Me.invh_comment.DataPropertyName = "invh_comment"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.invh_comment.DefaultCellStyle = DataGridViewCellStyle6
        Me.invh_comment.HeaderText = "Comment"
        Me.invh_comment.Name = "invh_comment"
        Me.invh_comment.ReadOnly = True
        Me.invh_comment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_comment.Width = 360
        '
        'BindingSource_Invh
        '
        Me.BindingSource_Invh.AllowNew = False
        Me.BindingSource_Invh.Sort = ""
        '
        'EiFrmTemDspIndInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(830, 560)
        Me.Controls.Add(Me.DGV_Pr)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblinv_profile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblinv_status_desc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblinv_usefrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblinv_desc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_current)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspIndInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Investment Details"
        CType(Me.DGV_Pr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Invh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblinv_desc As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblinv_usefrom As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblinv_status_desc As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblinv_profile As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DGV_Pr As System.Windows.Forms.DataGridView
    Friend WithEvents invh_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_return As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_amtinvested As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_retvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_comment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource_Invh As System.Windows.Forms.BindingSource
End Class
