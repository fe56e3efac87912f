<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_QuarinorReportAddMoashr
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Butt_delet = New System.Windows.Forms.Button()
        Me.ListBox_miyar2 = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox_Mgal2 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DGV_Reports = New System.Windows.Forms.DataGridView()
        Me.Report_Quarinor_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Report_Quarinor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nsbah_school = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level_school = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Report_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeQuarinor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_edarh_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_edarh_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_Talem_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_Talem_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_NwatgTalem_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_NwatgTalem_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_biah_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_biah_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_Moashr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Butt_print = New System.Windows.Forms.Button()
        Me.Moashr_Rmz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_add = New System.Windows.Forms.Button()
        Me.TxT_NSBAH = New System.Windows.Forms.TextBox()
        Me.LB_Level = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DGV_ReportMosher = New System.Windows.Forms.DataGridView()
        Me.Rep_Quarinor_detales_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moashr_id2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mgal_id2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Miyar_id2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tx_Nsbah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mstaw_moasher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJAL_Eshraf_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxT_addMosher = New System.Windows.Forms.TextBox()
        Me.DGV_Moshr_db = New System.Windows.Forms.DataGridView()
        Me.Moashr_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mgal_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Miyar_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV_Reports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGV_ReportMosher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Moshr_db, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Butt_delet
        '
        Me.Butt_delet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_delet.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Butt_delet.Image = My.Resources.Resources.Cancel_32x32
        Me.Butt_delet.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_delet.Location = New System.Drawing.Point(24, 653)
        Me.Butt_delet.Name = "Butt_delet"
        Me.Butt_delet.Size = New System.Drawing.Size(180, 40)
        Me.Butt_delet.TabIndex = 71
        Me.Butt_delet.Text = "حذف مؤشر من التقرير"
        Me.Butt_delet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_delet.UseVisualStyleBackColor = True
        '
        'ListBox_miyar2
        '
        Me.ListBox_miyar2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_miyar2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_miyar2.FormattingEnabled = True
        Me.ListBox_miyar2.ItemHeight = 18
        Me.ListBox_miyar2.Location = New System.Drawing.Point(785, 86)
        Me.ListBox_miyar2.Name = "ListBox_miyar2"
        Me.ListBox_miyar2.Size = New System.Drawing.Size(310, 94)
        Me.ListBox_miyar2.TabIndex = 65
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(782, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 18)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "المعيار"
        '
        'ListBox_Mgal2
        '
        Me.ListBox_Mgal2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Mgal2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_Mgal2.FormattingEnabled = True
        Me.ListBox_Mgal2.ItemHeight = 18
        Me.ListBox_Mgal2.Location = New System.Drawing.Point(455, 86)
        Me.ListBox_Mgal2.Name = "ListBox_Mgal2"
        Me.ListBox_Mgal2.Size = New System.Drawing.Size(324, 94)
        Me.ListBox_Mgal2.TabIndex = 63
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(452, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 18)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "المجال"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(18, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(215, 19)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "اختر التقرير المراد إضافة المؤشرات له"
        '
        'DGV_Reports
        '
        Me.DGV_Reports.AllowUserToAddRows = False
        Me.DGV_Reports.AllowUserToDeleteRows = False
        Me.DGV_Reports.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Reports.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Reports.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Report_Quarinor_ID, Me.Report_Quarinor, Me.Nsbah_school, Me.Level_school, Me.Report_date, Me.TypeQuarinor, Me.mgal_edarh_madl, Me.mgal_edarh_level, Me.mgal_Talem_madl, Me.mgal_Talem_level, Me.mgal_NwatgTalem_madl, Me.mgal_NwatgTalem_level, Me.mgal_biah_madl, Me.mgal_biah_level})
        Me.DGV_Reports.Location = New System.Drawing.Point(22, 86)
        Me.DGV_Reports.Name = "DGV_Reports"
        Me.DGV_Reports.ReadOnly = True
        Me.DGV_Reports.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Reports.Size = New System.Drawing.Size(406, 94)
        Me.DGV_Reports.TabIndex = 60
        '
        'Report_Quarinor_ID
        '
        Me.Report_Quarinor_ID.DataPropertyName = "Report_Quarinor_ID"
        Me.Report_Quarinor_ID.HeaderText = "Report_Quarinor_ID"
        Me.Report_Quarinor_ID.Name = "Report_Quarinor_ID"
        Me.Report_Quarinor_ID.ReadOnly = True
        Me.Report_Quarinor_ID.Visible = False
        '
        'Report_Quarinor
        '
        Me.Report_Quarinor.DataPropertyName = "Report_Quarinor"
        Me.Report_Quarinor.HeaderText = "مسمى التقرير"
        Me.Report_Quarinor.Name = "Report_Quarinor"
        Me.Report_Quarinor.ReadOnly = True
        Me.Report_Quarinor.Width = 240
        '
        'Nsbah_school
        '
        Me.Nsbah_school.DataPropertyName = "Nsbah_school"
        Me.Nsbah_school.HeaderText = "Nsbah_school"
        Me.Nsbah_school.Name = "Nsbah_school"
        Me.Nsbah_school.ReadOnly = True
        Me.Nsbah_school.Visible = False
        '
        'Level_school
        '
        Me.Level_school.DataPropertyName = "Level_school"
        Me.Level_school.HeaderText = "Level_school"
        Me.Level_school.Name = "Level_school"
        Me.Level_school.ReadOnly = True
        Me.Level_school.Visible = False
        '
        'Report_date
        '
        Me.Report_date.DataPropertyName = "Report_date"
        Me.Report_date.HeaderText = "تاريخة"
        Me.Report_date.Name = "Report_date"
        Me.Report_date.ReadOnly = True
        Me.Report_date.Width = 120
        '
        'TypeQuarinor
        '
        Me.TypeQuarinor.DataPropertyName = "TypeQuarinor"
        Me.TypeQuarinor.HeaderText = "TypeQuarinor"
        Me.TypeQuarinor.Name = "TypeQuarinor"
        Me.TypeQuarinor.ReadOnly = True
        Me.TypeQuarinor.Visible = False
        '
        'mgal_edarh_madl
        '
        Me.mgal_edarh_madl.DataPropertyName = "mgal_edarh_madl"
        Me.mgal_edarh_madl.HeaderText = "mgal_edarh_madl"
        Me.mgal_edarh_madl.Name = "mgal_edarh_madl"
        Me.mgal_edarh_madl.ReadOnly = True
        Me.mgal_edarh_madl.Visible = False
        '
        'mgal_edarh_level
        '
        Me.mgal_edarh_level.DataPropertyName = "mgal_edarh_level"
        Me.mgal_edarh_level.HeaderText = "mgal_edarh_level"
        Me.mgal_edarh_level.Name = "mgal_edarh_level"
        Me.mgal_edarh_level.ReadOnly = True
        Me.mgal_edarh_level.Visible = False
        '
        'mgal_Talem_madl
        '
        Me.mgal_Talem_madl.DataPropertyName = "mgal_Talem_madl"
        Me.mgal_Talem_madl.HeaderText = "mgal_Talem_madl"
        Me.mgal_Talem_madl.Name = "mgal_Talem_madl"
        Me.mgal_Talem_madl.ReadOnly = True
        Me.mgal_Talem_madl.Visible = False
        '
        'mgal_Talem_level
        '
        Me.mgal_Talem_level.DataPropertyName = "mgal_Talem_level"
        Me.mgal_Talem_level.HeaderText = "mgal_Talem_level"
        Me.mgal_Talem_level.Name = "mgal_Talem_level"
        Me.mgal_Talem_level.ReadOnly = True
        Me.mgal_Talem_level.Visible = False
        '
        'mgal_NwatgTalem_madl
        '
        Me.mgal_NwatgTalem_madl.DataPropertyName = "mgal_NwatgTalem_madl"
        Me.mgal_NwatgTalem_madl.HeaderText = "mgal_NwatgTalem_madl"
        Me.mgal_NwatgTalem_madl.Name = "mgal_NwatgTalem_madl"
        Me.mgal_NwatgTalem_madl.ReadOnly = True
        Me.mgal_NwatgTalem_madl.Visible = False
        '
        'mgal_NwatgTalem_level
        '
        Me.mgal_NwatgTalem_level.DataPropertyName = "mgal_NwatgTalem_level"
        Me.mgal_NwatgTalem_level.HeaderText = "mgal_NwatgTalem_level"
        Me.mgal_NwatgTalem_level.Name = "mgal_NwatgTalem_level"
        Me.mgal_NwatgTalem_level.ReadOnly = True
        Me.mgal_NwatgTalem_level.Visible = False
        '
        'mgal_biah_madl
        '
        Me.mgal_biah_madl.DataPropertyName = "mgal_biah_madl"
        Me.mgal_biah_madl.HeaderText = "mgal_biah_madl"
        Me.mgal_biah_madl.Name = "mgal_biah_madl"
        Me.mgal_biah_madl.ReadOnly = True
        Me.mgal_biah_madl.Visible = False
        '
        'mgal_biah_level
        '
        Me.mgal_biah_level.DataPropertyName = "mgal_biah_level"
        Me.mgal_biah_level.HeaderText = "mgal_biah_level"
        Me.mgal_biah_level.Name = "mgal_biah_level"
        Me.mgal_biah_level.ReadOnly = True
        Me.mgal_biah_level.Visible = False
        '
        'Title_Moashr
        '
        Me.Title_Moashr.HeaderText = "المؤشر"
        Me.Title_Moashr.MinimumWidth = 6
        Me.Title_Moashr.Name = "Title_Moashr"
        Me.Title_Moashr.ReadOnly = True
        Me.Title_Moashr.Width = 700
        '
        'Butt_print
        '
        Me.Butt_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_print.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Butt_print.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_print.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_print.Location = New System.Drawing.Point(963, 653)
        Me.Butt_print.Name = "Butt_print"
        Me.Butt_print.Size = New System.Drawing.Size(132, 40)
        Me.Butt_print.TabIndex = 72
        Me.Butt_print.Text = "طباعة المؤشرات"
        Me.Butt_print.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_print.UseVisualStyleBackColor = True
        '
        'Moashr_Rmz
        '
        Me.Moashr_Rmz.HeaderText = "الرمز"
        Me.Moashr_Rmz.MinimumWidth = 6
        Me.Moashr_Rmz.Name = "Moashr_Rmz"
        Me.Moashr_Rmz.ReadOnly = True
        Me.Moashr_Rmz.Width = 80
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.Btn_add)
        Me.Panel1.Controls.Add(Me.TxT_NSBAH)
        Me.Panel1.Controls.Add(Me.LB_Level)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(897, 200)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(198, 176)
        Me.Panel1.TabIndex = 73
        '
        'Btn_add
        '
        Me.Btn_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_add.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_add.Image = My.Resources.Resources.Download_32x32
        Me.Btn_add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_add.Location = New System.Drawing.Point(16, 129)
        Me.Btn_add.Name = "Btn_add"
        Me.Btn_add.Size = New System.Drawing.Size(166, 37)
        Me.Btn_add.TabIndex = 41
        Me.Btn_add.Text = "إضافة المؤشر المختار"
        Me.Btn_add.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_add.UseVisualStyleBackColor = True
        '
        'TxT_NSBAH
        '
        Me.TxT_NSBAH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_NSBAH.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_NSBAH.Location = New System.Drawing.Point(16, 14)
        Me.TxT_NSBAH.MaxLength = 5
        Me.TxT_NSBAH.Name = "TxT_NSBAH"
        Me.TxT_NSBAH.Size = New System.Drawing.Size(63, 26)
        Me.TxT_NSBAH.TabIndex = 32
        Me.TxT_NSBAH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB_Level
        '
        Me.LB_Level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_Level.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LB_Level.FormattingEnabled = True
        Me.LB_Level.ItemHeight = 18
        Me.LB_Level.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.LB_Level.Location = New System.Drawing.Point(16, 47)
        Me.LB_Level.Name = "LB_Level"
        Me.LB_Level.Size = New System.Drawing.Size(166, 76)
        Me.LB_Level.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(83, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 18)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "نسبة الأداء للمؤشر"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(22, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1070, 50)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "إضافة المؤشرات لتقارير"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(26, 398)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(701, 22)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "هنا قائمة بالمؤشرات التي تم إضافتها لتقرير المحدد في الأعلى و يتم فرز المؤشرات حس" &
    "ب النسبة من الأدنى الى الأعلى "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(873, 400)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(138, 18)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "عدد المؤشرات المسجلة :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_ReportMosher
        '
        Me.DGV_ReportMosher.AllowUserToAddRows = False
        Me.DGV_ReportMosher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ReportMosher.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_ReportMosher.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ReportMosher.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rep_Quarinor_detales_id, Me.Moashr_id2, Me.Mgal_id2, Me.Miyar_id2, Me.Column1, Me.Column2, Me.Tx_Nsbah, Me.Mstaw_moasher})
        Me.DGV_ReportMosher.Location = New System.Drawing.Point(22, 427)
        Me.DGV_ReportMosher.Name = "DGV_ReportMosher"
        Me.DGV_ReportMosher.RowHeadersWidth = 51
        Me.DGV_ReportMosher.RowTemplate.Height = 25
        Me.DGV_ReportMosher.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_ReportMosher.Size = New System.Drawing.Size(1073, 220)
        Me.DGV_ReportMosher.TabIndex = 67
        '
        'Rep_Quarinor_detales_id
        '
        Me.Rep_Quarinor_detales_id.HeaderText = "Rep_Quarinor_detales_id"
        Me.Rep_Quarinor_detales_id.Name = "Rep_Quarinor_detales_id"
        Me.Rep_Quarinor_detales_id.Visible = False
        '
        'Moashr_id2
        '
        Me.Moashr_id2.HeaderText = "Moashr_id2"
        Me.Moashr_id2.MinimumWidth = 6
        Me.Moashr_id2.Name = "Moashr_id2"
        Me.Moashr_id2.Visible = False
        Me.Moashr_id2.Width = 125
        '
        'Mgal_id2
        '
        Me.Mgal_id2.HeaderText = "المجال"
        Me.Mgal_id2.MinimumWidth = 6
        Me.Mgal_id2.Name = "Mgal_id2"
        Me.Mgal_id2.Visible = False
        Me.Mgal_id2.Width = 125
        '
        'Miyar_id2
        '
        Me.Miyar_id2.HeaderText = "Miyar_id2"
        Me.Miyar_id2.MinimumWidth = 6
        Me.Miyar_id2.Name = "Miyar_id2"
        Me.Miyar_id2.Visible = False
        Me.Miyar_id2.Width = 125
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "رقم المؤشر"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "المؤشر"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 600
        '
        'Tx_Nsbah
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = "0"
        Me.Tx_Nsbah.DefaultCellStyle = DataGridViewCellStyle3
        Me.Tx_Nsbah.HeaderText = "النسبة"
        Me.Tx_Nsbah.MinimumWidth = 6
        Me.Tx_Nsbah.Name = "Tx_Nsbah"
        '
        'Mstaw_moasher
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Mstaw_moasher.DefaultCellStyle = DataGridViewCellStyle4
        Me.Mstaw_moasher.HeaderText = "المستوى"
        Me.Mstaw_moasher.MinimumWidth = 6
        Me.Mstaw_moasher.Name = "Mstaw_moasher"
        Me.Mstaw_moasher.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Mstaw_moasher.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Mstaw_moasher.Width = 120
        '
        'MJAL_Eshraf_id
        '
        Me.MJAL_Eshraf_id.HeaderText = "MJAL_Eshraf_id"
        Me.MJAL_Eshraf_id.Name = "MJAL_Eshraf_id"
        Me.MJAL_Eshraf_id.ReadOnly = True
        Me.MJAL_Eshraf_id.Visible = False
        '
        'TxT_addMosher
        '
        Me.TxT_addMosher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_addMosher.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addMosher.Location = New System.Drawing.Point(1016, 396)
        Me.TxT_addMosher.Name = "TxT_addMosher"
        Me.TxT_addMosher.ReadOnly = True
        Me.TxT_addMosher.Size = New System.Drawing.Size(75, 26)
        Me.TxT_addMosher.TabIndex = 68
        Me.TxT_addMosher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGV_Moshr_db
        '
        Me.DGV_Moshr_db.AllowUserToAddRows = False
        Me.DGV_Moshr_db.AllowUserToDeleteRows = False
        Me.DGV_Moshr_db.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Moshr_db.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Moshr_db.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Moshr_db.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Moashr_id, Me.Mgal_id, Me.Miyar_id, Me.MJAL_Eshraf_id, Me.Moashr_Rmz, Me.Title_Moashr})
        Me.DGV_Moshr_db.Location = New System.Drawing.Point(22, 200)
        Me.DGV_Moshr_db.Name = "DGV_Moshr_db"
        Me.DGV_Moshr_db.ReadOnly = True
        Me.DGV_Moshr_db.RowHeadersWidth = 51
        Me.DGV_Moshr_db.RowTemplate.Height = 25
        Me.DGV_Moshr_db.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Moshr_db.Size = New System.Drawing.Size(857, 176)
        Me.DGV_Moshr_db.TabIndex = 66
        '
        'Moashr_id
        '
        Me.Moashr_id.HeaderText = "Moashr_id"
        Me.Moashr_id.MinimumWidth = 6
        Me.Moashr_id.Name = "Moashr_id"
        Me.Moashr_id.ReadOnly = True
        Me.Moashr_id.Visible = False
        Me.Moashr_id.Width = 125
        '
        'Mgal_id
        '
        Me.Mgal_id.HeaderText = "Mgal_id"
        Me.Mgal_id.MinimumWidth = 6
        Me.Mgal_id.Name = "Mgal_id"
        Me.Mgal_id.ReadOnly = True
        Me.Mgal_id.Visible = False
        Me.Mgal_id.Width = 125
        '
        'Miyar_id
        '
        Me.Miyar_id.HeaderText = "Miyar_id"
        Me.Miyar_id.MinimumWidth = 6
        Me.Miyar_id.Name = "Miyar_id"
        Me.Miyar_id.ReadOnly = True
        Me.Miyar_id.Visible = False
        Me.Miyar_id.Width = 125
        '
        'Frm_QuarinorReportAddMoashr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1121, 701)
        Me.Controls.Add(Me.Butt_delet)
        Me.Controls.Add(Me.ListBox_miyar2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListBox_Mgal2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DGV_Reports)
        Me.Controls.Add(Me.Butt_print)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DGV_ReportMosher)
        Me.Controls.Add(Me.TxT_addMosher)
        Me.Controls.Add(Me.DGV_Moshr_db)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_QuarinorReportAddMoashr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV_Reports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DGV_ReportMosher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Moshr_db, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Butt_delet As Button
    Friend WithEvents ListBox_miyar2 As ListBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ListBox_Mgal2 As ListBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DGV_Reports As DataGridView
    Friend WithEvents Report_Quarinor_ID As DataGridViewTextBoxColumn
    Friend WithEvents Report_Quarinor As DataGridViewTextBoxColumn
    Friend WithEvents Nsbah_school As DataGridViewTextBoxColumn
    Friend WithEvents Level_school As DataGridViewTextBoxColumn
    Friend WithEvents Report_date As DataGridViewTextBoxColumn
    Friend WithEvents TypeQuarinor As DataGridViewTextBoxColumn
    Friend WithEvents mgal_edarh_madl As DataGridViewTextBoxColumn
    Friend WithEvents mgal_edarh_level As DataGridViewTextBoxColumn
    Friend WithEvents mgal_Talem_madl As DataGridViewTextBoxColumn
    Friend WithEvents mgal_Talem_level As DataGridViewTextBoxColumn
    Friend WithEvents mgal_NwatgTalem_madl As DataGridViewTextBoxColumn
    Friend WithEvents mgal_NwatgTalem_level As DataGridViewTextBoxColumn
    Friend WithEvents mgal_biah_madl As DataGridViewTextBoxColumn
    Friend WithEvents mgal_biah_level As DataGridViewTextBoxColumn
    Friend WithEvents Title_Moashr As DataGridViewTextBoxColumn
    Friend WithEvents Butt_print As Button
    Friend WithEvents Moashr_Rmz As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_add As Button
    Friend WithEvents TxT_NSBAH As TextBox
    Friend WithEvents LB_Level As ListBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents DGV_ReportMosher As DataGridView
    Friend WithEvents Rep_Quarinor_detales_id As DataGridViewTextBoxColumn
    Friend WithEvents Moashr_id2 As DataGridViewTextBoxColumn
    Friend WithEvents Mgal_id2 As DataGridViewTextBoxColumn
    Friend WithEvents Miyar_id2 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Tx_Nsbah As DataGridViewTextBoxColumn
    Friend WithEvents Mstaw_moasher As DataGridViewTextBoxColumn
    Friend WithEvents MJAL_Eshraf_id As DataGridViewTextBoxColumn
    Friend WithEvents TxT_addMosher As TextBox
    Friend WithEvents DGV_Moshr_db As DataGridView
    Friend WithEvents Moashr_id As DataGridViewTextBoxColumn
    Friend WithEvents Mgal_id As DataGridViewTextBoxColumn
    Friend WithEvents Miyar_id As DataGridViewTextBoxColumn
End Class
