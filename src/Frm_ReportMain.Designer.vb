<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_ReportMain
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
        Me.mgal_NwatgTalem_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_Talem_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_clear = New System.Windows.Forms.Button()
        Me.Tx_mgal_biah_madl = New System.Windows.Forms.TextBox()
        Me.Cmb_mgal_biah_level = New System.Windows.Forms.ComboBox()
        Me.Btn_deletReport = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Btn_addReport = New System.Windows.Forms.Button()
        Me.Tx_mgal_Talem_madl = New System.Windows.Forms.TextBox()
        Me.mgal_edarh_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_edarh_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeQuarinor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_editeReport = New System.Windows.Forms.Button()
        Me.Cmb_mgal_Talem_level = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Cmb_mgal_NwatgTalem_level = New System.Windows.Forms.ComboBox()
        Me.mgal_Talem_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Report_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tx_mgal_NwatgTalem_madl = New System.Windows.Forms.TextBox()
        Me.Nsbah_school = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tx_mgal_edarh_madl = New System.Windows.Forms.TextBox()
        Me.Cmb_mgal_edarh_level = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tx_Nsbah_school = New System.Windows.Forms.TextBox()
        Me.Level_school = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_NwatgTalem_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cmb_TypeQuarinor = New System.Windows.Forms.ComboBox()
        Me.mgal_biah_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cmb_Level_school = New System.Windows.Forms.ComboBox()
        Me.Report_Quarinor_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DGV_Reports = New System.Windows.Forms.DataGridView()
        Me.Report_Quarinor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mgal_biah_madl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DP_Report_date = New System.Windows.Forms.DateTimePicker()
        Me.Tx_Report_Quarinor = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.DGV_Reports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mgal_NwatgTalem_madl
        '
        Me.mgal_NwatgTalem_madl.DataPropertyName = "mgal_NwatgTalem_madl"
        Me.mgal_NwatgTalem_madl.HeaderText = "mgal_NwatgTalem_madl"
        Me.mgal_NwatgTalem_madl.Name = "mgal_NwatgTalem_madl"
        Me.mgal_NwatgTalem_madl.ReadOnly = True
        Me.mgal_NwatgTalem_madl.Visible = False
        '
        'mgal_Talem_madl
        '
        Me.mgal_Talem_madl.DataPropertyName = "mgal_Talem_madl"
        Me.mgal_Talem_madl.HeaderText = "mgal_Talem_madl"
        Me.mgal_Talem_madl.Name = "mgal_Talem_madl"
        Me.mgal_Talem_madl.ReadOnly = True
        Me.mgal_Talem_madl.Visible = False
        '
        'Btn_clear
        '
        Me.Btn_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_clear.Image = My.Resources.Resources.Clear_32x32
        Me.Btn_clear.Location = New System.Drawing.Point(223, 312)
        Me.Btn_clear.Name = "Btn_clear"
        Me.Btn_clear.Size = New System.Drawing.Size(45, 35)
        Me.Btn_clear.TabIndex = 26
        Me.Btn_clear.UseVisualStyleBackColor = True
        '
        'Tx_mgal_biah_madl
        '
        Me.Tx_mgal_biah_madl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_mgal_biah_madl.Location = New System.Drawing.Point(147, 243)
        Me.Tx_mgal_biah_madl.MaxLength = 5
        Me.Tx_mgal_biah_madl.Name = "Tx_mgal_biah_madl"
        Me.Tx_mgal_biah_madl.Size = New System.Drawing.Size(85, 26)
        Me.Tx_mgal_biah_madl.TabIndex = 25
        Me.Tx_mgal_biah_madl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cmb_mgal_biah_level
        '
        Me.Cmb_mgal_biah_level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_mgal_biah_level.FormattingEnabled = True
        Me.Cmb_mgal_biah_level.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_mgal_biah_level.Location = New System.Drawing.Point(46, 243)
        Me.Cmb_mgal_biah_level.Name = "Cmb_mgal_biah_level"
        Me.Cmb_mgal_biah_level.Size = New System.Drawing.Size(95, 26)
        Me.Cmb_mgal_biah_level.TabIndex = 24
        '
        'Btn_deletReport
        '
        Me.Btn_deletReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_deletReport.Image = My.Resources.Resources.Cancel_32x32
        Me.Btn_deletReport.Location = New System.Drawing.Point(65, 312)
        Me.Btn_deletReport.Name = "Btn_deletReport"
        Me.Btn_deletReport.Size = New System.Drawing.Size(45, 35)
        Me.Btn_deletReport.TabIndex = 6
        Me.Btn_deletReport.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(238, 247)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 18)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "البيئة المدرسية"
        '
        'Btn_addReport
        '
        Me.Btn_addReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_addReport.Image = My.Resources.Resources.Add_32x32
        Me.Btn_addReport.Location = New System.Drawing.Point(167, 312)
        Me.Btn_addReport.Name = "Btn_addReport"
        Me.Btn_addReport.Size = New System.Drawing.Size(50, 35)
        Me.Btn_addReport.TabIndex = 0
        Me.Btn_addReport.UseVisualStyleBackColor = True
        '
        'Tx_mgal_Talem_madl
        '
        Me.Tx_mgal_Talem_madl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_mgal_Talem_madl.Location = New System.Drawing.Point(147, 167)
        Me.Tx_mgal_Talem_madl.MaxLength = 5
        Me.Tx_mgal_Talem_madl.Name = "Tx_mgal_Talem_madl"
        Me.Tx_mgal_Talem_madl.Size = New System.Drawing.Size(85, 26)
        Me.Tx_mgal_Talem_madl.TabIndex = 22
        Me.Tx_mgal_Talem_madl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mgal_edarh_level
        '
        Me.mgal_edarh_level.DataPropertyName = "mgal_edarh_level"
        Me.mgal_edarh_level.HeaderText = "mgal_edarh_level"
        Me.mgal_edarh_level.Name = "mgal_edarh_level"
        Me.mgal_edarh_level.ReadOnly = True
        Me.mgal_edarh_level.Visible = False
        '
        'mgal_edarh_madl
        '
        Me.mgal_edarh_madl.DataPropertyName = "mgal_edarh_madl"
        Me.mgal_edarh_madl.HeaderText = "mgal_edarh_madl"
        Me.mgal_edarh_madl.Name = "mgal_edarh_madl"
        Me.mgal_edarh_madl.ReadOnly = True
        Me.mgal_edarh_madl.Visible = False
        '
        'TypeQuarinor
        '
        Me.TypeQuarinor.DataPropertyName = "TypeQuarinor"
        Me.TypeQuarinor.HeaderText = "TypeQuarinor"
        Me.TypeQuarinor.Name = "TypeQuarinor"
        Me.TypeQuarinor.ReadOnly = True
        Me.TypeQuarinor.Visible = False
        '
        'Btn_editeReport
        '
        Me.Btn_editeReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_editeReport.Image = My.Resources.Resources.Edit_32x32
        Me.Btn_editeReport.Location = New System.Drawing.Point(116, 312)
        Me.Btn_editeReport.Name = "Btn_editeReport"
        Me.Btn_editeReport.Size = New System.Drawing.Size(45, 35)
        Me.Btn_editeReport.TabIndex = 1
        Me.Btn_editeReport.UseVisualStyleBackColor = True
        '
        'Cmb_mgal_Talem_level
        '
        Me.Cmb_mgal_Talem_level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_mgal_Talem_level.FormattingEnabled = True
        Me.Cmb_mgal_Talem_level.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_mgal_Talem_level.Location = New System.Drawing.Point(46, 167)
        Me.Cmb_mgal_Talem_level.Name = "Cmb_mgal_Talem_level"
        Me.Cmb_mgal_Talem_level.Size = New System.Drawing.Size(95, 26)
        Me.Cmb_mgal_Talem_level.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(238, 171)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 18)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "التعليم والتعلم"
        '
        'Cmb_mgal_NwatgTalem_level
        '
        Me.Cmb_mgal_NwatgTalem_level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_mgal_NwatgTalem_level.FormattingEnabled = True
        Me.Cmb_mgal_NwatgTalem_level.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_mgal_NwatgTalem_level.Location = New System.Drawing.Point(46, 207)
        Me.Cmb_mgal_NwatgTalem_level.Name = "Cmb_mgal_NwatgTalem_level"
        Me.Cmb_mgal_NwatgTalem_level.Size = New System.Drawing.Size(95, 26)
        Me.Cmb_mgal_NwatgTalem_level.TabIndex = 18
        '
        'mgal_Talem_level
        '
        Me.mgal_Talem_level.DataPropertyName = "mgal_Talem_level"
        Me.mgal_Talem_level.HeaderText = "mgal_Talem_level"
        Me.mgal_Talem_level.Name = "mgal_Talem_level"
        Me.mgal_Talem_level.ReadOnly = True
        Me.mgal_Talem_level.Visible = False
        '
        'Report_date
        '
        Me.Report_date.DataPropertyName = "Report_date"
        Me.Report_date.HeaderText = "تاريخة"
        Me.Report_date.Name = "Report_date"
        Me.Report_date.ReadOnly = True
        Me.Report_date.Width = 120
        '
        'Tx_mgal_NwatgTalem_madl
        '
        Me.Tx_mgal_NwatgTalem_madl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_mgal_NwatgTalem_madl.Location = New System.Drawing.Point(147, 207)
        Me.Tx_mgal_NwatgTalem_madl.MaxLength = 5
        Me.Tx_mgal_NwatgTalem_madl.Name = "Tx_mgal_NwatgTalem_madl"
        Me.Tx_mgal_NwatgTalem_madl.Size = New System.Drawing.Size(85, 26)
        Me.Tx_mgal_NwatgTalem_madl.TabIndex = 19
        Me.Tx_mgal_NwatgTalem_madl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nsbah_school
        '
        Me.Nsbah_school.DataPropertyName = "Nsbah_school"
        Me.Nsbah_school.HeaderText = "Nsbah_school"
        Me.Nsbah_school.Name = "Nsbah_school"
        Me.Nsbah_school.ReadOnly = True
        Me.Nsbah_school.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(238, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 18)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "نواتج التعلم"
        '
        'Tx_mgal_edarh_madl
        '
        Me.Tx_mgal_edarh_madl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_mgal_edarh_madl.Location = New System.Drawing.Point(147, 131)
        Me.Tx_mgal_edarh_madl.MaxLength = 5
        Me.Tx_mgal_edarh_madl.Name = "Tx_mgal_edarh_madl"
        Me.Tx_mgal_edarh_madl.Size = New System.Drawing.Size(85, 26)
        Me.Tx_mgal_edarh_madl.TabIndex = 16
        Me.Tx_mgal_edarh_madl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cmb_mgal_edarh_level
        '
        Me.Cmb_mgal_edarh_level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_mgal_edarh_level.FormattingEnabled = True
        Me.Cmb_mgal_edarh_level.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_mgal_edarh_level.Location = New System.Drawing.Point(46, 131)
        Me.Cmb_mgal_edarh_level.Name = "Cmb_mgal_edarh_level"
        Me.Cmb_mgal_edarh_level.Size = New System.Drawing.Size(95, 26)
        Me.Cmb_mgal_edarh_level.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(238, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 18)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "الإدارة ( القيادة ) المدرسية "
        '
        'Tx_Nsbah_school
        '
        Me.Tx_Nsbah_school.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Nsbah_school.Location = New System.Drawing.Point(148, 94)
        Me.Tx_Nsbah_school.MaxLength = 5
        Me.Tx_Nsbah_school.Name = "Tx_Nsbah_school"
        Me.Tx_Nsbah_school.Size = New System.Drawing.Size(85, 26)
        Me.Tx_Nsbah_school.TabIndex = 13
        Me.Tx_Nsbah_school.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Level_school
        '
        Me.Level_school.DataPropertyName = "Level_school"
        Me.Level_school.HeaderText = "Level_school"
        Me.Level_school.Name = "Level_school"
        Me.Level_school.ReadOnly = True
        Me.Level_school.Visible = False
        '
        'mgal_NwatgTalem_level
        '
        Me.mgal_NwatgTalem_level.DataPropertyName = "mgal_NwatgTalem_level"
        Me.mgal_NwatgTalem_level.HeaderText = "mgal_NwatgTalem_level"
        Me.mgal_NwatgTalem_level.Name = "mgal_NwatgTalem_level"
        Me.mgal_NwatgTalem_level.ReadOnly = True
        Me.mgal_NwatgTalem_level.Visible = False
        '
        'Cmb_TypeQuarinor
        '
        Me.Cmb_TypeQuarinor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_TypeQuarinor.FormattingEnabled = True
        Me.Cmb_TypeQuarinor.Items.AddRange(New Object() {"تقويم ذاتي", "تقويم خارجي"})
        Me.Cmb_TypeQuarinor.Location = New System.Drawing.Point(47, 22)
        Me.Cmb_TypeQuarinor.Name = "Cmb_TypeQuarinor"
        Me.Cmb_TypeQuarinor.Size = New System.Drawing.Size(95, 26)
        Me.Cmb_TypeQuarinor.TabIndex = 12
        '
        'mgal_biah_level
        '
        Me.mgal_biah_level.DataPropertyName = "mgal_biah_level"
        Me.mgal_biah_level.HeaderText = "mgal_biah_level"
        Me.mgal_biah_level.Name = "mgal_biah_level"
        Me.mgal_biah_level.ReadOnly = True
        Me.mgal_biah_level.Visible = False
        '
        'Cmb_Level_school
        '
        Me.Cmb_Level_school.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_Level_school.FormattingEnabled = True
        Me.Cmb_Level_school.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_Level_school.Location = New System.Drawing.Point(47, 94)
        Me.Cmb_Level_school.Name = "Cmb_Level_school"
        Me.Cmb_Level_school.Size = New System.Drawing.Size(95, 26)
        Me.Cmb_Level_school.TabIndex = 11
        '
        'Report_Quarinor_ID
        '
        Me.Report_Quarinor_ID.DataPropertyName = "Report_Quarinor_ID"
        Me.Report_Quarinor_ID.HeaderText = "Report_Quarinor_ID"
        Me.Report_Quarinor_ID.Name = "Report_Quarinor_ID"
        Me.Report_Quarinor_ID.ReadOnly = True
        Me.Report_Quarinor_ID.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(382, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 23)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "التقارير المسجلة"
        '
        'DGV_Reports
        '
        Me.DGV_Reports.AllowUserToAddRows = False
        Me.DGV_Reports.AllowUserToDeleteRows = False
        Me.DGV_Reports.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Reports.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Reports.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Report_Quarinor_ID, Me.Report_Quarinor, Me.Nsbah_school, Me.Level_school, Me.Report_date, Me.TypeQuarinor, Me.mgal_edarh_madl, Me.mgal_edarh_level, Me.mgal_Talem_madl, Me.mgal_Talem_level, Me.mgal_NwatgTalem_madl, Me.mgal_NwatgTalem_level, Me.mgal_biah_madl, Me.mgal_biah_level})
        Me.DGV_Reports.Location = New System.Drawing.Point(91, 157)
        Me.DGV_Reports.Name = "DGV_Reports"
        Me.DGV_Reports.ReadOnly = True
        Me.DGV_Reports.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Reports.Size = New System.Drawing.Size(406, 204)
        Me.DGV_Reports.TabIndex = 29
        '
        'Report_Quarinor
        '
        Me.Report_Quarinor.DataPropertyName = "Report_Quarinor"
        Me.Report_Quarinor.HeaderText = "مسمى التقرير"
        Me.Report_Quarinor.Name = "Report_Quarinor"
        Me.Report_Quarinor.ReadOnly = True
        Me.Report_Quarinor.Width = 240
        '
        'mgal_biah_madl
        '
        Me.mgal_biah_madl.DataPropertyName = "mgal_biah_madl"
        Me.mgal_biah_madl.HeaderText = "mgal_biah_madl"
        Me.mgal_biah_madl.Name = "mgal_biah_madl"
        Me.mgal_biah_madl.ReadOnly = True
        Me.mgal_biah_madl.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(239, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 18)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "متوسط الأداء العام "
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(239, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "تاريخه"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(325, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "مسمى التقرير"
        '
        'DP_Report_date
        '
        Me.DP_Report_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DP_Report_date.Location = New System.Drawing.Point(47, 58)
        Me.DP_Report_date.Name = "DP_Report_date"
        Me.DP_Report_date.Size = New System.Drawing.Size(185, 26)
        Me.DP_Report_date.TabIndex = 3
        '
        'Tx_Report_Quarinor
        '
        Me.Tx_Report_Quarinor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Report_Quarinor.Location = New System.Drawing.Point(148, 22)
        Me.Tx_Report_Quarinor.Name = "Tx_Report_Quarinor"
        Me.Tx_Report_Quarinor.Size = New System.Drawing.Size(171, 26)
        Me.Tx_Report_Quarinor.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Controls.Add(Me.Btn_clear)
        Me.Panel2.Controls.Add(Me.Tx_mgal_biah_madl)
        Me.Panel2.Controls.Add(Me.Cmb_mgal_biah_level)
        Me.Panel2.Controls.Add(Me.Btn_deletReport)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Btn_addReport)
        Me.Panel2.Controls.Add(Me.Tx_mgal_Talem_madl)
        Me.Panel2.Controls.Add(Me.Btn_editeReport)
        Me.Panel2.Controls.Add(Me.Cmb_mgal_Talem_level)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Tx_mgal_NwatgTalem_madl)
        Me.Panel2.Controls.Add(Me.Cmb_mgal_NwatgTalem_level)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Tx_mgal_edarh_madl)
        Me.Panel2.Controls.Add(Me.Cmb_mgal_edarh_level)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Tx_Nsbah_school)
        Me.Panel2.Controls.Add(Me.Cmb_TypeQuarinor)
        Me.Panel2.Controls.Add(Me.Cmb_Level_school)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.DP_Report_date)
        Me.Panel2.Controls.Add(Me.Tx_Report_Quarinor)
        Me.Panel2.Location = New System.Drawing.Point(543, 151)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(428, 368)
        Me.Panel2.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(91, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(880, 64)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "تسجيل البيانات الرئيسية للتقارير"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_ReportMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 531)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DGV_Reports)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Frm_ReportMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV_Reports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents mgal_NwatgTalem_madl As DataGridViewTextBoxColumn
    Friend WithEvents mgal_Talem_madl As DataGridViewTextBoxColumn
    Friend WithEvents Btn_clear As Button
    Friend WithEvents Tx_mgal_biah_madl As TextBox
    Friend WithEvents Cmb_mgal_biah_level As ComboBox
    Friend WithEvents Btn_deletReport As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Btn_addReport As Button
    Friend WithEvents Tx_mgal_Talem_madl As TextBox
    Friend WithEvents mgal_edarh_level As DataGridViewTextBoxColumn
    Friend WithEvents mgal_edarh_madl As DataGridViewTextBoxColumn
    Friend WithEvents TypeQuarinor As DataGridViewTextBoxColumn
    Friend WithEvents Btn_editeReport As Button
    Friend WithEvents Cmb_mgal_Talem_level As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Cmb_mgal_NwatgTalem_level As ComboBox
    Friend WithEvents mgal_Talem_level As DataGridViewTextBoxColumn
    Friend WithEvents Report_date As DataGridViewTextBoxColumn
    Friend WithEvents Tx_mgal_NwatgTalem_madl As TextBox
    Friend WithEvents Nsbah_school As DataGridViewTextBoxColumn
    Friend WithEvents Label11 As Label
    Friend WithEvents Tx_mgal_edarh_madl As TextBox
    Friend WithEvents Cmb_mgal_edarh_level As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Tx_Nsbah_school As TextBox
    Friend WithEvents Level_school As DataGridViewTextBoxColumn
    Friend WithEvents mgal_NwatgTalem_level As DataGridViewTextBoxColumn
    Friend WithEvents Cmb_TypeQuarinor As ComboBox
    Friend WithEvents mgal_biah_level As DataGridViewTextBoxColumn
    Friend WithEvents Cmb_Level_school As ComboBox
    Friend WithEvents Report_Quarinor_ID As DataGridViewTextBoxColumn
    Friend WithEvents Label4 As Label
    Friend WithEvents DGV_Reports As DataGridView
    Friend WithEvents Report_Quarinor As DataGridViewTextBoxColumn
    Friend WithEvents mgal_biah_madl As DataGridViewTextBoxColumn
    Friend WithEvents Label10 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DP_Report_date As DateTimePicker
    Friend WithEvents Tx_Report_Quarinor As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label6 As Label
End Class
