<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_TwziaMoashratToMgalEshraf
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGV_Moashrat = New System.Windows.Forms.DataGridView()
        Me.ListBox_miyar = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListMgal = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListMgalEshraf = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxT_addMosher = New System.Windows.Forms.TextBox()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Moashr_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mgal_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Miyar_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rmz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_m_a_m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJAL_Eshraf_id = New System.Windows.Forms.DataGridViewComboBoxColumn()
        CType(Me.DGV_Moashrat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_Moashrat
        '
        Me.DGV_Moashrat.AllowUserToAddRows = False
        Me.DGV_Moashrat.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Moashrat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Moashrat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Moashrat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Moashr_id, Me.Mgal_id, Me.Miyar_id, Me.Rmz, Me.name_m_a_m, Me.MJAL_Eshraf_id})
        Me.DGV_Moashrat.Location = New System.Drawing.Point(352, 188)
        Me.DGV_Moashrat.Name = "DGV_Moashrat"
        Me.DGV_Moashrat.Size = New System.Drawing.Size(904, 423)
        Me.DGV_Moashrat.TabIndex = 0
        '
        'ListBox_miyar
        '
        Me.ListBox_miyar.FormattingEnabled = True
        Me.ListBox_miyar.ItemHeight = 18
        Me.ListBox_miyar.Location = New System.Drawing.Point(362, 38)
        Me.ListBox_miyar.Name = "ListBox_miyar"
        Me.ListBox_miyar.Size = New System.Drawing.Size(293, 112)
        Me.ListBox_miyar.TabIndex = 90
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(362, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(293, 24)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "حدد المعيار"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListMgal
        '
        Me.ListMgal.FormattingEnabled = True
        Me.ListMgal.ItemHeight = 18
        Me.ListMgal.Location = New System.Drawing.Point(10, 38)
        Me.ListMgal.Name = "ListMgal"
        Me.ListMgal.Size = New System.Drawing.Size(334, 112)
        Me.ListMgal.TabIndex = 87
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(334, 24)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "حدد المجال"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListMgalEshraf
        '
        Me.ListMgalEshraf.FormattingEnabled = True
        Me.ListMgalEshraf.ItemHeight = 18
        Me.ListMgalEshraf.Location = New System.Drawing.Point(10, 219)
        Me.ListMgalEshraf.Name = "ListMgalEshraf"
        Me.ListMgalEshraf.Size = New System.Drawing.Size(334, 112)
        Me.ListMgalEshraf.TabIndex = 91
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(334, 24)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "مجالات الاشراف"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1072, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 18)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "عدد المؤشرات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxT_addMosher
        '
        Me.TxT_addMosher.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addMosher.Location = New System.Drawing.Point(1160, 156)
        Me.TxT_addMosher.Name = "TxT_addMosher"
        Me.TxT_addMosher.ReadOnly = True
        Me.TxT_addMosher.Size = New System.Drawing.Size(93, 26)
        Me.TxT_addMosher.TabIndex = 93
        Me.TxT_addMosher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_save.Location = New System.Drawing.Point(898, 142)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(132, 36)
        Me.Butt_save.TabIndex = 95
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.Text = "حفظ التوزيع"
        Me.Butt_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(708, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(518, 78)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "توزيع مجالات الاشراف على المؤشرات"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Moashr_id
        '
        Me.Moashr_id.HeaderText = "Moashr_id"
        Me.Moashr_id.Name = "Moashr_id"
        Me.Moashr_id.Visible = False
        '
        'Mgal_id
        '
        Me.Mgal_id.HeaderText = "Mgal_id"
        Me.Mgal_id.Name = "Mgal_id"
        Me.Mgal_id.Visible = False
        '
        'Miyar_id
        '
        Me.Miyar_id.HeaderText = "Miyar_id"
        Me.Miyar_id.Name = "Miyar_id"
        Me.Miyar_id.Visible = False
        '
        'Rmz
        '
        Me.Rmz.HeaderText = "رقم المؤشر"
        Me.Rmz.Name = "Rmz"
        Me.Rmz.ReadOnly = True
        Me.Rmz.Width = 90
        '
        'name_m_a_m
        '
        Me.name_m_a_m.HeaderText = "المؤشر"
        Me.name_m_a_m.Name = "name_m_a_m"
        Me.name_m_a_m.ReadOnly = True
        Me.name_m_a_m.Width = 600
        '
        'MJAL_Eshraf_id
        '
        Me.MJAL_Eshraf_id.HeaderText = "مجال الاشراف"
        Me.MJAL_Eshraf_id.Name = "MJAL_Eshraf_id"
        Me.MJAL_Eshraf_id.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MJAL_Eshraf_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MJAL_Eshraf_id.Width = 135
        '
        'F_TwziaMoashratToMgalEshraf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1268, 623)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Butt_save)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxT_addMosher)
        Me.Controls.Add(Me.ListMgalEshraf)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox_miyar)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListMgal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGV_Moashrat)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_TwziaMoashratToMgalEshraf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV_Moashrat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGV_Moashrat As DataGridView
    Friend WithEvents ListBox_miyar As ListBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ListMgal As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ListMgalEshraf As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxT_addMosher As TextBox
    Friend WithEvents Butt_save As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Moashr_id As DataGridViewTextBoxColumn
    Friend WithEvents Mgal_id As DataGridViewTextBoxColumn
    Friend WithEvents Miyar_id As DataGridViewTextBoxColumn
    Friend WithEvents Rmz As DataGridViewTextBoxColumn
    Friend WithEvents name_m_a_m As DataGridViewTextBoxColumn
    Friend WithEvents MJAL_Eshraf_id As DataGridViewComboBoxColumn
End Class
