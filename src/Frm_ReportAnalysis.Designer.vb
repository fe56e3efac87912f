<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_ReportAnalysis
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_ExportExcel = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ListBox_Mgal2 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_Print_1 = New System.Windows.Forms.Button()
        Me.Btn_Tgdm = New System.Windows.Forms.Button()
        Me.TxT_addMosher = New System.Windows.Forms.TextBox()
        Me.Btn_Thyah = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Btn_Entlq = New System.Windows.Forms.Button()
        Me.Btn_Tmyz = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBoxQuarinorREport = New System.Windows.Forms.ListBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DGV_ReportMosher = New System.Windows.Forms.DataGridView()
        Me.Rmz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moashr_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSBH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moashr_Level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGV_ReportMosher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Btn_ExportExcel)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Btn_Print_1)
        Me.Panel1.Controls.Add(Me.Btn_Tgdm)
        Me.Panel1.Controls.Add(Me.TxT_addMosher)
        Me.Panel1.Controls.Add(Me.Btn_Thyah)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Btn_Entlq)
        Me.Panel1.Controls.Add(Me.Btn_Tmyz)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ListBoxQuarinorREport)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1067, 153)
        Me.Panel1.TabIndex = 4
        '
        'Btn_ExportExcel
        '
        Me.Btn_ExportExcel.Image = My.Resources.Resources.ExportToXLSX_32x32
        Me.Btn_ExportExcel.Location = New System.Drawing.Point(62, 50)
        Me.Btn_ExportExcel.Name = "Btn_ExportExcel"
        Me.Btn_ExportExcel.Size = New System.Drawing.Size(50, 38)
        Me.Btn_ExportExcel.TabIndex = 54
        Me.Btn_ExportExcel.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel3.Controls.Add(Me.ListBox_Mgal2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(190, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(317, 131)
        Me.Panel3.TabIndex = 52
        '
        'ListBox_Mgal2
        '
        Me.ListBox_Mgal2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Mgal2.FormattingEnabled = True
        Me.ListBox_Mgal2.ItemHeight = 18
        Me.ListBox_Mgal2.Location = New System.Drawing.Point(25, 41)
        Me.ListBox_Mgal2.Name = "ListBox_Mgal2"
        Me.ListBox_Mgal2.Size = New System.Drawing.Size(267, 76)
        Me.ListBox_Mgal2.TabIndex = 45
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(25, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(267, 30)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "فلترت النتائج على اساس المجال "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Print_1
        '
        Me.Btn_Print_1.Image = My.Resources.Resources.Printer_32x32
        Me.Btn_Print_1.Location = New System.Drawing.Point(10, 50)
        Me.Btn_Print_1.Name = "Btn_Print_1"
        Me.Btn_Print_1.Size = New System.Drawing.Size(46, 38)
        Me.Btn_Print_1.TabIndex = 53
        Me.Btn_Print_1.UseVisualStyleBackColor = True
        '
        'Btn_Tgdm
        '
        Me.Btn_Tgdm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Tgdm.BackColor = System.Drawing.Color.Blue
        Me.Btn_Tgdm.ForeColor = System.Drawing.Color.White
        Me.Btn_Tgdm.Location = New System.Drawing.Point(513, 49)
        Me.Btn_Tgdm.Name = "Btn_Tgdm"
        Me.Btn_Tgdm.Size = New System.Drawing.Size(135, 39)
        Me.Btn_Tgdm.TabIndex = 49
        Me.Btn_Tgdm.Text = "مؤشرات التقدم"
        Me.Btn_Tgdm.UseVisualStyleBackColor = False
        '
        'TxT_addMosher
        '
        Me.TxT_addMosher.BackColor = System.Drawing.SystemColors.Control
        Me.TxT_addMosher.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxT_addMosher.Cursor = System.Windows.Forms.Cursors.Default
        Me.TxT_addMosher.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addMosher.ForeColor = System.Drawing.Color.Black
        Me.TxT_addMosher.Location = New System.Drawing.Point(12, 117)
        Me.TxT_addMosher.Name = "TxT_addMosher"
        Me.TxT_addMosher.ReadOnly = True
        Me.TxT_addMosher.Size = New System.Drawing.Size(54, 27)
        Me.TxT_addMosher.TabIndex = 41
        Me.TxT_addMosher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Thyah
        '
        Me.Btn_Thyah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Thyah.BackColor = System.Drawing.Color.Red
        Me.Btn_Thyah.ForeColor = System.Drawing.Color.White
        Me.Btn_Thyah.Location = New System.Drawing.Point(513, 99)
        Me.Btn_Thyah.Name = "Btn_Thyah"
        Me.Btn_Thyah.Size = New System.Drawing.Size(135, 39)
        Me.Btn_Thyah.TabIndex = 51
        Me.Btn_Thyah.Text = "مؤشرات التهيئة"
        Me.Btn_Thyah.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(71, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 18)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "عدد المؤشرات :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Entlq
        '
        Me.Btn_Entlq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Entlq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Btn_Entlq.Location = New System.Drawing.Point(654, 99)
        Me.Btn_Entlq.Name = "Btn_Entlq"
        Me.Btn_Entlq.Size = New System.Drawing.Size(135, 39)
        Me.Btn_Entlq.TabIndex = 50
        Me.Btn_Entlq.Text = "مؤشرات الانطلاق"
        Me.Btn_Entlq.UseVisualStyleBackColor = False
        '
        'Btn_Tmyz
        '
        Me.Btn_Tmyz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Tmyz.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Tmyz.ForeColor = System.Drawing.Color.White
        Me.Btn_Tmyz.Location = New System.Drawing.Point(654, 49)
        Me.Btn_Tmyz.Name = "Btn_Tmyz"
        Me.Btn_Tmyz.Size = New System.Drawing.Size(135, 39)
        Me.Btn_Tmyz.TabIndex = 43
        Me.Btn_Tmyz.Text = "مؤشرات التميز"
        Me.Btn_Tmyz.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(977, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 18)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "اختر التقرير"
        '
        'ListBoxQuarinorREport
        '
        Me.ListBoxQuarinorREport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxQuarinorREport.FormattingEnabled = True
        Me.ListBoxQuarinorREport.ItemHeight = 18
        Me.ListBoxQuarinorREport.Location = New System.Drawing.Point(795, 27)
        Me.ListBoxQuarinorREport.Name = "ListBoxQuarinorREport"
        Me.ListBoxQuarinorREport.Size = New System.Drawing.Size(255, 112)
        Me.ListBoxQuarinorREport.TabIndex = 48
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DGV_ReportMosher)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 153)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(1067, 504)
        Me.Panel2.TabIndex = 6
        '
        'DGV_ReportMosher
        '
        Me.DGV_ReportMosher.AllowUserToAddRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ReportMosher.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_ReportMosher.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ReportMosher.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rmz, Me.Moashr_name, Me.NSBH, Me.Moashr_Level})
        Me.DGV_ReportMosher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_ReportMosher.Location = New System.Drawing.Point(10, 10)
        Me.DGV_ReportMosher.Name = "DGV_ReportMosher"
        Me.DGV_ReportMosher.RowHeadersWidth = 51
        Me.DGV_ReportMosher.RowTemplate.Height = 25
        Me.DGV_ReportMosher.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_ReportMosher.Size = New System.Drawing.Size(1047, 484)
        Me.DGV_ReportMosher.TabIndex = 40
        '
        'Rmz
        '
        Me.Rmz.DataPropertyName = "Rmz"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Rmz.DefaultCellStyle = DataGridViewCellStyle4
        Me.Rmz.HeaderText = "رقم المؤشر"
        Me.Rmz.MinimumWidth = 6
        Me.Rmz.Name = "Rmz"
        Me.Rmz.ReadOnly = True
        Me.Rmz.Width = 120
        '
        'Moashr_name
        '
        Me.Moashr_name.DataPropertyName = "Moashr_name"
        Me.Moashr_name.HeaderText = "المؤشر"
        Me.Moashr_name.MinimumWidth = 6
        Me.Moashr_name.Name = "Moashr_name"
        Me.Moashr_name.ReadOnly = True
        Me.Moashr_name.Width = 600
        '
        'NSBH
        '
        Me.NSBH.DataPropertyName = "NSBH"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.NullValue = "0"
        Me.NSBH.DefaultCellStyle = DataGridViewCellStyle5
        Me.NSBH.HeaderText = "النسبة"
        Me.NSBH.MinimumWidth = 6
        Me.NSBH.Name = "NSBH"
        '
        'Moashr_Level
        '
        Me.Moashr_Level.DataPropertyName = "Moashr_Level"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Moashr_Level.DefaultCellStyle = DataGridViewCellStyle6
        Me.Moashr_Level.HeaderText = "المستوى"
        Me.Moashr_Level.MinimumWidth = 6
        Me.Moashr_Level.Name = "Moashr_Level"
        Me.Moashr_Level.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Moashr_Level.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Moashr_Level.Width = 120
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(513, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 32)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "فلترت النتائج على اساس المستوى "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_ReportAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 657)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_ReportAnalysis"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DGV_ReportMosher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_ExportExcel As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ListBox_Mgal2 As ListBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Btn_Print_1 As Button
    Friend WithEvents Btn_Tgdm As Button
    Friend WithEvents TxT_addMosher As TextBox
    Friend WithEvents Btn_Thyah As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Btn_Entlq As Button
    Friend WithEvents Btn_Tmyz As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ListBoxQuarinorREport As ListBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DGV_ReportMosher As DataGridView
    Friend WithEvents Rmz As DataGridViewTextBoxColumn
    Friend WithEvents Moashr_name As DataGridViewTextBoxColumn
    Friend WithEvents NSBH As DataGridViewTextBoxColumn
    Friend WithEvents Moashr_Level As DataGridViewTextBoxColumn
    Friend WithEvents Label2 As Label
End Class
