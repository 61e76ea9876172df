<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDDc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDDc))
        Me.lbljoo_estdescost = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_propjobcompleted = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_propjobcompleted_definition = New System.Windows.Forms.Label()
        Me.lbltoj_descost = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_edc_definition = New System.Windows.Forms.Label()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbljoo_estdescost
        '
        Me.lbljoo_estdescost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estdescost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estdescost.Location = New System.Drawing.Point(281, 9)
        Me.lbljoo_estdescost.Name = "lbljoo_estdescost"
        Me.lbljoo_estdescost.Size = New System.Drawing.Size(75, 15)
        Me.lbljoo_estdescost.TabIndex = 295
        Me.lbljoo_estdescost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbljoo_estdescost.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(80, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(196, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Expected design cost for the job:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'lbl_propjobcompleted
        '
        Me.lbl_propjobcompleted.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_propjobcompleted.ForeColor = System.Drawing.Color.Black
        Me.lbl_propjobcompleted.Location = New System.Drawing.Point(306, 28)
        Me.lbl_propjobcompleted.Name = "lbl_propjobcompleted"
        Me.lbl_propjobcompleted.Size = New System.Drawing.Size(50, 15)
        Me.lbl_propjobcompleted.TabIndex = 297
        Me.lbl_propjobcompleted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_propjobcompleted.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(274, 13)
        Me.Label2.TabIndex = 296
        Me.Label2.Text = "Proportion of the job progressed in the period:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_propjobcompleted_definition
        '
        Me.lbl_propjobcompleted_definition.AutoSize = True
        Me.lbl_propjobcompleted_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_propjobcompleted_definition.Location = New System.Drawing.Point(361, 28)
        Me.lbl_propjobcompleted_definition.Name = "lbl_propjobcompleted_definition"
        Me.lbl_propjobcompleted_definition.Size = New System.Drawing.Size(626, 13)
        Me.lbl_propjobcompleted_definition.TabIndex = 330
        Me.lbl_propjobcompleted_definition.Text = "(actual value earned in period from progressing the job xxx,xxx,xxx / the bid valu" & _
            "e of the job xxx,xxx,xxx)"
        Me.lbl_propjobcompleted_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_descost
        '
        Me.lbltoj_descost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_descost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_descost.Location = New System.Drawing.Point(281, 47)
        Me.lbltoj_descost.Name = "lbltoj_descost"
        Me.lbltoj_descost.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_descost.TabIndex = 332
        Me.lbltoj_descost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_descost.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(161, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 331
        Me.Label3.Text = "Actual design cost:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_edc_definition
        '
        Me.lbl_edc_definition.AutoSize = True
        Me.lbl_edc_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_edc_definition.Location = New System.Drawing.Point(361, 10)
        Me.lbl_edc_definition.Name = "lbl_edc_definition"
        Me.lbl_edc_definition.Size = New System.Drawing.Size(356, 13)
        Me.lbl_edc_definition.TabIndex = 338
        Me.lbl_edc_definition.Text = "(xx % of the estimated build cost for the job of xxx,xxx,xxx)"
        Me.lbl_edc_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JobDesignCostForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(986, 87)
        Me.Controls.Add(Me.lbl_edc_definition)
        Me.Controls.Add(Me.lbltoj_descost)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_propjobcompleted_definition)
        Me.Controls.Add(Me.lbl_propjobcompleted)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbljoo_estdescost)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "JobDesignCostForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Design Cost for Job XX in Period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents lbljoo_estdescost As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbl_propjobcompleted As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_propjobcompleted_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_descost As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_edc_definition As System.Windows.Forms.Label
End Class
