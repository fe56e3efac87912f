<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_NeedSupport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ListMgalEshraf = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DGV_ProceduresEshraf = New System.Windows.Forms.DataGridView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kotah_Moashrat_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcedureName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeedSupport = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Butt_save = New System.Windows.Forms.Button()
        CType(Me.DGV_ProceduresEshraf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListMgalEshraf
        '
        Me.ListMgalEshraf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListMgalEshraf.FormattingEnabled = True
        Me.ListMgalEshraf.ItemHeight = 18
        Me.ListMgalEshraf.Location = New System.Drawing.Point(385, 38)
        Me.ListMgalEshraf.Name = "ListMgalEshraf"
        Me.ListMgalEshraf.Size = New System.Drawing.Size(357, 112)
        Me.ListMgalEshraf.TabIndex = 66
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(385, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(357, 24)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "مجالات الاشراف"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_ProceduresEshraf
        '
        Me.DGV_ProceduresEshraf.AllowUserToAddRows = False
        Me.DGV_ProceduresEshraf.AllowUserToDeleteRows = False
        Me.DGV_ProceduresEshraf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ProceduresEshraf.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_ProceduresEshraf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ProceduresEshraf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Kotah_Moashrat_id, Me.ProcedureName, Me.NeedSupport})
        Me.DGV_ProceduresEshraf.Location = New System.Drawing.Point(8, 165)
        Me.DGV_ProceduresEshraf.Name = "DGV_ProceduresEshraf"
        Me.DGV_ProceduresEshraf.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_ProceduresEshraf.Size = New System.Drawing.Size(734, 291)
        Me.DGV_ProceduresEshraf.TabIndex = 67
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(357, 24)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "اختر الخطة المراد العمل عليها"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'List_Kotah
        '
        Me.List_Kotah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(8, 38)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(357, 112)
        Me.List_Kotah.TabIndex = 65
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        '
        'Kotah_Moashrat_id
        '
        Me.Kotah_Moashrat_id.HeaderText = "Kotah_Moashrat_id"
        Me.Kotah_Moashrat_id.Name = "Kotah_Moashrat_id"
        Me.Kotah_Moashrat_id.Visible = False
        '
        'ProcedureName
        '
        Me.ProcedureName.HeaderText = "الإجراء"
        Me.ProcedureName.Name = "ProcedureName"
        Me.ProcedureName.ReadOnly = True
        Me.ProcedureName.Width = 400
        '
        'NeedSupport
        '
        Me.NeedSupport.HeaderText = "يحتاج دعم"
        Me.NeedSupport.Name = "NeedSupport"
        Me.NeedSupport.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NeedSupport.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.NeedSupport.Width = 150
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(360, 483)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 70
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'F_NeedSupport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 548)
        Me.Controls.Add(Me.Butt_save)
        Me.Controls.Add(Me.ListMgalEshraf)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DGV_ProceduresEshraf)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.List_Kotah)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "F_NeedSupport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تحديد الإجراءات التي تحتاج دعم من مقدم خدمات دعم التميز المدرسي "
        CType(Me.DGV_ProceduresEshraf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListMgalEshraf As ListBox
    Friend WithEvents Label8 As Label
    Friend WithEvents DGV_ProceduresEshraf As DataGridView
    Friend WithEvents Label7 As Label
    Friend WithEvents List_Kotah As ListBox
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents Kotah_Moashrat_id As DataGridViewTextBoxColumn
    Friend WithEvents ProcedureName As DataGridViewTextBoxColumn
    Friend WithEvents NeedSupport As DataGridViewCheckBoxColumn
    Friend WithEvents Butt_save As Button
End Class
