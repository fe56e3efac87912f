<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Kotah_Motabah_Eshraf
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxT_addProcedures = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.table_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJAL_Eshraf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Element_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.program_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAM_ligan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAM_mshref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListMgalEshraf = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxT_DAM_ligan = New System.Windows.Forms.TextBox()
        Me.TxT_DAM_mshref = New System.Windows.Forms.TextBox()
        Me.Butt_print = New System.Windows.Forms.Button()
        Me.Butt_printMjal = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(637, 235)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 18)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "عدد الإجراءات للمجال"
        '
        'TxT_addProcedures
        '
        Me.TxT_addProcedures.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addProcedures.Location = New System.Drawing.Point(765, 231)
        Me.TxT_addProcedures.Name = "TxT_addProcedures"
        Me.TxT_addProcedures.ReadOnly = True
        Me.TxT_addProcedures.Size = New System.Drawing.Size(69, 26)
        Me.TxT_addProcedures.TabIndex = 47
        Me.TxT_addProcedures.Text = "0"
        Me.TxT_addProcedures.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(63, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 18)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "متابعة المبادرات والانشطة"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.table_id, Me.MJAL_Eshraf, Me.Element_id, Me.program_name, Me.DAM_ligan, Me.DAM_mshref})
        Me.DataGridView1.Location = New System.Drawing.Point(56, 263)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(781, 180)
        Me.DataGridView1.TabIndex = 45
        '
        'table_id
        '
        Me.table_id.HeaderText = "ID"
        Me.table_id.Name = "table_id"
        Me.table_id.ReadOnly = True
        Me.table_id.Visible = False
        '
        'MJAL_Eshraf
        '
        Me.MJAL_Eshraf.HeaderText = "المجال"
        Me.MJAL_Eshraf.Name = "MJAL_Eshraf"
        Me.MJAL_Eshraf.ReadOnly = True
        '
        'Element_id
        '
        Me.Element_id.HeaderText = "عنصر التحسين"
        Me.Element_id.Name = "Element_id"
        Me.Element_id.ReadOnly = True
        Me.Element_id.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Element_id.Width = 220
        '
        'program_name
        '
        Me.program_name.HeaderText = "الإجراءات"
        Me.program_name.Name = "program_name"
        Me.program_name.ReadOnly = True
        Me.program_name.Width = 400
        '
        'DAM_ligan
        '
        Me.DAM_ligan.HeaderText = "دعم لجان المدرسة"
        Me.DAM_ligan.Name = "DAM_ligan"
        Me.DAM_ligan.ReadOnly = True
        Me.DAM_ligan.Visible = False
        Me.DAM_ligan.Width = 150
        '
        'DAM_mshref
        '
        Me.DAM_mshref.HeaderText = "دعم المشرف التربوي"
        Me.DAM_mshref.Name = "DAM_mshref"
        Me.DAM_mshref.ReadOnly = True
        Me.DAM_mshref.Visible = False
        Me.DAM_mshref.Width = 150
        '
        'ListMgalEshraf
        '
        Me.ListMgalEshraf.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListMgalEshraf.FormattingEnabled = True
        Me.ListMgalEshraf.ItemHeight = 18
        Me.ListMgalEshraf.Location = New System.Drawing.Point(558, 109)
        Me.ListMgalEshraf.Name = "ListMgalEshraf"
        Me.ListMgalEshraf.Size = New System.Drawing.Size(263, 112)
        Me.ListMgalEshraf.TabIndex = 65
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(558, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(263, 24)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "مجالات الاشراف"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'List_Kotah
        '
        Me.List_Kotah.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(72, 109)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(445, 112)
        Me.List_Kotah.TabIndex = 63
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(72, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(445, 24)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "اختر الخطة المراد العمل عليها"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tajawal ExtraBold", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(108, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(677, 40)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "متابعة تنفيذ خطة التطوير والتحسين لمجالات الاشراف "
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(361, 645)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 68
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(56, 449)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(367, 27)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "دعم لجان المدرسة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(468, 449)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(369, 27)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "دعم المشرف التربوي"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxT_DAM_ligan
        '
        Me.TxT_DAM_ligan.Location = New System.Drawing.Point(56, 485)
        Me.TxT_DAM_ligan.Multiline = True
        Me.TxT_DAM_ligan.Name = "TxT_DAM_ligan"
        Me.TxT_DAM_ligan.Size = New System.Drawing.Size(367, 153)
        Me.TxT_DAM_ligan.TabIndex = 74
        '
        'TxT_DAM_mshref
        '
        Me.TxT_DAM_mshref.Location = New System.Drawing.Point(470, 485)
        Me.TxT_DAM_mshref.Multiline = True
        Me.TxT_DAM_mshref.Name = "TxT_DAM_mshref"
        Me.TxT_DAM_mshref.Size = New System.Drawing.Size(367, 153)
        Me.TxT_DAM_mshref.TabIndex = 75
        '
        'Butt_print
        '
        Me.Butt_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_print.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Butt_print.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_print.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_print.Location = New System.Drawing.Point(697, 645)
        Me.Butt_print.Name = "Butt_print"
        Me.Butt_print.Size = New System.Drawing.Size(140, 36)
        Me.Butt_print.TabIndex = 76
        Me.Butt_print.Text = " جميع المجالات"
        Me.Butt_print.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_print.UseVisualStyleBackColor = True
        '
        'Butt_printMjal
        '
        Me.Butt_printMjal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_printMjal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Butt_printMjal.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_printMjal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_printMjal.Location = New System.Drawing.Point(532, 645)
        Me.Butt_printMjal.Name = "Butt_printMjal"
        Me.Butt_printMjal.Size = New System.Drawing.Size(124, 36)
        Me.Butt_printMjal.TabIndex = 77
        Me.Butt_printMjal.Text = "مجال محدد"
        Me.Butt_printMjal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_printMjal.UseVisualStyleBackColor = True
        '
        'F_Kotah_Motabah_Eshraf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 690)
        Me.Controls.Add(Me.Butt_printMjal)
        Me.Controls.Add(Me.Butt_print)
        Me.Controls.Add(Me.TxT_DAM_mshref)
        Me.Controls.Add(Me.TxT_DAM_ligan)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Butt_save)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListMgalEshraf)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.List_Kotah)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxT_addProcedures)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_Kotah_Motabah_Eshraf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "متابعة التنفيذ للخطة"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxT_addProcedures As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListMgalEshraf As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents List_Kotah As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Butt_save As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents table_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MJAL_Eshraf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Element_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents program_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAM_ligan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAM_mshref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxT_DAM_ligan As System.Windows.Forms.TextBox
    Friend WithEvents TxT_DAM_mshref As System.Windows.Forms.TextBox
    Friend WithEvents Butt_print As System.Windows.Forms.Button
    Friend WithEvents Butt_printMjal As System.Windows.Forms.Button
End Class
