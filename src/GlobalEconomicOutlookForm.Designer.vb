<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemIiEo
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemIiEo))
        Me.GeoPictureBox = New System.Windows.Forms.PictureBox
        Me.Bindingsource_Tf = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.GeoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GeoPictureBox
        '
        Me.GeoPictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.GeoPictureBox.Image = CType(resources.GetObject("Pic_geo.Image"), System.Drawing.Image)
        Me.GeoPictureBox.Location = New System.Drawing.Point(5, 7)
        Me.GeoPictureBox.Name = "GeoPictureBox"
        Me.GeoPictureBox.Size = New System.Drawing.Size(908, 651)
        Me.GeoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GeoPictureBox.TabIndex = 100
        Me.GeoPictureBox.TabStop = False
        '
        'Bindingsource_Tf
        '
        Me.Bindingsource_Tf.AllowNew = False
        Me.Bindingsource_Tf.Sort = ""
        '
        'GlobalEconomicOutlookForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(916, 663)
        Me.Controls.Add(Me.GeoPictureBox)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "GlobalEconomicOutlookForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Global Economic Outlook"
        CType(Me.GeoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Tf As System.Windows.Forms.BindingSource
    Friend WithEvents GeoPictureBox As System.Windows.Forms.PictureBox
End Class
