<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Kotah_Motabah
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.table_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mayar_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.program_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Do_program = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DrgaT_engaz = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.HadF_status = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxT_addProcedures = New System.Windows.Forms.TextBox()
        Me.ListBox_miyar = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListMgal = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_print = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'List_Kotah
        '
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(29, 115)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(445, 112)
        Me.List_Kotah.TabIndex = 65
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(29, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(445, 24)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "اختر الخطة المراد العمل عليها"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.table_id, Me.Mayar_name, Me.program_name, Me.Do_program, Me.DrgaT_engaz, Me.HadF_status})
        Me.DataGridView1.Location = New System.Drawing.Point(29, 286)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Size = New System.Drawing.Size(1120, 329)
        Me.DataGridView1.TabIndex = 67
        '
        'table_id
        '
        Me.table_id.HeaderText = "table_id"
        Me.table_id.Name = "table_id"
        Me.table_id.Visible = False
        '
        'Mayar_name
        '
        Me.Mayar_name.HeaderText = "المعيار"
        Me.Mayar_name.Name = "Mayar_name"
        Me.Mayar_name.Width = 200
        '
        'program_name
        '
        Me.program_name.HeaderText = "الإجراءات"
        Me.program_name.Name = "program_name"
        Me.program_name.Width = 500
        '
        'Do_program
        '
        Me.Do_program.HeaderText = "تم التنفيذ"
        Me.Do_program.Name = "Do_program"
        Me.Do_program.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Do_program.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Do_program.Width = 85
        '
        'DrgaT_engaz
        '
        Me.DrgaT_engaz.HeaderText = "درجة الانجاز"
        Me.DrgaT_engaz.Items.AddRange(New Object() {"مرتفعة", "متوسطة", "منخفضة"})
        Me.DrgaT_engaz.Name = "DrgaT_engaz"
        '
        'HadF_status
        '
        Me.HadF_status.HeaderText = "تحقيق الهدف"
        Me.HadF_status.Items.AddRange(New Object() {"متحقق", "غير متحقق"})
        Me.HadF_status.Name = "HadF_status"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 253)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 18)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "متابعة المبادرات والانشطة"
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(201, 244)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 70
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(984, 253)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 18)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "عدد الإجراءات "
        '
        'TxT_addProcedures
        '
        Me.TxT_addProcedures.Location = New System.Drawing.Point(1076, 249)
        Me.TxT_addProcedures.Name = "TxT_addProcedures"
        Me.TxT_addProcedures.ReadOnly = True
        Me.TxT_addProcedures.Size = New System.Drawing.Size(69, 26)
        Me.TxT_addProcedures.TabIndex = 71
        Me.TxT_addProcedures.Text = "0"
        Me.TxT_addProcedures.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox_miyar
        '
        Me.ListBox_miyar.FormattingEnabled = True
        Me.ListBox_miyar.ItemHeight = 18
        Me.ListBox_miyar.Location = New System.Drawing.Point(902, 113)
        Me.ListBox_miyar.Name = "ListBox_miyar"
        Me.ListBox_miyar.Size = New System.Drawing.Size(239, 130)
        Me.ListBox_miyar.TabIndex = 90
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(902, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(239, 24)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "المعيار"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListMgal
        '
        Me.ListMgal.FormattingEnabled = True
        Me.ListMgal.ItemHeight = 18
        Me.ListMgal.Location = New System.Drawing.Point(604, 115)
        Me.ListMgal.Name = "ListMgal"
        Me.ListMgal.Size = New System.Drawing.Size(280, 130)
        Me.ListMgal.TabIndex = 87
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(604, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 24)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = " المجال"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tajawal ExtraBold", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(320, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(539, 40)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "متابعة تنفيذ خطة التطوير والتحسين العامة"
        '
        'btn_print
        '
        Me.btn_print.Image = My.Resources.Resources.Printer_32x32
        Me.btn_print.Location = New System.Drawing.Point(403, 244)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(75, 36)
        Me.btn_print.TabIndex = 92
        Me.btn_print.UseVisualStyleBackColor = True
        '
        'F_Kotah_Motabah
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 623)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListBox_miyar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListMgal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxT_addProcedures)
        Me.Controls.Add(Me.Butt_save)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.List_Kotah)
        Me.Controls.Add(Me.Label5)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_Kotah_Motabah"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "متابعة إجراءات الخطة العامة للتحسين والتطوير"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents List_Kotah As ListBox
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Butt_save As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TxT_addProcedures As TextBox
    Friend WithEvents ListBox_miyar As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ListMgal As ListBox
    Friend WithEvents Label3 As Label
    Friend WithEvents table_id As DataGridViewTextBoxColumn
    Friend WithEvents Mayar_name As DataGridViewTextBoxColumn
    Friend WithEvents program_name As DataGridViewTextBoxColumn
    Friend WithEvents Do_program As DataGridViewCheckBoxColumn
    Friend WithEvents DrgaT_engaz As DataGridViewComboBoxColumn
    Friend WithEvents HadF_status As DataGridViewComboBoxColumn
    Friend WithEvents Label4 As Label
    Friend WithEvents btn_print As Button
End Class
